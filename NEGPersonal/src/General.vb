' Gives helpers for one parent record and one child record, whose ids are fixed in the constructor
' and built into every SQL statement. Queries and updates against SQL Server go through a
' NEGFichas.General instance, and results land in one shared DataTable field. The class also has
' plain calculations for day spans, age and the letter for a DNI number. Most methods catch
' errors, show a message box and then return the default for their type;
' ComprobarSiTieneCasillaActiva rethrows instead.
Imports NEGFichas
Imports NEGGeneral.General

Public Class General
    Dim NGSQL As New NEGFichas.General
    Dim idTablaPrincipal As Integer
    Dim idTablaHija As Integer
    ''' <summary>
    ''' Reused by every select, so each query replaces the previous result.
    ''' </summary>
    Dim DtDatos As New DataTable

    ''' <summary>
    ''' Both ids are read by later queries: the principal id picks the parent's rows, and the child
    ''' id marks the row to leave out.
    ''' </summary>
    Public Sub New(ByVal pidTabla As Integer, ByVal pidTablaHija As Integer)
        Try
            idTablaPrincipal = pidTabla
            idTablaHija = pidTablaHija
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CONSTRUCTOR", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Function CalculoDiasEntreFechas(ByVal pFechaInicial As DateTime, ByVal pFechaFin As DateTime) As Integer
        Try
            ' Counts day boundaries crossed, so the result is negative when pFechaFin is earlier.
            ' If an error is caught, the function returns 0.
            Return DateDiff(DateInterval.Day, pFechaInicial, pFechaFin)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CalculoDiasEntreFechas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

    Public Function ComprobarSiTieneCasillaActiva(ByVal pNombreTablaHija As String, ByVal pNombreTablaPrincipal As String) As Boolean
        Dim pDevolver As Boolean = False
        Try
            ' Table and column names are upper-cased here. The result is True when at least one
            ' child row of this parent has Activo = 1.
            DtDatos = NGSQL.EjecutarSelect(" SELECT *  FROM " & pNombreTablaHija.ToUpper & _
                                           " WHERE (ID" & pNombreTablaPrincipal.ToUpper & " = " & idTablaPrincipal & ") AND " & _
                                           "       (Activo = 1)", tipoAcceso.SQLServer)
            If DtDatos.Rows.Count > 0 Then
                pDevolver = True
            End If
            Return pDevolver
        Catch ex As Exception
            ' An error is passed on to the caller rather than read as no active row.
            Throw
        End Try

    End Function

    Public Function DevolverLetraDNI(ByVal pNumerosDNI As Integer) As String
        Try
            ' Mid is 1-based, so the remainder 0–22 becomes position 1–23. For example, 12345678
            ' Mod 23 = 14 picks the 15th character. A negative number gives a start position of
            ' zero or less, which Mid rejects, so the function returns "".
            Return Mid("TRWAGMYFPDXBNJZSQVHLCKE", (pNumerosDNI Mod 23) + 1, 1)
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Public Function CalcularEdad(ByVal fechaCumple As Date) As Integer
        Try
            Dim intEdad As Integer
            ' Starts from the year difference, then subtracts one if this year's birthday hasn't
            ' come yet. For example, if the birthday is on day 15 of the current month and today
            ' is day 10, one year is subtracted. On an error the function returns 0.
            intEdad = DateTime.Now.Year - fechaCumple.Year
            If DateTime.Now.Month < fechaCumple.Month Then
                intEdad = intEdad - 1
            ElseIf DateTime.Now.Month = fechaCumple.Month And DateTime.Now.Day < fechaCumple.Day Then
                intEdad = intEdad - 1
            End If

            Return intEdad

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CalcularEdad", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Function

    Public Sub UpdateCasillaActiva(ByVal pNombreTablaHija As String, ByVal pNombreTablaMadre As String)
        Try
            ' Turns off every other child row of the same parent and leaves the current child row
            ' unchanged. Together with the check above, this keeps at most one active row per
            ' parent.
            NGSQL.EjecutarSQL(" UPDATE " & pNombreTablaHija & _
                              "       SET Activo =0 " & _
                              " WHERE        ((id" & pNombreTablaMadre & " = " & idTablaPrincipal & _
                              "        ) AND NOT        (id" & pNombreTablaHija & "= " & idTablaHija & "))", tipoAcceso.SQLServer)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "UpdateCasillaActiva", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Sub ActulizarEdadPersonal()
        Try
            ' Estimates age as (365·yearDiff + 30·monthDiff + dayDiff) / 365, and integer division
            ' truncates the result. For example, 30 years and −1 month gives 10920 / 365 = 29.
            NGSQL.EjecutarSQL(" UPDATE PerAnexo" & _
                              " SET       Edad =(((365 * year(getdate()))-(365*(year(Fecha)))) +  " & _
                              "	(month(getdate())-month(Fecha))* 30 + " & _
                              "	(day(getdate()) - day(Fecha))) / 365  " & _
                              " WHERE IDPersonal = " & idTablaPrincipal & "", tipoAcceso.SQLServer)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ActulizarEdadPersonal", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Function ComprobarSiElDiaEstaLibre(ByVal pidTipDia As Integer) As Boolean
        '   Descripcion: Funcion que comprueba si el dia al que le queremos poner turno esta libre o no
        Dim pDevolver As Boolean
        Dim pObservaciones As String
        Dim pListaMostrar As String
        Try
            pObservaciones = ""
            pListaMostrar = ""
            Dim pEstaDivia As Boolean = False
            pDevolver = False
            ' Loads the day types of this person's other schedule rows, leaving out the row being
            ' edited.
            DtDatos = NGSQL.EjecutarSelect(" SELECT idTipDia " & _
                                           " FROM PerHorario " & _
                                           " WHERE idPersonal = " & idTablaPrincipal.ToString & " AND " & _
                                           "       NOT idPerHorario = " & idTablaHija.ToString & "", tipoAcceso.SQLServer)
            For i = 0 To DtDatos.Rows.Count - 1
                ' Compares the values as strings. The loop also collects every id into a comma
                ' list for the second query.
                If DtDatos.Rows(i).Item("idTipDia").ToString = pidTipDia.ToString Then
                    pEstaDivia = True
                End If
                pObservaciones = pObservaciones & DtDatos.Rows(i).Item("idTipDia").ToString & ","
            Next

            If pEstaDivia Then
                '   Si el dia que se está insertando ya esta definido en la base de datos informamos al usuario de
                '   que dias puede insertar.
                DtDatos.Columns.Clear()
                ' The trailing comma is trimmed from the list, which can't be empty here because a
                ' match needs at least one row. The query then lists the day types still free,
                ' always leaving out id 0.
                DtDatos = NGSQL.EjecutarSelect(" SELECT DesTipDia " & _
                                               " FROM TipDia" & _
                                               " WHERE idTipDia Not IN (0," & Microsoft.VisualBasic.Left(pObservaciones, pObservaciones.Length - 1) & ")", tipoAcceso.SQLServer)

                If DtDatos.Rows.Count > 0 Then

                    For i = 0 To DtDatos.Rows.Count - 1
                        pListaMostrar = pListaMostrar & " · " & DtDatos.Rows(i).Item("DesTipDia").ToString & vbCrLf
                    Next
                    MessageBox.Show("No puede definir dos turnos con el mismo dia de la semana." & vbCrLf & vbCrLf & pListaMostrar, "Datos Incompletos", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' The result is False whether or not any free day types are left to show.
                    pDevolver = False
                End If
            Else
                pDevolver = True
            End If
            Return pDevolver
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ComprobarSiEseDiaSemanalEstaDefinido", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

End Class
