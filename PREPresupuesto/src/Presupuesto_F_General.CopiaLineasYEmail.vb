' Copies a budget's detail rows (lines, transport, personnel) from one budget id to another, and
' prepares the quote email with its PDF. Each copy routine reads the source rows with SELECT * and
' re-inserts them by column position under the new budget id, with a fresh key per row. The email
' path is comprobarEmail → guardarEmail, which collects addresses in a scratch table TMPEmailPre,
' then enviarEmail, which reads that table, calls InformeEmail to export the report and open an
' Outlook draft, and drops the table. comprobarEmail must therefore run before enviarEmail. The
' rest handles search buttons, project assignment, line deletion and header validation.
Imports Janus.Windows.GridEX
Imports NEGFichas
Imports PREHerramientaBuscar
Imports PREHerramientaBuscarAG
Imports System.Data.SqlClient
Imports NEGGeneralAdvGrid
Imports PREFormTablaAdvGrid
Imports NEGGeneral
Imports PREEnviarEmail
Imports CrystalDecisions
Imports System.Math
Imports PREAsignacionProyectos

Namespace PREPresupuesto
Partial Public Class Presupuesto_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    ''' <summary>
    ''' Holds the result of the last validarDatosCabecera call: True unless a required header field
    ''' was empty.
    ''' </summary>
    Dim ValidarCabecera As Boolean

    ''' <summary>
    ''' Each source row is inserted again with a new id in column 0 and the new budget id in column
    ''' 1, and columns 2 to 20 are copied in order. This depends on preLinea's physical column order
    ''' matching the VALUES list. An error stops the loop with a message, and rows already inserted
    ''' are not removed here.
    ''' </summary>
    Private Sub copiarLineas(ByVal pidPresuspuestoNuevo As Integer, ByVal pidPresupuestoActual As Integer)
        Dim i As Integer
        Dim id As Integer
        Dim dt As New DataTable

        Try
            dt = NegFicha.EjecutarSelect("SELECT * FROM preLinea WHERE (idPresupuesto=" & pidPresupuestoActual & ")")
            If dt.Rows.Count > 0 Then
                For i = 0 To dt.Rows.Count - 1
                    ' The key is requested inside the loop, after the previous row's insert, so
                    ' each copied row asks for its own key.
                    id = NegFicha.CalcularIdMaximo("PreLinea")
                    ' Numeric columns go through ToString and have their comma swapped for a dot
                    ' so the SQL literal parses, e.g. a value shown as "12,5" becomes 12.5. Text
                    ' columns have single quotes doubled. Integer columns use CInt, which throws
                    ' on DBNull and ends the copy.
                    NegFicha.EjecutarSQL("INSERT INTO PreLinea VALUES(  " & id & ",  " & pidPresuspuestoNuevo & ",  " & CInt(dt.Rows(i)(2)) & ",  " & CInt(dt.Rows(i)(3)) & ",  " & CInt(dt.Rows(i)(4)) & ", '" & dt.Rows(i)(5).ToString.Replace("'", "''") & "',  " & _
                                            Replace(dt.Rows(i)(6).ToString, ",", ".") & ",  " & Replace(dt.Rows(i)(7).ToString, ",", ".") & ",  " & Replace(dt.Rows(i)(8).ToString, ",", ".") & ",  " & Replace(dt.Rows(i)(9).ToString, ",", ".") & ",  " & Replace(dt.Rows(i)(10).ToString, ",", ".") & ",  " & CInt(dt.Rows(i)(11)) & ",  " & _
                                            Replace(dt.Rows(i)(12).ToString, ",", ".") & ",  " & Replace(dt.Rows(i)(13).ToString, ",", ".") & ", '" & dt.Rows(i)(14).ToString.Replace("'", "''") & "',  " & CInt(dt.Rows(i)(15)) & ", '" & dt.Rows(i)(16).ToString.Replace("'", "''") & "', '" & dt.Rows(i)(17).ToString.Replace("'", "''") & "',  " & Replace(dt.Rows(i)(18).ToString, ",", ".") & ",  " & _
                                            Replace(dt.Rows(i)(19).ToString, ",", ".") & ",  " & Replace(dt.Rows(i)(20).ToString, ",", ".") & ") ")

                Next
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "copiarLineas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Copies PreTransporte rows the same positional way. Text columns 2–5 go through TextoSQL, so
    ''' empty values become NULL. A null urgency flag (column 11) becomes 0, and a null date (column
    ''' 12) is written as NULL.
    ''' </summary>
    Private Sub copiarTransporte(ByVal pidPresuspuestoNuevo As Integer, ByVal pidPresupuestoActual As Integer)
        Dim i As Integer
        Dim id As Integer
        Dim Urgente As Integer
        Dim dt As DataTable
        Dim fecha As Date

        Try
            dt = NegFicha.EjecutarSelect(" SELECT * FROM PreTransporte " & _
                                        " WHERE idPresupuesto=" & pidPresupuestoActual)

            If dt.Rows.Count > 0 Then
                For i = 0 To dt.Rows.Count - 1
                    id = NegFicha.CalcularIdMaximo("PreTransporte")
                    ' fecha is only set for non-null dates, so it can keep the previous row's
                    ' value. In that case the IIf below still emits NULL, so the stale date is
                    ' never written.
                    If dt.Rows(i)(12) IsNot DBNull.Value Then fecha = dt.Rows(i)(12).ToString

                    If dt.Rows(i)(11) Is DBNull.Value Then
                        Urgente = 0
                    Else
                        Urgente = dt.Rows(i)(11)
                    End If
                    ' IIf evaluates both branches, which is harmless here because fecha always
                    ' holds some Date value.
                    NegFicha.EjecutarSQL("INSERT INTO PreTransporte VALUES(  " & id & ",  " & pidPresuspuestoNuevo & ", " & TextoSQL(dt.Rows(i)(2)) & ", " & TextoSQL(dt.Rows(i)(3)) & ", " & _
                                            TextoSQL(dt.Rows(i)(4)) & ", " & TextoSQL(dt.Rows(i)(5)) & ",  " & CInt(dt.Rows(i)(6)) & ",  " & CInt(dt.Rows(i)(7)) & ",  " & CInt(dt.Rows(i)(8)) & ",  " & CInt(dt.Rows(i)(9)) & ",  " & _
                                              Replace(dt.Rows(i)(10).ToString, ",", ".") & ", " & Urgente & "," & IIf(dt.Rows(i)(12) Is DBNull.Value, "NULL", "'" & fecha & "'") & ") ")
                Next
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "copiarTransporte", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Turns a cell into a SQL literal: DBNull or an empty string gives the unquoted word NULL.
    ''' Anything else is quoted with inner quotes doubled, e.g. a'b becomes 'a''b'.
    ''' </summary>
    Private Function TextoSQL(ByVal valor As Object) As String
        If valor Is DBNull.Value OrElse valor.ToString = "" Then Return "NULL"
        Return "'" & valor.ToString.Replace("'", "''") & "'"
    End Function

    ''' <summary>
    ''' Copies prepersonal rows: new key, new budget id, the integer in column 2, and the boolean in
    ''' column 3 written as 1 or 0.
    ''' </summary>
    Private Sub copiarPersonal(ByVal pidPresuspuestoNuevo As Integer, ByVal pidPresupuestoActual As Integer)
        Dim i As Integer
        Dim id As Integer
        Dim dt As DataTable
        Dim fact As Integer

        Try

            dt = NegFicha.EjecutarSelect("SELECT * FROM prepersonal WHERE idPresupuesto=" & pidPresupuestoActual)
            If dt.Rows.Count > 0 Then
                For i = 0 To dt.Rows.Count - 1
                    id = NegFicha.CalcularIdMaximo("PrePersonal")
                    ' Exactly one of these two tests is true for each row, so fact is always set
                    ' for the current row.
                    If CBool(dt.Rows(i)(3)) Then fact = 1
                    If Not CBool(dt.Rows(i)(3)) Then fact = 0
                    NegFicha.EjecutarSQL("INSERT INTO prepersonal VALUES(  " & id & ",  " & pidPresuspuestoNuevo & ",  " & CInt(dt.Rows(i)(2)) & ",  " & fact & ") ")
                Next

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "copiarPersonal", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Works out the client, then either stores that client's first type-3 contact value as an
    ''' email address or opens frmEmail for that client.
    ''' </summary>
    Private Sub comprobarEmail()
        Dim dt As New DataTable
        Dim Email As String
        Dim IdCli As Integer

        Try

            ' With no client typed on the form, the client id comes from the stored budget row. If
            ' that row does not exist, -1 is used and nothing further happens.
            If text_2.Text = "" Then
                Dim dtCliente As New DataTable
                dtCliente = ngSQL.EjecutarSelect("SELECT * FROM Presupuesto WHERE idPresupuesto=" & idTabla)
                If dtCliente.Rows.Count > 0 Then
                    IdCli = dtCliente.Rows(0).Item("idCliente")
                Else
                    IdCli = -1
                End If
            Else
                ' Implicit conversion from text, so non-numeric input throws and ends up in the
                ' catch message.
                IdCli = text_2.Text
            End If

            If IdCli <> -1 Then
                dt = ngSQL.EjecutarSelect("SELECT * FROM CliContacto WHERE idCliente=" & CStr(IdCli) & " AND idTipContacto=3 ")
                If dt.Rows.Count > 0 Then
                    ' Only the first matching contact row is used, even when the client has
                    ' several.
                    Email = dt.Rows(0).Item("Opcion")
                    Call guardarEmail(Email)
                Else
                    Dim f As New frmEmail(IdCli)
                    f.ShowDialog()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarEmailCliente", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Adds one address to TMPEmailPre, creating the table first if sysobjects shows it does not
    ''' exist. Rows accumulate across calls until enviarEmail drops the table.
    ''' </summary>
    Private Sub guardarEmail(ByVal Email As String)
        Dim dt As New DataTable
        Dim id As Integer

        Try
            dt = ngSQL.EjecutarSelect("SELECT * FROM dbo.sysobjects where name = 'TMPEmailPre' ")
            If dt.Rows.Count < 1 Then
                ' The CREATE is sent through EjecutarSelect, and its result is ignored.
                ngSQL.EjecutarSelect("CREATE TABLE [dbo].[TMPEmailPre] ([idTMPEmailPre] [int] NOT NULL , [Email] [nvarchar] (350) NULL ) ON [PRIMARY]")
            End If

            id = NegFicha.CalcularIdMaximo("TMPEmailPre")
            ngSQL.EjecutarSQL("INSERT INTO TMPEmailPre VALUES(" & id & ", '" & Replace(Email, "'", "''") & "')")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "guardarEmail", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Builds the subject from the budget's official number and business name, then sends every
    ''' address stored in TMPEmailPre to InformeEmail. If the table is missing or empty, nothing is
    ''' sent and nothing is dropped.
    ''' </summary>
    Private Sub enviarEmail()
        Dim Cuerpo As String
        Dim dt As New DataTable
        Dim dtEmail As New DataTable
        Dim Destinatario As String
        Dim Asunto As String
        Dim NumOficial As String
        Dim RazonSocial As String
        Dim UbicacionPedido As String
        Dim dtExis As DataTable
        Dim i As Integer

        Try
            ' Only the first joined row is used, so extra PreAnexo rows do not matter. If the
            ' budget is missing, Rows(0) throws and the catch shows the message.
            dt = ngSQL.EjecutarSelect("SELECT * FROM Presupuesto LEFT OUTER JOIN PreAnexo ON Presupuesto.idPresupuesto=PreAnexo.idPresupuesto WHERE Presupuesto.idPresupuesto=" & idTabla)
            ' Empty or null values fall back to "NO DEFINIDO", so the subject and body always
            ' contain some text.
            If dt.Rows(0).Item("NumOficial").ToString = "" Then
                NumOficial = "NO DEFINIDO"
            Else
                NumOficial = dt.Rows(0).Item("NumOficial")
            End If

            If dt.Rows(0).Item("RazonSocial").ToString = "" Then
                RazonSocial = "NO DEFINIDO"
            Else
                RazonSocial = dt.Rows(0).Item("RazonSocial")
            End If

            Asunto = "PRESUPUESTO " & NumOficial & " - SUMINISTROS EJEMPLO"
            Cuerpo = "A continuación le adjuntamos el presupuesto que nos solicitó. " & NumOficial & " - " & RazonSocial

            dtExis = New DataTable
            dtExis = ngSQL.EjecutarSelect("SELECT * FROM SysObjects WHERE Name='TMPEmailPre' ")
            If dtExis.Rows.Count > 0 Then
                dtEmail = ngSQL.EjecutarSelect("SELECT * FROM TMPEmailPre ")

                If dtEmail.Rows.Count > 0 Then
                    ' Addresses are joined with "; ", e.g. rows A and B give "A; B".
                    For i = 0 To dtEmail.Rows.Count - 1
                        If i = 0 Then
                            Destinatario = dtEmail.Rows(i).Item("Email").ToString
                        Else
                            Destinatario = Destinatario & "; " & dtEmail.Rows(i).Item("Email").ToString
                        End If
                    Next

                    Call InformeEmail(Destinatario, Asunto, NumOficial, RazonSocial, UbicacionPedido)
                    ' InformeEmail catches its own errors, so the table is dropped even if the
                    ' export failed. The next comprobarEmail then starts from an empty list.
                    ngSQL.EjecutarSQL("DROP TABLE TMPEmailPre")
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "enviarEmail", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Looks up the report path for PresupuestoEmail.rpt in CFGINFORME and loads the
    ''' Presupuesto_RPT results for the current budget into the Crystal report. It exports the
    ''' report to PDF and opens an Outlook draft with that PDF and the logo attached. With no
    ''' configuration row, nothing is produced. The report and form are disposed in Finally on every
    ''' path.
    ''' </summary>
    Private Sub InformeEmail(ByVal Destinatario As String, ByVal Asunto As String, ByVal NumOficial As String, ByVal RazonSocial As String, ByVal UbicacionPedido As String)
        Dim Informe As New frmReport("cob")
        Dim dt As New DataTable
        Dim dtInforme As New DataTable
        Dim NomInformeTexto As String
        Dim Consulta As String
        Dim RutaInforme As String
        Dim oMsg As Outlook.MailItem
        Dim nombre As String
        Dim pdf As String
        Dim Olapp As Outlook.Application

        Try

            NomInformeTexto = "PresupuestoEmail.rpt"

            Informe.CrystalReportViewer1.Dock = DockStyle.Fill
            dt = ngSQL.EjecutarSelect("SELECT * FROM CFGINFORME WHERE NombreInterno='" & NomInformeTexto & "' ")
            If dt.Rows.Count > 0 Then

                RutaInforme = dt.Rows(0).Item("RutaInforme").ToString

                Consulta = "Exec Presupuesto_RPT '" & idTabla & "'"
                dtInforme = ngSQL.EjecutarSelect(Consulta)

                ' A path starting with \\ is a network share and is used as is. Otherwise it is
                ' appended to the application folder. Either way the file name is concatenated
                ' directly, so the stored path must end in a backslash, e.g. "\Informes\" gives
                ' <app folder>\Informes\PresupuestoEmail.rpt.
                If Microsoft.VisualBasic.Left(RutaInforme, 2) = "\\" Then
                    Informe.reportDocument1.FileName = RutaInforme & NomInformeTexto
                Else
                    Informe.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString & RutaInforme & NomInformeTexto
                End If

                Informe.reportDocument1.SetDataSource(dtInforme)
                Informe.CrystalReportViewer1.ReportSource = Informe.reportDocument1
                Informe.CrystalReportViewer1.Visible = True

                Informe.MdiParent = Me.MdiParent
                Informe.Dock = DockStyle.Fill

                ' Characters that are not allowed in file names are replaced with underscores
                ' before the budget number becomes part of the PDF name.
                nombre = NumOficial.Replace("|", "_")
                nombre = nombre.Replace("/", "_")
                nombre = nombre.Replace("\", "_")
                nombre = nombre.Replace("*", "_")
                ' text_4 is split on every character Windows forbids in file names and rejoined
                ' with underscores, e.g. budget "P/12" and text "A:B" give "P_12-A_B.pdf" under
                ' RECURSOS\PDF.
                pdf = My.Application.Info.DirectoryPath.ToString & "\RECURSOS\PDF\" & nombre & "-" & String.Join("_", Me.text_4.Text.Split("\/:*?""<>|".ToCharArray())) & ".pdf"

                Informe.reportDocument1.ExportToDisk(CrystalDecisions.Shared.ExportFormatType.PortableDocFormat, pdf)

                ' Starts or attaches to Outlook through COM interop and creates a new mail item.
                Olapp = New Outlook.ApplicationClass
                oMsg = Olapp.CreateItem(Outlook.OlItemType.olMailItem)

                ' Destinatario
                oMsg.To = Destinatario

                ' Asunto del correo
                oMsg.Subject = Asunto

                ' Formato del correo
                oMsg.BodyFormat = Outlook.OlBodyFormat.olFormatHTML

                ' The HTML refers to the image as Logo.png, and a file with that name is attached
                ' further down.
                oMsg.HTMLBody = "<HTML> " & _
                "<style type='text/css'> " & _
                "<!--" & _
                ".Estilo1 {" & _
                vbTab & "font-family: Verdana, Arial, Helvetica, sans-serif;" & _
                vbTab & "font-size: 10pt;" & _
                "}" & _
                "--></style>" & _
                "<BODY><table border='0' cellspacing='0' cellpadding='0' align='left'>  " & _
                "<tr bordercolor='#FFFFFF'> " & _
                "   <td width='303' valign='top' style='border-bottom-color:#FF0000; border-top-color:#FF0000; border-left-color:#FF0000' class='Estilo1'><p><img src='Logo.png' alt='' width='294' height='345' /></p></td>" & _
                "    <td width='295' valign='top' style='border-bottom-color:#FF0000; border-top-color:#FF0000; border-right-color:#FF0000' class='Estilo1'><p>&nbsp;</p>   " & _
                "     <p>&nbsp;</p>   " & _
                "     <p><br />" & _
                "          Buenos días,<br />" & _
                "        Le adjuntamos el presupuesto que nos solicitó.<br />" & _
                "        </p>" & _
                "      <table border='0' cellspacing='0' cellpadding='0' width='395'>" & _
                "          <tr>" & _
                "            <td width='131' valign='top' class='Estilo1'>" & _
                "              Cliente: </td>" & _
                "            <td width='264' valign='top' class='Estilo1'><p>" & RazonSocial & "</p></td>" & _
                "          </tr>" & _
                "          <tr>" & _
                "            <td width='131' valign='top' class='Estilo1'><p>Presupuesto:" & ChrW(160) & " </p></td>" & _
                "            <td width='264' valign='top' class='Estilo1'><p>" & NumOficial & "</p></td>" & _
                "          </tr>" & _
                "        </table>" & _
                "      <p>Más información en el documento adjunto. <br />" & _
                "        Un saludo.</p></td>" & _
                "  </tr></table></BODY></HTML>"


                oMsg.Attachments.Add(My.Application.Info.DirectoryPath.ToString & "\RECURSOS\IMG\MenuMDI\Logo.png")
                oMsg.Attachments.Add(pdf)
                ' Display opens the draft for the user to review and send. Nothing is sent
                ' automatically.
                oMsg.Display()

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "InformeEmail", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            ' Runs after both success and failure, so the report document is released even when
            ' the export or Outlook step throws.
            Informe.reportDocument1.Dispose()
            Informe.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Runs the client shipping-address search for the client id in text_2. An empty or non-numeric
    ''' value makes CInt throw, which is shown as a message. The chosen row's id and address text
    ''' fill the two fields.
    ''' </summary>
    Private Sub BtnBuscarDomicilioEnvio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarDomicilioEnvio.Click

        Dim f As PREHerramientaBuscarAG.frmBuscar

        Try

            f = New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.SQL, "PBuscar_CliDomicilioEnvio " & CStr(CInt(text_2.Text)) & ", 'Domicilio Envio'", "Buscar Domicilio Envio", tabla.ToString)
            f.ShowDialog(Me)

            If Not IsNothing(f.FilaADevolver) Then
                txtpretransporte_11.Text = f.FilaADevolver(0).ToString
                direccionenvio_0.Text = f.FilaADevolver(1).ToString
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarDomicilioEnvio_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Opens project assignment for the current budget, the selected related row and the integer in
    ''' txtprelinea_6. CInt throws on an empty value, and the catch reports it.
    ''' </summary>
    Private Sub BtnAsignarProyecto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAsignarProyecto.Click

        Try
            Dim Form As New frmAsignacionProyectos(CInt(idTabla), CInt(idTablaRel), CInt(txtprelinea_6.Text), tabla.ToString, tablaRel.ToString)
            Form.ShowDialog(Me)

        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message, "BtnAsignarProyecto_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Only when the related grid is prelinea, removes the rlPryPre project links of the selected
    ''' line and recalculates the header totals.
    ''' </summary>
    Private Sub TBtnEliminar_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnEliminar.Click

        Try

            If tablaRel.ToString = "prelinea" Then
                Dim Id As Integer
                Id = idTablaRel
                NegFicha.EjecutarSQL("DELETE FROM rlPryPre WHERE idPreLinea=" & Id)
                CalculoDatosCabecera()
            End If

        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message, "TBtnEliminar_Click_1", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Gathers every missing required field (payment condition, client) into a single message. It
    ''' then returns False, so the caller can stop before saving.
    ''' </summary>
    Public Overrides Function validarDatosCabecera() As Boolean
        Dim Mensaje As String
        Dim Error1 As Boolean
        Try
            ValidarCabecera = True

            If text_7.Text = "" Then
                Mensaje = Mensaje & " · Condicion de Pago" & vbNewLine
                Error1 = True
            End If

            If text_2.Text = "" Then
                Mensaje = Mensaje & " · Cliente" & vbNewLine
                Error1 = True
            End If

            If Error1 Then
                MessageBox.Show("Para poder continuar debes de rellenar la siguiente informacion : " & vbNewLine & Mensaje, "Datos Incompletos", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ValidarCabecera = False
            End If

            Return ValidarCabecera

        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Lets the user pick an active staff member. The returned id and name fill txtpreanexo_12 and
    ''' PersonalRea_1.
    ''' </summary>
    Private Sub BtnBuscarPersonalRealizador_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarPersonalRealizador.Click

        Dim F As PREHerramientaBuscarAG.frmBuscar
        Dim nControl As String = DirectCast(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString
        Dim titulo As String = "Buscar Personal"

        Try

            F = New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.SQL, "PBuscar_personalActivo 0,'Caso'", titulo, tabla.ToString)
            F.ShowDialog(Me)
            If Not IsNothing(F.FilaADevolver) Then
                txtpreanexo_12.Text = F.FilaADevolver(0).ToString
                PersonalRea_1.Text = F.FilaADevolver(1).ToString
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarPersonalRealizador_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

End Class
End Namespace
