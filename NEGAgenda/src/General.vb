' Creates agenda entries (AgeDiario rows) and links them to the people who should see them, either
' for every user configured for a field and group or as a direct message from one user to another.
' Both public EnviarMensajes overloads first load the private fields, because the helper methods
' read those fields rather than taking parameters. Each flow inserts the AgeDiario row first,
' since that sets idAgeDiario, which every later RlAgePer or RlAgeRes row refers to. Failures are
' reported with message boxes instead of being passed to the caller. EliminarMensajes deletes
' AgeDiario rows by their related table and id.
Imports NEGGeneral
Imports NEGFichas

Public Class General
    Private negocioFichas As New NEGFichas.General
    Private negocioGeneral As New NEGGeneral.General
    Private idTablaRel As Integer 'Nos vienen del formulario llamante del método
    Private nomTablaRel As String 'Nos vienen del formulario llamante del método
    ''' <summary>
    ''' Filled by UsuariosEnviar with one row per recipient and read afterwards by
    ''' RecorrerUsuariosEnviar, so it only holds meaningful data during a field-based send.
    ''' </summary>
    Private dtUsuariosEnviar As DataTable = New DataTable
    ''' <summary>
    ''' Text stored as the Descripcion of the agenda row: the configured message in the field-based
    ''' flow, the caller's text in the direct flow.
    ''' </summary>
    Private mensaje As String
    Private idUsuario As Integer
    ''' <summary>
    ''' Id of the AgeDiario row most recently inserted; each link insert uses it, so it must be set
    ''' before any of them runs.
    ''' </summary>
    Private idAgeDiario As Integer
    Private nomFormulario As String
    Private idTablaPrincipal As Integer
    Private idCfgCampo As Integer
    Private asuntoMensaje As String = ""

    '################################# ENVIAR CITAS AGENDA X CFGCAMPO' ' ' '
    Public Sub EnviarMensajes(ByVal pidCfgCampo As Integer, ByVal pidUsuario As Integer, ByVal pidTablaPrincipal As Integer, ByVal pidTablaRel As Integer, ByVal pnomTablarel As String, ByVal pnomFormulario As String)
        ' Loads the shared fields, then lets UsuariosEnviar do all the inserts for the sender's
        ' group; if nothing is configured, nothing is written.
        Dim dt As DataTable = New DataTable
        Try
            idTablaRel = pidTablaRel
            nomTablaRel = pnomTablarel
            nomFormulario = pnomFormulario
            idCfgCampo = pidCfgCampo
            idUsuario = pidUsuario
            idTablaPrincipal = pidTablaPrincipal
            asuntoMensaje = ""
            ' DevolverGrupo runs first and supplies the group; it yields 0 when the user has no
            ' group row or the lookup fails.
            UsuariosEnviar(idCfgCampo, DevolverGrupo(pidUsuario))

        Catch ex As Exception
            MessageBox.Show(ex.Message, "UsuariosEnviar", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Sends a direct message; the related-record fields are cleared to -1 or empty so that no date
    ''' lookup or resident link applies to this entry.
    ''' </summary>
    Public Sub EnviarMensajes(ByVal pidUsuarioPropietario As Integer, _
                              ByVal pidUsuarioDestino As Integer, _
                              ByVal pAsunto As String, _
                              ByVal pMensaje As String)
        Dim dt As DataTable = New DataTable
        idTablaRel = -1
        nomTablaRel = ""
        nomFormulario = ""
        idCfgCampo = -1
        idUsuario = pidUsuarioPropietario
        idTablaPrincipal = -1
        asuntoMensaje = pAsunto
        mensaje = pMensaje
        '' Creamos una cita
        Dim idPersonalEnvio As Integer
        Dim sql As String
        Dim dtPersonal As DataTable = New DataTable

        Try
            idAgeDiario = negocioFichas.CalcularIdMaximo("AgeDiario", NEGGeneral.General.tipoAcceso.SQL)
            ' The entry is dated today, with start and end time both set to now, NULL as
            ' idTablaRel, type 2 and zero days of notice; its text values pass through TextoSQL.
            sql = "INSERT INTO AgeDiario (idAgeDiario,Descripcion,Fecha,HoraInicio,HoraFinal,idTablaRel,NomTablaRel,NomFormulario, " & _
                  "idClasificacionAgediario,Asunto,FecInicio,FecFin,idTipCita,DiasAntelacion) " & _
                        "VALUES(" & idAgeDiario & ",'" & TextoSQL(mensaje) & "',  '" & Date.Today.ToShortDateString & "',  '" & _
                        Date.Now.ToShortTimeString & "', '" & Date.Now.ToShortTimeString & "', NULL, '" & TextoSQL(nomTablaRel) & "',  '" & _
                        TextoSQL(nomFormulario) & "',  0,'" & TextoSQL(asuntoMensaje) & "','" & Date.Today.ToShortDateString & "','" & Date.Today.ToShortDateString & "',2,0)"
            'Insertamos la cita para el emisor
            negocioFichas.EjecutarSQL(sql, NEGGeneral.General.tipoAcceso.SQL)
            'Ahora averiguamos el idPersonal del usuario destino para enviarle el mensaje
            dtPersonal = negocioFichas.EjecutarSelect("SELECT idPersonal FROM CfgUsuario WHERE  idCfgUsuario= " & pidUsuarioDestino & "", NEGGeneral.General.tipoAcceso.LOCAL)

            ' When the destination user has no CfgUsuario row, or is the owner, only the owner
            ' link below is written and no notice is sent.
            If dtPersonal.Rows.Count > 0 Then
                If (pidUsuarioPropietario <> pidUsuarioDestino) Then
                    '' Si el propietario no es al el que va dirigido el mensaje
                    idPersonalEnvio = dtPersonal.Rows(0)(0)
                    '' Creamos la RlAgePer para el personal
                    InsertarPersonalAgenda(idPersonalEnvio)
                    ' Enviamos el netsend
                    enviarNetSend(idPersonalEnvio)
                End If
            End If
            ' Runs whether or not a recipient was linked, so the sender always gets a link to the
            ' new entry.
            EnviarPropietarioMensaje()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "UsuariosEnviar", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Looks up the network computer names recorded for the recipient and runs the ENVIOMENSAJE
    ''' procedure to notify that person.
    ''' </summary>
    Private Sub enviarNetSend(ByVal idPersonalEnvio As Integer)
        ' Recuperamos la lista de las redes a las que está conectado el usuario receptor del mensaje
        Dim i As Integer
        Dim dtRedEnvio As DataTable = New DataTable
        Try
            dtRedEnvio = negocioFichas.EjecutarSelect(" SELECT UpdateEquipoRed.Nombre, Personal.Nombre + ' ' + Personal.Apellido1 + ' ' + Personal.Apellido2 AS Personal  " & _
                                            "FROM   UpdateEquipoRed INNER JOIN  Personal ON UpdateEquipoRed.idPersonal = Personal.idPersonal " & _
                                            "WHERE (Personal.idPersonal=" & idPersonalEnvio & ")", NEGGeneral.General.tipoAcceso.SQL)

            ' A database error from the procedure is caught here so the user is told the agenda
            ' change was saved, and only the notice was not delivered.
            Try
                negocioFichas.EjecutarSQL("EXEC ENVIOMENSAJE '" & "Ha recibido un nuevo mensaje de: " & TextoSQL(CStr(dtRedEnvio.Rows(i)(1))) & " para el día: " & _
                    Date.Now.ToShortDateString & ", en la Agenda de TalleZo', '" & TextoSQL(dtRedEnvio.Rows(0)(0).ToString) & "'", NEGGeneral.General.tipoAcceso.SQL)

            Catch ex As Data.SqlClient.SqlException
                MessageBox.Show("Se ha guardado el cambio en la agenda, pero no se ha podido enviar un aviso instantaneo al usuario: " & _
                                dtRedEnvio.Rows(i)(1) & "", "Enviar aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
        Catch ex As Exception
            MessageBox.Show(ex.Message, "enviarNetSend", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Recipients are users in CfgAgeEnvio whose CfgAgenda matches the group and field, excluding
    ''' the sending user held in idUsuario.
    ''' </summary>
    Private Sub UsuariosEnviar(ByVal idCfgCampo As Integer, _
                               ByVal idCfgGrupo As Integer)

        Try
            'Devuelve idCfgUsuario del campo filtrándonos por idCfgCampo e idCfgGrupo y Obtenemos el idPersonal del usuario receptor 
            dtUsuariosEnviar = negocioFichas.EjecutarSelect("SELECT CfgAgenda.Mensaje, CfgAgeEnvio.idCfgUsuario, CfgUsuario.idPersonal" & _
                    " FROM  CfgAgeEnvio INNER JOIN" & _
                    "       CfgUsuario ON CfgAgeEnvio.idCfgUsuario = CfgUsuario.idCfgUsuario LEFT OUTER JOIN" & _
                    "       CfgAgenda ON CfgAgeEnvio.idCfgAgenda = CfgAgenda.idCfgAgenda " & _
                    " WHERE     (CfgAgenda.idCfgGrupo = " & idCfgGrupo & ") AND  (CfgAgenda.idCfgCampo =" & idCfgCampo & _
                    ") AND (CfgAgeEnvio.idCfgUsuario<>" & idUsuario & ")  ", NEGGeneral.General.tipoAcceso.LOCAL)


            ' The message comes from the first row only, and the entry is created once; every
            ' recipient is then linked to that same entry.
            If dtUsuariosEnviar.Rows.Count > 0 Then
                'Guardamos el mensaje en una variable general
                mensaje = dtUsuariosEnviar.Rows(0).Item("Mensaje")
                'Isertamos la cita en la agenda
                InsertarCitaAgenda()
                'Insertamos la relación de la agenda  
                InsertarRLAgenda()
                ' Recipients are linked before the owner, and all of them share idAgeDiario. If
                ' InsertarCitaAgenda rethrows, these steps are skipped and the catch below reports
                ' the error.
                RecorrerUsuariosEnviar()
                EnviarPropietarioMensaje()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "UsuariosEnviar", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the group from the user's first CfgRUsuGru row; with no row or after an error, the
    ''' function falls through and returns the Integer default, 0.
    ''' </summary>
    Private Function DevolverGrupo(ByVal pidUsuario As Integer) As Integer
        Dim dt As DataTable = New DataTable
        Try
            dt = negocioFichas.EjecutarSelect(" SELECT idCfgGrupo  FROM  CfgRUsuGru  " & _
                                          "WHERE (idCfgUsuario = " & pidUsuario & ") ", NEGGeneral.General.tipoAcceso.LOCAL)
            If dt.Rows.Count > 0 Then
                Return dt.Rows(0)(0)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "DevolverGrupo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function
    ''' <summary>
    ''' Adds an unread, unconfirmed, non-owner link for each personal id found by UsuariosEnviar; an
    ''' error stops the loop at that row.
    ''' </summary>
    Private Sub RecorrerUsuariosEnviar()
        Dim idPersonal As Integer
        Dim i As Integer
        Try
            For i = 0 To dtUsuariosEnviar.Rows.Count - 1
                idPersonal = dtUsuariosEnviar.Rows(i).Item("idPersonal")
                InsertarPersonalAgenda(idPersonal)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RecorrerUsuariosEnviar", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Creates the field-based agenda entry, dated by FechaAntelacionCita and tied to the calling
    ''' form's related record.
    ''' </summary>
    Private Sub InsertarCitaAgenda()
        Dim sql As String
        Try
            idAgeDiario = negocioFichas.CalcularIdMaximo("AgeDiario", NEGGeneral.General.tipoAcceso.SQL)

            sql = "INSERT INTO AgeDiario (idAgeDiario,Descripcion,Fecha,HoraInicio,HoraFinal,idTablaRel,NomTablaRel,NomFormulario, idClasificacionAgediario,Asunto) " & _
            "VALUES(" & idAgeDiario & ",'" & TextoSQL(mensaje) & "',  '" & FechaAntelacionCita() & "'  ,  '" & _
                        Date.Now.ToShortTimeString & "', '" & Date.Now.ToShortTimeString & "', " & idTablaRel & ", '" & TextoSQL(nomTablaRel) _
                        & "',  '" & TextoSQL(nomFormulario) & "',  0,'" & TextoSQL(asuntoMensaje) & "')"

            'Insertamos la cita 
            negocioFichas.EjecutarSQL(sql, NEGGeneral.General.tipoAcceso.SQL)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "InsertarCitaAgenda", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Rethrown after the message so that UsuariosEnviar stops before writing links to an
            ' entry that may not exist.
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Links a person to the current entry with Propietario, Leido and Confirmado all 0; the id
    ''' comes from CalcularIdMaximo just before the insert.
    ''' </summary>
    Private Sub InsertarPersonalAgenda(ByVal pidPersonal As Integer)
        Dim sql As String
        Dim idRlAgePer As Integer
        Try
            idRlAgePer = negocioFichas.CalcularIdMaximo("RlAgePer", NEGGeneral.General.tipoAcceso.SQL)
            sql = "INSERT INTO RlAgePer (idRlAgePer,idAgeDiario,idPersonal,Propietario,Leido,Confirmado,idPerLeyenda) " & _
            "VALUES(" & idRlAgePer & "," & idAgeDiario & ",  " & pidPersonal & "  ,   0  ,   0 ,   0 ,  3 )"
            negocioFichas.EjecutarSQL(sql, NEGGeneral.General.tipoAcceso.SQL)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "InsertarPersonalAgenda", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Links the sender, looked up through CfgUsuario by idUsuario, as owner with Leido and
    ''' Confirmado set to 1; if no row is found, idPersonal stays 0.
    ''' </summary>
    Private Sub EnviarPropietarioMensaje()
        Dim sql As String
        Dim idRlAgePer As Integer
        Dim dt As DataTable = New DataTable
        Dim idPersonal As Integer
        Try
            idRlAgePer = negocioFichas.CalcularIdMaximo("RlAgePer", NEGGeneral.General.tipoAcceso.SQL)

            dt = negocioFichas.EjecutarSelect("SELECT idPersonal FROM Cfgusuario WHERE  idCfgUsuario= " & idUsuario & "", NEGGeneral.General.tipoAcceso.LOCAL)
            If dt.Rows.Count > 0 Then
                idPersonal = dt.Rows(0)(0)
            End If
            sql = "INSERT INTO RlAgePer (idRlAgePer,idAgeDiario,idPersonal,Propietario,Leido,Confirmado,idPerLeyenda) " & _
                    "VALUES(" & idRlAgePer & "," & idAgeDiario & ",  " & idPersonal & "  ,   1  ,   1 ,   1 ,  3 )"
            negocioFichas.EjecutarSQL(sql, NEGGeneral.General.tipoAcceso.SQL)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EnviarPropietarioMensaje", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Adds a resident link only when the calling form's class name, in upper case, is RESIDENTE or
    ''' HISTORIACLINICA, using idTablaPrincipal as the resident id. There is no local handler, so
    ''' errors go to UsuariosEnviar's catch.
    ''' </summary>
    Private Sub InsertarRLAgenda()
        Dim sql As String
        Dim idRloAgeRes As Integer
        Select Case negocioGeneral.DameNombres(nomFormulario, NEGGeneral.General.tipNombre.classeForm).ToUpper
            Case "RESIDENTE", "HISTORIACLINICA"
                idRloAgeRes = negocioFichas.CalcularIdMaximo("RlAgeRes", NEGGeneral.General.tipoAcceso.SQL)
                sql = "INSERT INTO RlAgeRes (idRlAgeRes,idAgeDiario,idResidente) " & _
                     "VALUES(" & idRloAgeRes & "," & idAgeDiario & ",  " & idTablaPrincipal & " )"
                negocioFichas.EjecutarSQL(sql, NEGGeneral.General.tipoAcceso.SQL)
            Case Else
        End Select
    End Sub
    ''' <summary>
    ''' Moves the related record's date earlier by DiasAviso days. Example: DiasAviso 3 gives 3 - 6
    ''' = -3, so a record dated on the 10th produces an entry on the 7th.
    ''' </summary>
    Private Function FechaAntelacionCita() As Date
        Dim diasAntelacion As Double
        Dim dt As DataTable = New DataTable
        ' The round trips through ToShortDateString drop the time part, so only whole dates are
        ' compared and stored.
        Dim fecha As Date = CDate(Date.Today.ToShortDateString)
        Dim fechaTablaRel As Date = CDate(EncontrarFecha())
        fechaTablaRel = CDate(fechaTablaRel.ToShortDateString)
        dt = negocioFichas.EjecutarSelect("SELECT DiasAviso FROM   CfgConfigAvisoAgenda WHERE  (idCfgCampo = " & idCfgCampo & ") ", NEGGeneral.General.tipoAcceso.SQL)
        If dt.Rows.Count = 1 Then
            diasAntelacion = CDbl(dt.Rows(0)(0)) - CDbl(dt.Rows(0)(0) * 2)
            fecha = CDate(DateAdd("d", diasAntelacion, fechaTablaRel).ToShortDateString())
        ElseIf dt.Rows.Count > 1 Then
            ' With several configuration rows the first one is used, after warning the user; with
            ' none, the record's own date is used unchanged.
            MessageBox.Show("La configuración de la agenda tiene varias fechas de antelación asignadas. Por defecto se usará la primera", "Enviar citas agenda", MessageBoxButtons.OK, MessageBoxIcon.Information)
            diasAntelacion = CDbl(dt.Rows(0)(0)) - CDbl(dt.Rows(0)(0) * 2)
            fecha = CDate(DateAdd("d", diasAntelacion, fechaTablaRel).ToShortDateString())
        ElseIf dt.Rows.Count = 0 Then
            fecha = fechaTablaRel
        End If
        Return CDate(fecha.ToShortDateString())
    End Function
    ''' <summary>
    ''' Finds the related record's date by checking its columns for Fecha or FecInicio and then
    ''' reading that column; today is used if neither column exists or the record is missing.
    ''' </summary>
    Private Function EncontrarFecha()
        ' This local variable holds the follow-up query text and hides the field with the same
        ' name; "-1" means no date column was found.
        Dim nomFormulario As String = "-1"
        Dim dt As DataTable = New DataTable
        Dim i As Integer
        Dim sql As String = "SELECT * FROM " & NombreSQL(nomTablaRel) & " WHERE " & NombreSQL("id" & nomTablaRel) & " =" & idTablaRel & ""
        Dim fechaTablaRel As Date
        dt = negocioFichas.EjecutarSelect(sql, NEGGeneral.General.tipoAcceso.SQL)
        ' Later columns replace earlier matches, so when both columns exist, whichever comes last
        ' in the result set is read.
        For i = 0 To dt.Columns.Count - 1
            If dt.Columns.Item(i).Caption.ToUpper = "FECHA" Then
                nomFormulario = "SELECT Fecha FROM " & NombreSQL(nomTablaRel) & " WHERE " & NombreSQL("id" & nomTablaRel) & " =" & idTablaRel & ""
            ElseIf dt.Columns.Item(i).Caption.ToUpper = "FECINICIO" Then
                nomFormulario = "SELECT FecInicio FROM " & NombreSQL(nomTablaRel) & " WHERE " & NombreSQL("id" & nomTablaRel) & " =" & idTablaRel & ""
            End If
        Next
        If nomFormulario <> "-1" Then
            dt = negocioFichas.EjecutarSelect(nomFormulario, NEGGeneral.General.tipoAcceso.SQL)
            If dt.Rows.Count > 0 Then
                fechaTablaRel = dt.Rows(0)(0)
            ElseIf dt.Rows.Count = 0 Then
                fechaTablaRel = Date.Today
            End If
        Else
            fechaTablaRel = Date.Today
        End If
        ' Returned as short-date text, which FechaAntelacionCita turns back into a Date with
        ' CDate.
        Return fechaTablaRel.ToShortDateString
    End Function
    ''' <summary>
    ''' Removes the agenda entries tied to one related record; only AgeDiario is deleted here, and
    ''' any error is ignored without a message.
    ''' </summary>
    Public Sub EliminarMensajes(ByVal pidTablaRel As Integer, ByVal pnomTablarel As String)
        Try
            negocioFichas.EjecutarSQL("DELETE FROM AGEDIARIO WHERE (idTablarel=" & pidTablaRel & " AND NomTablaRel='" & TextoSQL(pnomTablarel) & "') ", NEGGeneral.General.tipoAcceso.SQL)
        Catch ex As Exception
        End Try
    End Sub
    'Duplica las comillas simples para usar el texto dentro de un literal SQL
    Private Function TextoSQL(ByVal valor As String) As String
        ' Nothing becomes an empty string, so the surrounding quotes still produce a valid empty
        ' literal.
        If valor Is Nothing Then Return ""
        Return valor.Replace("'", "''")
    End Function
    'Delimita un nombre de tabla o columna entre corchetes para usarlo como identificador SQL
    Private Function NombreSQL(ByVal nombre As String) As String
        ' Closing brackets are doubled so that the name stays one identifier, for example a]b
        ' becomes [a]]b].
        If nombre Is Nothing Then nombre = ""
        Return "[" & nombre.Replace("]", "]]") & "]"
    End Function

End Class
