' Prepares an Outlook email that carries a sales or purchase document as a PDF built from a
' Crystal report, and opens it for the user to review. Everything runs from the constructor in a
' fixed order. datosGenerales maps the document table name to a temporary address table, captions,
' a stored procedure and a report file. comprobarEmail finds the recipient's address in the client
' or supplier contacts, or asks for it through frmEmail, and stores it in that SQL table.
' enviarEmail builds the subject, joins the stored addresses and calls InformeEmail, which picks
' one of three report variants, exports the PDF and displays the message.
Imports NEGGeneral
Imports System.Data.SqlClient
Imports System.IO
Imports PREFormTablaAdvGrid
Imports CrystalDecisions.CrystalReports.Engine
Imports NEGFichas
Imports NEGPrilaLin
Imports tipoAcceso = NEGGeneral.General.tipoAcceso

Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.Shared

''' <summary>
''' The constructor is the only public member, so creating an instance is what sends the email. The
''' private fields are filled by datosGenerales and comprobarEmail and then read by the later steps.
''' </summary>
Public Class PREEnviarEmail
    ''' <summary>
    ''' Primary key of the document row in TablaP. It goes into every WHERE clause on the document
    ''' and is the first argument of the report procedures.
    ''' </summary>
    Private idTablaP As Integer
    ''' <summary>
    ''' Id of the client or supplier the document is addressed to. It is used as the contact key and
    ''' is also handed to frmEmail.
    ''' </summary>
    Private idReceptor As Integer
    ''' <summary>
    ''' Name of the document table. It is compared upper-cased against seven known names and
    ''' concatenated into SQL as the table name, as the key column "id" &amp; TablaP and as the
    ''' "Anexo" join table.
    ''' </summary>
    Private TablaP As String
    ''' <summary>
    ''' "VENTAS" or "COMPRAS", set by comprobarEmail and passed to frmEmail. It stays Nothing for an
    ''' unknown table name.
    ''' </summary>
    Private Origen As String
    ''' <summary>
    ''' SQL table that collects the recipient addresses for one send. Each document type has its own
    ''' fixed name, and it stays Nothing for an unknown TablaP.
    ''' </summary>
    Private TablaTMP As String
    ''' <summary>
    ''' Upper-case document caption that starts the email subject.
    ''' </summary>
    Private DOCUMENTO_Mayus As String
    ''' <summary>
    ''' Lower-case caption with its article, for example "la factura de venta", used in the HTML
    ''' body.
    ''' </summary>
    Private Documento_Minus As String
    ''' <summary>
    ''' Stored procedure that returns the report rows. InformeEmail_FVencimientoObs later overwrites
    ''' it with a SELECT text after the procedure has run.
    ''' </summary>
    Private Procedimiento As String
    ''' <summary>
    ''' Label "Cliente" or "Proveedor" shown in the HTML body next to RazonSocial.
    ''' </summary>
    Private Receptor As String
    ''' <summary>
    ''' Report file name, also used as the key for CFGINFORME.NombreInterno when looking up its
    ''' folder.
    ''' </summary>
    Private nomRPT As String

    ''' <summary>
    ''' Shared data-access helper used for every select and statement except the constructor's drop.
    ''' </summary>
    Dim negficha As New NEGFichas.General

    ''' <summary>
    ''' The call order here is required. datosGenerales sets TablaTMP before it is dropped, and
    ''' comprobarEmail fills the table that enviarEmail then reads and drops.
    ''' </summary>
    Sub New(ByVal pidTablaP As Integer, ByVal pTablaP As String, ByVal pidReceptor As Integer)
        idTablaP = pidTablaP
        idReceptor = pidReceptor
        TablaP = pTablaP

        ' Must run first, because every later step concatenates the fields it sets into SQL.
        datosGenerales()
        ' A table left by an earlier send that stopped before its DROP is dropped first, so only this
        ' send's address reaches To. Two users sending the same document type at once still share it.
        Try
            ' A separate connection object runs this one statement.
            Dim con As New DATConSQLServer.ConexionSQLSERVER
            ' The name check uses a parameter, but DROP TABLE cannot take an identifier as a
            ' parameter, so the name is concatenated.
            con.AgregarParametro("nombre", TablaTMP)
            con.EjecutarSQL("IF EXISTS (SELECT * FROM dbo.sysobjects WHERE name = @nombre) DROP TABLE " & TablaTMP, tipoAcceso.SQLServer)
        Catch ex As Exception
            ' A failure only shows the message, and the send carries on with comprobarEmail.
            MessageBox.Show(ex.Message, "PREEnviarEmail", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ' Fills TablaTMP with the recipient address, either from the contacts table or through the
        ' frmEmail dialog.
        comprobarEmail()
        ' If nothing was stored in TablaTMP, enviarEmail finds no table or no rows and opens no
        ' message.
        enviarEmail()

    End Sub

    ''' <summary>
    ''' Resolves the recipient's address for sales documents from CliContacto and for purchase
    ''' documents from ProContacto. Each branch is wrapped in its own Try, so a database error shows
    ''' a message and the constructor goes on to enviarEmail.
    ''' </summary>
    Private Sub comprobarEmail()
        ' Upper-casing makes the match case-insensitive. Any other table name falls to Case Else,
        ' which stores no address.
        Select Case TablaP.ToUpper
            Case "PRESUPUESTO", "PEDVENTA", "ALVENTA", "FAVENTA"
                'si el receptor es cliente
                Origen = "VENTAS"
                Receptor = "Cliente"

                Dim tEmail As New DataTable
                Dim Email As String
                Dim Data As frmEmail
                Try

                    'recuperar ID cliente
                    Dim idcliente As Integer
                    ' In the lookup path, the client id is read from the document row itself, and
                    ' -1 marks that no row was found.
                    If idReceptor.ToString = "" Then
                        Dim dt As New DataTable
                        ' The key column is "id" followed by the table name, for example SELECT *
                        ' FROM PEDVENTA WHERE idPEDVENTA=15.
                        dt = negficha.EjecutarSelect("SELECT * FROM " & TablaP & " WHERE id" & TablaP & "=" & idTablaP, tipoAcceso.SQLServer)
                        If dt.Rows.Count > 0 Then
                            ' The document row must have an idCliente column.
                            idcliente = dt.Rows(0)("idCliente")
                        Else
                            ' The sentinel -1 skips both the contact query and the dialog, so
                            ' nothing is stored.
                            idcliente = -1
                        End If

                    Else
                        idcliente = idReceptor
                    End If
                    'select a la tabla CliContacto
                    If idcliente <> -1 Then
                        ' Only contact rows whose idTipContacto is 3 are read, and the address
                        ' sits in the Opcion column.
                        tEmail = negficha.EjecutarSelect("SELECT * FROM CliContacto WHERE idCliente=" & idcliente & " AND idTipContacto=3 ", tipoAcceso.SQLServer)
                        ' If several contacts match, only the first row's address is stored.
                        If tEmail.Rows.Count > 0 Then
                            'existe el email 
                            Email = tEmail.Rows(0)("Opcion")
                            'almecenar email en tabla temporal
                            guardarEmail(Email)
                        Else
                            'pedir email para poder continuar
                            Data = New frmEmail(idReceptor, TablaTMP, Origen)
                            ' The dialog is modal and blocks until it closes. It receives TablaTMP
                            ' and Origen, and enviarEmail afterwards reads whatever that table
                            ' holds.
                            Data.ShowDialog()
                            ' Released as soon as the modal dialog has returned.
                            Data.Dispose()
                        End If
                    End If

                Catch ex As Exception
                    ' The caption names the branch that failed.
                    MessageBox.Show(ex.Message, "comprobarEmailCliente", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try

            ' Purchase branch: the same steps as the sales branch, with idProveedor and
            ' ProContacto.
            Case "PEDCOMPRA", "ALCOMPRACAB", "FACOMPRA"
                'si el receptor es proveedor
                Origen = "COMPRAS"
                Receptor = "Proveedor"
                Dim tEmail As New DataTable
                Dim Email As String
                Dim Data As frmEmail
                Try
                    'recuperar ID proveedor
                    Dim idproveedor As Integer
                    If idReceptor.ToString = "" Then
                        Dim dt As New DataTable
                        dt = negficha.EjecutarSelect("SELECT * FROM " & TablaP & " WHERE id" & TablaP & "=" & idTablaP, tipoAcceso.SQLServer)
                        If dt.Rows.Count > 0 Then
                            ' The purchase document row must have an idProveedor column.
                            idproveedor = dt.Rows(0)("idProveedor")
                        Else
                            ' The sentinel -1 skips both the contact query and the dialog.
                            idproveedor = -1
                        End If

                    Else
                        idproveedor = idReceptor
                    End If
                    'select a la tabla ProContacto
                    If idproveedor <> -1 Then
                        ' The same contact type filter as for clients, applied to supplier
                        ' contacts.
                        tEmail = negficha.EjecutarSelect("SELECT * FROM ProContacto WHERE idProveedor=" & idproveedor & " AND idTipContacto=3 ", tipoAcceso.SQLServer)
                        If tEmail.Rows.Count > 0 Then
                            'existe el email
                            Email = tEmail.Rows(0)("Opcion")
                            'almecenar email en tabla temporal
                            guardarEmail(Email)
                        Else
                            'pedir email para poder continuar
                            Data = New frmEmail(idReceptor, TablaTMP, Origen)
                            ' Modal, like the sales branch. It gets the same temporary table name
                            ' and Origen "COMPRAS".
                            Data.ShowDialog()
                            Data.Dispose()
                        End If
                    End If
                Catch ex As Exception
                    ' The caption names the supplier branch.
                    MessageBox.Show(ex.Message, "comprobarEmailProveedor", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try

            ' An unknown document type stores no address, so enviarEmail opens no message.
            Case Else

        End Select

    End Sub
    ''' <summary>
    ''' Creates TablaTMP when it does not exist yet, then appends one row holding the address.
    ''' Repeated calls add more rows, and enviarEmail joins all of them.
    ''' </summary>
    Private Sub guardarEmail(ByVal Email As String)
        Dim dt As New DataTable
        Dim idActual As Integer
        Try
            'comprobar si existe tabla tepmoral
            dt = negficha.EjecutarSelect("SELECT * FROM dbo.sysobjects where name = '" & TablaTMP & "' ", tipoAcceso.SQLServer)
            ' The table is created only when it is absent, so a table already present keeps its
            ' rows.
            If dt.Rows.Count < 1 Then
                'crear la tabla tepmoral
                negficha.EjecutarSelect("CREATE TABLE [dbo].[" & TablaTMP & "] ([id" & TablaTMP & "] [int] NOT NULL , [Email] [nvarchar] (350) NULL ) ON [PRIMARY]", tipoAcceso.SQLServer)
            End If
            ' The id written with the new row comes from CalcularIdMaximo on the same table.
            idActual = negficha.CalcularIdMaximo(TablaTMP, tipoAcceso.SQLServer)
            'guardar el email en la tabla tepmoral
            negficha.EjecutarSQL("INSERT INTO " & TablaTMP & " VALUES(" & idActual & ", '" & Replace(Email, "'", "''") & "')", tipoAcceso.SQLServer)
        Catch ex As Exception
            ' Errors are shown but not rethrown, so the send continues without this address.
            MessageBox.Show(ex.Message, "guardarEmail", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    ''' <summary>
    ''' Sets the five per-document settings from the table name, compared upper-cased. An unknown
    ''' name leaves all five Nothing.
    ''' </summary>
    Private Sub datosGenerales()
        Select Case TablaP.ToUpper
            Case "PRESUPUESTO"
                ' Each type gets its own temporary table name, so different document types do not
                ' share addresses.
                TablaTMP = "TMPEmailPre"
                DOCUMENTO_Mayus = "PRESUPUESTO"
                Documento_Minus = "el Presupuesto"
                Procedimiento = "Presupuesto_RPT"
                nomRPT = "PreEmail.rpt"

            Case "PEDVENTA"
                TablaTMP = "TMPEmailPV"
                DOCUMENTO_Mayus = "PEDIDO DE VENTA"
                Documento_Minus = "el pedido de venta"
                Procedimiento = "PedidoVenta_RPT"
                nomRPT = "PVEmail.rpt"

            Case "ALVENTA"
                TablaTMP = "TMPEmailAV"
                DOCUMENTO_Mayus = "ALBARÁN DE VENTA"
                Documento_Minus = "el albarán de venta"
                Procedimiento = "AlbaranVenta_RPT"
                nomRPT = "AVEmail.rpt"

            Case "FAVENTA"
                TablaTMP = "TMPEmailFV"
                DOCUMENTO_Mayus = "FACTURA DE VENTA"
                Documento_Minus = "la factura de venta"
                Procedimiento = "FacturaVenta_RPT"
                nomRPT = "FVEmail.rpt"

            Case "PEDCOMPRA"
                TablaTMP = "TMPEmailPC"
                DOCUMENTO_Mayus = "PEDIDO DE COMPRA"
                Documento_Minus = "el pedido de compra"
                Procedimiento = "PedidoCompra_RPT"
                nomRPT = "PCEmail.rpt"

            ' The table name carries a "CAB" suffix. This is why enviarEmail joins AlCompraAnexo
            ' explicitly instead of TablaP & "Anexo", which would give ALCOMPRACABAnexo.
            Case "ALCOMPRACAB"
                TablaTMP = "TMPEmailAC"
                DOCUMENTO_Mayus = "ALBARÁN DE COMPRA"
                Documento_Minus = "el albarán de compra"
                Procedimiento = "AlbaranCompra_RPT"
                nomRPT = "ACEmail.rpt"

            Case "FACOMPRA"
                TablaTMP = "TMPEmailFC"
                DOCUMENTO_Mayus = "FACTURA DE COMPRA"
                Documento_Minus = "la factura de compra"
                Procedimiento = "FacturaCompra_RPT"
                nomRPT = "FCEmail.rpt"

            ' No settings are set; comprobarEmail also stores no address in this case.
            Case Else

        End Select
    End Sub
    ''' <summary>
    ''' Reads the document header, builds the subject, joins the addresses stored in TablaTMP and
    ''' calls InformeEmail. It drops TablaTMP only after a message has been prepared. Any error,
    ''' including a missing document row, ends in the single Catch.
    ''' </summary>
    Private Sub enviarEmail()
        Dim Body As String
        Dim Subject As String
        Dim dt As New DataTable
        Dim dt_tmp As New DataTable

        Dim variable As String
        Dim NumOficial As String
        Dim RazonSocial As String
        Dim SuPedido As String
        Dim UbicacionPedido As String

        Try
            'cargar datos generales del albaran, presupuesto, etc...
            If TablaP.ToUpper = "ALCOMPRACAB" Then
                ' This type's annex table is AlCompraAnexo, not ALCOMPRACABAnexo. The LEFT join
                ' keeps the document row even when it has no annex.
                dt = negficha.EjecutarSelect("SELECT * FROM " & TablaP & " LEFT OUTER JOIN AlCompraAnexo ON " & TablaP & ".id" & TablaP & "=AlCompraAnexo.id" & TablaP & " WHERE " & TablaP & ".id" & TablaP & "=" & idTablaP, tipoAcceso.SQLServer)
            ElseIf TablaP.ToUpper = "PRESUPUESTO" Then
                ' The quote table's annex is PreAnexo. Other types use TablaP & "Anexo", for
                ' example PEDVENTAAnexo.
                dt = negficha.EjecutarSelect("SELECT * FROM " & TablaP & " LEFT OUTER JOIN PreAnexo ON " & TablaP & ".id" & TablaP & "=PreAnexo.id" & TablaP & " WHERE " & TablaP & ".id" & TablaP & "=" & idTablaP, tipoAcceso.SQLServer)
            Else
                'selecciono la tabla principal (por ejemplo: presupuesto) y su anexo (LEFT OUTER JOIN PresAnexo) para coger los campos unicamente de esta tabla
                dt = negficha.EjecutarSelect("SELECT * FROM " & TablaP & " LEFT OUTER JOIN " & TablaP & "Anexo ON " & TablaP & ".id" & TablaP & "=" & TablaP & "Anexo.id" & TablaP & " WHERE " & TablaP & ".id" & TablaP & "=" & idTablaP, tipoAcceso.SQLServer)

            End If

            ' If the id matches no row, Rows(0) throws and the Catch shows the error, so no email
            ' opens. ToString turns DBNull into "", so both null and empty become "NO DEFINIDO".
            If dt.Rows(0)("NumOficial").ToString = "" Then
                NumOficial = "NO DEFINIDO"
            Else
                NumOficial = dt.Rows(0)("NumOficial")
            End If

            'en el caso de PEDCOMPRA
            If TablaP.ToUpper = "PEDCOMPRA" Then
                'su pedido
                If dt.Rows(0)("SuPedido").ToString = "" Then
                    ' SuPedido is only read for PEDCOMPRA, which is the only type whose subject
                    ' uses it.
                    SuPedido = "NO DEFINIDO"
                Else
                    SuPedido = dt.Rows(0)("SuPedido")
                End If

            End If

            ' The counterpart's name goes to the body and to the PDF file name, with "NO DEFINIDO"
            ' when it is empty or null.
            If dt.Rows(0)("RazonSocial").ToString = "" Then
                RazonSocial = "NO DEFINIDO"
            Else
                RazonSocial = dt.Rows(0)("RazonSocial")
            End If

            Dim DatosEmpresa As DataTable
            DatosEmpresa = New DataTable
            ' Only the first Empresa row is used. An empty table gives "", leaving a trailing
            ' space in the subject.
            DatosEmpresa = negficha.EjecutarSelect("SELECT * FROM Empresa", tipoAcceso.SQLServer)
            Dim Empresa As String
            If DatosEmpresa.Rows.Count > 0 Then
                Empresa = DatosEmpresa.Rows(0)("RazonSocial").ToString
            Else
                Empresa = ""
            End If

            'asunto
            If TablaP.ToUpper = "PEDCOMPRA" Then
                ' Example: "PEDIDO DE COMPRA: PC-12 - Su Pedido: NO DEFINIDO " followed by the
                ' company name.
                Subject = DOCUMENTO_Mayus & ": " & NumOficial & " - Su Pedido: " & SuPedido & " " & Empresa
            Else
                ' Example: "FACTURA DE VENTA: F-7 " followed by the company name.
                Subject = DOCUMENTO_Mayus & ": " & NumOficial & " " & Empresa
            End If


            Body = "A continuación le adjuntamos " & Documento_Minus & " " & NumOficial & " - " & RazonSocial

            'guardar email parasen el campo TO
            'selecciono los emails que hay en la tabla temporal y los concateno para generar la cadena que se debe enviar
            ' comprobar si existe tabla temporal antes de ejecutar el select
            Dim dt_existe As DataTable
            dt_existe = New DataTable
            ' TablaTMP does not exist when no address was stored, so its existence is checked
            ' before selecting from it.
            dt_existe = negficha.EjecutarSelect("SELECT * FROM SysObjects WHERE Name='" & TablaTMP & "' ", tipoAcceso.SQLServer)
            'si existe
            If dt_existe.Rows.Count > 0 Then
                dt_tmp = negficha.EjecutarSelect("SELECT * FROM " & TablaTMP & " ", tipoAcceso.SQLServer)
                ' With no rows, no message is prepared and the table is left in place. The next
                ' send's constructor drops it.
                If dt_tmp.Rows.Count > 0 Then
                    For I = 0 To dt_tmp.Rows.Count - 1
                        If I = 0 Then
                            variable = dt_tmp.Rows(I)("Email").ToString
                        Else
                            variable = variable & "; " & dt_tmp.Rows(I)("Email").ToString
                        End If
                    Next
                    'crear el email y llamar al informe
                    InformeEmail(variable, Subject, NumOficial, RazonSocial, UbicacionPedido)

                    'borrar tabla temporal
                    negficha.EjecutarSQL("DROP TABLE " & TablaTMP, tipoAcceso.SQLServer)
                End If
            End If

        Catch ex As Exception
            ' Errors from any step, including the report methods' own calls to the database, end
            ' the send here.
            MessageBox.Show(ex.Message, "enviarEmail", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub
    ''' <summary>
    ''' Chooses the report variant. FAVENTA adds due dates and delivery-note observations plus a
    ''' subreport, FACOMPRA adds observations, and every other type uses the plain report.
    ''' </summary>
    Private Sub InformeEmail(ByVal Destinatario As String, ByVal Asunto As String, ByVal NumOficial As String, ByVal RazonSocial As String, ByVal UbicacionPedido As String)
        If TablaP.ToUpper = "FAVENTA" Then
            InformeEmail_FVencimientoObs(Destinatario, Asunto, NumOficial, RazonSocial, UbicacionPedido)
        ElseIf TablaP.ToUpper = "FACOMPRA" Then
            InformeEmail_Obs(Destinatario, Asunto, NumOficial, RazonSocial, UbicacionPedido)
        Else
            InformeEmail_Normal(Destinatario, Asunto, NumOficial, RazonSocial, UbicacionPedido)

        End If

    End Sub


    ''' <summary>
    ''' Plain variant. It finds the report folder, runs Procedimiento with the document id, loads
    ''' and fills the report, exports it to PDF, sizes the logo and opens an Outlook message with
    ''' the PDF and logo attached. The parameters have no type, so RazonSocial is converted with
    ''' CStr before splitting.
    ''' </summary>
    Private Sub InformeEmail_Normal(ByVal Destinatario, ByVal Asunto, ByVal NumOficial, ByVal RazonSocial, ByVal UbicacionPedido)
        ' The form is used only for its report document and viewer. It is not shown, and it is
        ' closed and disposed in Finally.
        Dim oForm As New PREFormTablaAdvGrid.frmReport("cob")
        Dim data As New DataTable
        Dim data2 As New DataTable
        Dim sSQL As String
        Dim RutaInforme As String
        Dim Ancho As Double
        Dim Alto As Double


        ' Agregamos un nuevo formulario del diseñador
        Try
            ' Viewer layout only; the form is never displayed here.
            oForm.CrystalReportViewer1.Dock = DockStyle.Fill

            '--- Comprobar si el procedimiento esta en el directorio cfgInforme
            data2 = negficha.EjecutarSelect("SELECT * FROM CFGINFORME WHERE NombreInterno='" & nomRPT & "' ", tipoAcceso.SQLServer)
            'si existe la ruta del rpt campo nombre interno
            If data2.Rows.Count > 0 Then
                ' With no CFGINFORME row for nomRPT, the whole block is skipped. No PDF or message
                ' is produced, and no error is shown.
                RutaInforme = data2.Rows(0)("RutaInforme").ToString

                'SELECT DATA2 CONTIENE LA RUTA CON EL NOMBRE DEL INFORME
                sSQL = "Exec " & Procedimiento & " '" & idTablaP & "'"

                ' The id is passed as a quoted string, for example Exec Presupuesto_RPT '15'.
                data = negficha.EjecutarSelect(sSQL, tipoAcceso.SQLServer)
                ' A UNC path is used as stored. Otherwise it is appended to the executable folder,
                ' so "\Informes\" gives C:\App\Informes\PreEmail.rpt, and the stored folder needs
                ' both backslashes.
                If Left(RutaInforme, 2) = "\\" Then
                    oForm.reportDocument1.FileName = RutaInforme & nomRPT
                Else
                    oForm.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString() & RutaInforme & nomRPT

                End If
                ' The report must be filled before it is exported.
                oForm.reportDocument1.SetDataSource(data)

                ' Binding to the viewer is not needed for the export, because ExportToDisk works
                ' on the report document.
                oForm.CrystalReportViewer1.ReportSource = oForm.reportDocument1

                oForm.CrystalReportViewer1.Visible = True

                Dim file As String
                ' Only | / \ * are replaced in NumOficial. "F/7" becomes "F_7", while characters
                ' such as : are kept.
                file = NumOficial.Replace("|", "_")
                file = file.Replace("/", "_")
                file = file.Replace("\", "_")
                file = file.Replace("*", "_")

                Dim Attachment As String
                ' The name is NumOficial, a dash, then RazonSocial with all nine characters that
                ' are invalid in file names turned into "_". For example "F_7-A_B.pdf" is written
                ' under RECURSOS\PDF in the executable folder.
                Attachment = My.Application.Info.DirectoryPath.ToString & "\RECURSOS\PDF\" & file & "-" & String.Join("_", CStr(RazonSocial).Split("\/:*?""<>|".ToCharArray())) & ".pdf"

                ' This file is the attachment added to the message below.
                oForm.reportDocument1.ExportToDisk(ExportFormatType.PortableDocFormat, Attachment)

                'comprobar el logo
                '----------------------- Comprobar la imagen del login si tiene una marca
                Dim dt3 As DataTable
                dt3 = New DataTable
                ' The CfgParametro table is checked for existence first, so the parameter query
                ' runs only where the table exists.
                dt3 = negficha.EjecutarSelect("SELECT * FROM SysObjects WHERE name='CfgParametro'", tipoAcceso.SQLServer)
                If dt3.Rows.Count > 0 Then
                    Dim dt5 As DataTable
                    Dim PosPuntoComa As Integer
                    Dim Ancho_ As String
                    Dim Alto_ As String
                    Dim CadenaSQL As String

                    dt5 = New DataTable
                    ' The IMGEMAIL row stores the logo size as "width;height" in Valor.
                    dt5 = negficha.EjecutarSelect("SELECT * FROM CfgParametro WHERE RefParametro='IMGEMAIL'", tipoAcceso.SQLServer)
                    If dt5.Rows.Count > 0 Then


                        'Encontrado, recuperar los datos guardados             


                        PosPuntoComa = 0

                        ' Characters before the first semicolon build the width and characters
                        ' between the first and second build the height; anything after is
                        ' ignored. "300;120;x" gives 300 and 120.
                        CadenaSQL = dt5.Rows(0)("Valor").ToString
                        For Me_i = 0 To CadenaSQL.Length - 1


                            If CadenaSQL(Me_i) = ";" Then
                                PosPuntoComa += 1

                            ElseIf PosPuntoComa = 0 Then
                                Ancho_ = Ancho_ & CadenaSQL(Me_i)
                            ElseIf PosPuntoComa = 1 Then
                                Alto_ = Alto_ & CadenaSQL(Me_i)
                            End If
                        Next

                        ' The text is converted implicitly to Double; a non-numeric value raises
                        ' an exception that the Catch shows.
                        Ancho = Ancho_
                        Alto = Alto_
                    Else
                        'no han sido definidos aun los datos del logotipo, usar estandar 
                        Ancho = 294
                        Alto = 345
                    End If
                Else
                    ' The same defaults apply when the CfgParametro table does not exist.
                    Ancho = 294
                    Alto = 345
                End If

                'enviar email
                Dim oOutlook As New Outlook.Application
                Dim oMsg As Outlook.MailItem

                ' Creating the Outlook application object requires Outlook to be installed on the
                ' machine.
                oMsg = oOutlook.CreateItem(Outlook.OlItemType.olMailItem)
                ' The "; "-joined list built in enviarEmail.
                oMsg.To = Destinatario
                oMsg.Subject = Asunto
                ' HTML format is needed for the markup assigned below.
                oMsg.BodyFormat = Outlook.OlBodyFormat.olFormatHTML
                ' Ancho and Alto become the img width and height. The img source uses the same
                ' file name as the logo attached next, and Receptor, RazonSocial, Documento_Minus
                ' and NumOficial are inserted as text.
                oMsg.HTMLBody = "<HTML> <style type='text/css'> <!--.Estilo1 {	font-family: Verdana, Arial, Helvetica, sans-serif;	font-size: 10pt;}--></style><BODY><table border='0' cellspacing='0' cellpadding='0' align='left'>  <tr bordercolor='#FFFFFF'>    <td width='303' valign='middle' style='border-bottom-color:#FF0000; border-top-color:#FF0000; border-left-color:#FF0000' class='Estilo1'><p><img src='Logo.png' alt='' width='" & Ancho & "' height='" & Alto & "' /></p></td>    <td width='295' valign='middle' style='border-bottom-color:#FF0000; border-top-color:#FF0000; border-right-color:#FF0000' class='Estilo1'>          Buenos días,<br />        Le adjuntamos " & Documento_Minus & ".<br />      <table border='0' cellspacing='0' cellpadding='0' width='395'>          <tr>            <td width='131' valign='top' class='Estilo1'>              " & Receptor & ": </td>            <td width='264' valign='top' class='Estilo1'><p>" & RazonSocial & "</p></td>          </tr>          <tr>            <td width='131' valign='top' class='Estilo1'><p>" & Documento_Minus & ": </p></td>            <td width='264' valign='top' class='Estilo1'><p>" & NumOficial & "</p></td>          </tr>        </table>      <p>Más información en el documento adjunto. <br />        Un saludo.</p></td>  </tr></table></BODY></HTML>"

                ''imagen
                oMsg.Attachments.Add(My.Application.Info.DirectoryPath.ToString & "\RECURSOS\IMG\MenuMDI\Logo.png")
                'adjunto
                oMsg.Attachments.Add(Attachment)
                ' Display opens the draft for the user to review and send; this code does not send
                ' it.
                oMsg.Display()
            End If

        Catch ex As Exception
            ' A failure at any step shows here, and no message opens if it happens before Display.
            MessageBox.Show(ex.Message, "InformeEmail_Normal", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            ' Runs on both success and failure, so the report file is released and the hidden form
            ' is disposed.
            oForm.reportDocument1.Close()
            oForm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Sales-invoice variant. It passes the invoice's due dates and delivery-note observations to
    ''' the procedure and fills the TMPImpVencimiento subreport from a table that
    ''' crearTMPImpVencimiento rebuilds. The export and email steps match InformeEmail_Normal.
    ''' </summary>
    Private Sub InformeEmail_FVencimientoObs(ByVal Destinatario As String, ByVal Asunto As String, ByVal NumOficial As String, ByVal RazonSocial As String, ByVal UbicacionPedido As String)
        Dim oForm As New PREFormTablaAdvGrid.frmReport("cob")
        Dim data As New DataTable
        Dim data2 As New DataTable
        Dim sSQL As String
        Dim RutaInforme As String
        Dim Ancho As Double
        Dim Alto As Double

        ' Supplies both extra texts passed to the procedure.
        Dim NFichas As New NEGFichas.Financiero


        ' Agregamos un nuevo formulario del diseñador
        Try
            ' Viewer layout only; the form stays hidden.
            oForm.CrystalReportViewer1.Dock = DockStyle.Fill

            '--- Comprobar si el procedimiento esta en el directorio cfgInforme
            data2 = negficha.EjecutarSelect("SELECT * FROM CFGINFORME WHERE NombreInterno='" & nomRPT & "' ", tipoAcceso.SQLServer)
            'si existe la ruta del rpt campo nombre interno
            If data2.Rows.Count > 0 Then
                ' Without a CFGINFORME row, nothing is produced and no error is shown.
                RutaInforme = data2.Rows(0)("RutaInforme").ToString

                'SELECT DATA2 CONTIENE LA RUTA CON EL NOMBRE DEL INFORME
                sSQL = "Exec " & Procedimiento & " '" & idTablaP & "',  '" & Replace(NFichas.FechasVencimientoFactura(idTablaP), "'", "''") & "',  '" & Replace(NFichas.ObservacionesAlbaran(idTablaP, "AlVenta", "AlVentaLin", "FaVenta", "FaVentaLin"), "'", "''") & "' "

                ' Runs, for example, Exec FacturaVenta_RPT '15', 'due dates', 'observations', with
                ' each text's quotes doubled so it stays one literal.
                data = negficha.EjecutarSelect(sSQL, tipoAcceso.SQLServer)
                If Left(RutaInforme, 2) = "\\" Then
                    ' UNC folder used as stored; otherwise it is relative to the executable
                    ' folder.
                    oForm.reportDocument1.FileName = RutaInforme & nomRPT
                Else
                    oForm.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString() & RutaInforme & nomRPT
                End If
                ' Main report data; the subreport is filled separately below.
                oForm.reportDocument1.SetDataSource(data)

                'Esta tabla pasaba el personalizado / fecha del select anterior a los datos del subreport
                crearTMPImpVencimiento()
                ' crearTMPImpVencimiento must have run just before this. The Procedimiento field
                ' is reused for the SELECT text once the procedure has already run.
                Procedimiento = "SELECT * FROM TMPImpVencimiento "
                data = negficha.EjecutarSelect(Procedimiento, tipoAcceso.SQLServer)
                ' The subreport is looked up by name and must exist in the .rpt, or this throws
                ' into the Catch.
                oForm.reportDocument1.Subreports.Item(("TMPImpVencimiento.rpt")).SetDataSource(data)

                ' The viewer binding does not affect the export.
                oForm.CrystalReportViewer1.ReportSource = oForm.reportDocument1

                oForm.CrystalReportViewer1.Visible = True

                Dim file As String
                file = NumOficial.Replace("|", "_")
                file = file.Replace("/", "_")
                file = file.Replace("\", "_")
                file = file.Replace("*", "_")

                Dim Attachment As String
                ' RazonSocial is typed String here, so it is split without CStr. The naming rule
                ' matches the plain variant.
                Attachment = My.Application.Info.DirectoryPath.ToString & "\RECURSOS\PDF\" & file & "-" & String.Join("_", RazonSocial.Split("\/:*?""<>|".ToCharArray())) & ".pdf"

                ' Exports main report and subreport together to the attachment path.
                oForm.reportDocument1.ExportToDisk(ExportFormatType.PortableDocFormat, Attachment)

                'comprobar el logo
                '----------------------- Comprobar la imagen del login si tiene una marca
                Dim dt3 As DataTable
                dt3 = New DataTable
                dt3 = negficha.EjecutarSelect("SELECT * FROM SysObjects WHERE name='CfgParametro'", tipoAcceso.SQLServer)
                ' Logo size comes from CfgParametro IMGEMAIL when available, as in the plain
                ' variant.
                If dt3.Rows.Count > 0 Then
                    Dim dt5 As DataTable
                    Dim PosPuntoComa As Integer
                    Dim Ancho_ As String
                    Dim Alto_ As String
                    Dim CadenaSQL As String

                    dt5 = New DataTable
                    dt5 = negficha.EjecutarSelect("SELECT * FROM CfgParametro WHERE RefParametro='IMGEMAIL'", tipoAcceso.SQLServer)
                    If dt5.Rows.Count > 0 Then


                        'Encontrado, recuperar los datos guardados             


                        PosPuntoComa = 0

                        ' "width;height" is parsed character by character on semicolons.
                        CadenaSQL = dt5.Rows(0)("Valor").ToString
                        For Me_i = 0 To CadenaSQL.Length - 1


                            If CadenaSQL(Me_i) = ";" Then
                                PosPuntoComa += 1

                            ElseIf PosPuntoComa = 0 Then
                                Ancho_ = Ancho_ & CadenaSQL(Me_i)
                            ElseIf PosPuntoComa = 1 Then
                                Alto_ = Alto_ & CadenaSQL(Me_i)
                            End If
                        Next

                        ' Implicit text-to-Double conversion; bad text ends in the Catch.
                        Ancho = Ancho_
                        Alto = Alto_
                    Else
                        'no han sido definidos aun los datos del logotipo, usar estandar 
                        Ancho = 294
                        Alto = 345
                    End If
                Else
                    ' Default size when CfgParametro does not exist.
                    Ancho = 294
                    Alto = 345
                End If

                'enviar email
                Dim oOutlook As New Outlook.Application
                Dim oMsg As Outlook.MailItem

                ' Requires Outlook on the machine, as in the plain variant.
                oMsg = oOutlook.CreateItem(Outlook.OlItemType.olMailItem)
                oMsg.To = Destinatario
                oMsg.Subject = Asunto
                oMsg.BodyFormat = Outlook.OlBodyFormat.olFormatHTML
                ' Same body as the plain variant, with the logo size filled in.
                oMsg.HTMLBody = "<HTML> <style type='text/css'> <!--.Estilo1 {	font-family: Verdana, Arial, Helvetica, sans-serif;	font-size: 10pt;}--></style><BODY><table border='0' cellspacing='0' cellpadding='0' align='left'>  <tr bordercolor='#FFFFFF'>    <td width='303' valign='middle' style='border-bottom-color:#FF0000; border-top-color:#FF0000; border-left-color:#FF0000' class='Estilo1'><p><img src='Logo.png' alt='' width='" & Ancho & "' height='" & Alto & "' /></p></td>    <td width='295' valign='middle' style='border-bottom-color:#FF0000; border-top-color:#FF0000; border-right-color:#FF0000' class='Estilo1'>          Buenos días,<br />        Le adjuntamos " & Documento_Minus & ".<br />      <table border='0' cellspacing='0' cellpadding='0' width='395'>          <tr>            <td width='131' valign='top' class='Estilo1'>              " & Receptor & ": </td>            <td width='264' valign='top' class='Estilo1'><p>" & RazonSocial & "</p></td>          </tr>          <tr>            <td width='131' valign='top' class='Estilo1'><p>" & Documento_Minus & ": </p></td>            <td width='264' valign='top' class='Estilo1'><p>" & NumOficial & "</p></td>          </tr>        </table>      <p>Más información en el documento adjunto. <br />        Un saludo.</p></td>  </tr></table></BODY></HTML>"

                ''imagen
                oMsg.Attachments.Add(My.Application.Info.DirectoryPath.ToString & "\RECURSOS\IMG\MenuMDI\Logo.png")
                'adjunto
                oMsg.Attachments.Add(Attachment)
                ' Opens the draft for review; it is not sent here.
                oMsg.Display()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "InformeEmail_FVencimientoObs", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            ' Releases the report and the form even after an error.
            oForm.reportDocument1.Close()
            oForm.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Drops and recreates TMPImpVencimiento, then writes one row with this invoice's due-date text
    ''' for the subreport. The table name is fixed, so every send uses the same table.
    ''' </summary>
    Private Sub crearTMPImpVencimiento()
        Dim dt As New DataTable
        ' This is the receivables class, unlike the NEGFichas.Financiero instance used by the
        ' caller.
        Dim NFichas As New NEGPrilaLin.Cobros


        Dim dt3 As DataTable
        dt3 = New DataTable
        ' Existence is checked first so the DROP runs only when the table is there.
        dt3 = negficha.EjecutarSelect("SELECT * FROM SysObjects WHERE name='TMPImpVencimiento'", tipoAcceso.SQLServer)
        If dt3.Rows.Count > 0 Then
            negficha.EjecutarSQL("DROP TABLE TMPImpVencimiento", tipoAcceso.SQLServer)

        End If

        'creamos la tabla temporal de documentos de cobro asociados a la factura
        negficha.EjecutarSQL("CREATE TABLE [dbo].[TMPImpVencimiento] (" & _
                                        "[idFaVenta] [int] NOT NULL , " & _
                                        "[FVencimiento] [nvarchar] (200) NULL " & _
                                        ") ON [PRIMARY]", tipoAcceso.SQLServer)

        Dim Texto As String
        ' The due-date text for this invoice, requested with the argument "IMPRESION".
        Texto = NFichas.FechasVencimientoCobros(idTablaP, "IMPRESION")

        ' One row: idFaVenta = idTablaP and the text with quotes doubled.
        negficha.EjecutarSQL("INSERT INTO TMPImpVencimiento VALUES(" & idTablaP & ", '" & Replace(Texto, "'", "''") & "')", tipoAcceso.SQLServer)

    End Sub

    ''' <summary>
    ''' Purchase-invoice variant. It passes the joined observations from ObservacionesAlbaran as a
    ''' second procedure argument and otherwise follows InformeEmail_Normal.
    ''' </summary>
    Private Sub InformeEmail_Obs(ByVal Destinatario As String, ByVal Asunto As String, ByVal NumOficial As String, ByVal RazonSocial As String, ByVal UbicacionPedido As String)
        Dim oForm As New PREFormTablaAdvGrid.frmReport("cob")
        Dim data As New DataTable
        Dim data2 As New DataTable
        Dim sSQL As String
        Dim RutaInforme As String
        Dim Ancho As Double
        Dim Alto As Double

        ' Created but not called in this method; the observations come from this class's own
        ' ObservacionesAlbaran.
        Dim NFichas As New NEGFichas.Financiero


        ' Agregamos un nuevo formulario del diseñador
        Try
            ' Viewer layout only; the form stays hidden.
            oForm.CrystalReportViewer1.Dock = DockStyle.Fill

            '--- Comprobar si el procedimiento esta en el directorio cfgInforme
            data2 = negficha.EjecutarSelect("SELECT * FROM CFGINFORME WHERE NombreInterno='" & nomRPT & "' ", tipoAcceso.SQLServer)
            'si existe la ruta del rpt campo nombre interno
            If data2.Rows.Count > 0 Then
                ' A missing CFGINFORME row skips everything without any message.
                RutaInforme = data2.Rows(0)("RutaInforme").ToString

                'SELECT DATA2 CONTIENE LA RUTA CON EL NOMBRE DEL INFORME
                sSQL = "Exec " & Procedimiento & " '" & idTablaP & "',  '" & Replace(ObservacionesAlbaran(), "'", "''") & "' "

                ' Runs, for example, Exec FacturaCompra_RPT '15', 'observations', with quotes
                ' doubled in the text.
                data = negficha.EjecutarSelect(sSQL, tipoAcceso.SQLServer)
                If Left(RutaInforme, 2) = "\\" Then
                    ' UNC folder as stored, or a folder relative to the executable.
                    oForm.reportDocument1.FileName = RutaInforme & nomRPT
                Else
                    oForm.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString() & RutaInforme & nomRPT
                End If

                ' Fills the report before export; this variant has no subreport.
                oForm.reportDocument1.SetDataSource(data)

                oForm.CrystalReportViewer1.ReportSource = oForm.reportDocument1


                oForm.CrystalReportViewer1.Visible = True
                Dim file As String
                file = NumOficial.Replace("|", "_")
                file = file.Replace("/", "_")
                file = file.Replace("\", "_")
                file = file.Replace("*", "_")

                Dim Attachment As String
                ' Same file-name rule as the other variants: NumOficial, a dash, then the cleaned
                ' RazonSocial.
                Attachment = My.Application.Info.DirectoryPath.ToString & "\RECURSOS\PDF\" & file & "-" & String.Join("_", RazonSocial.Split("\/:*?""<>|".ToCharArray())) & ".pdf"

                ' The exported PDF becomes the message attachment.
                oForm.reportDocument1.ExportToDisk(ExportFormatType.PortableDocFormat, Attachment)

                'comprobar el logo
                '----------------------- Comprobar la imagen del login si tiene una marca
                Dim dt3 As DataTable
                dt3 = New DataTable
                dt3 = negficha.EjecutarSelect("SELECT * FROM SysObjects WHERE name='CfgParametro'", tipoAcceso.SQLServer)
                ' Reads the logo size from IMGEMAIL when CfgParametro exists.
                If dt3.Rows.Count > 0 Then
                    Dim dt5 As DataTable
                    Dim PosPuntoComa As Integer
                    Dim Ancho_ As String
                    Dim Alto_ As String
                    Dim CadenaSQL As String

                    dt5 = New DataTable
                    dt5 = negficha.EjecutarSelect("SELECT * FROM CfgParametro WHERE RefParametro='IMGEMAIL'", tipoAcceso.SQLServer)
                    If dt5.Rows.Count > 0 Then


                        'Encontrado, recuperar los datos guardados             


                        PosPuntoComa = 0

                        ' "width;height" is parsed on semicolons.
                        CadenaSQL = dt5.Rows(0)("Valor").ToString
                        For Me_i = 0 To CadenaSQL.Length - 1


                            If CadenaSQL(Me_i) = ";" Then
                                PosPuntoComa += 1

                            ElseIf PosPuntoComa = 0 Then
                                Ancho_ = Ancho_ & CadenaSQL(Me_i)
                            ElseIf PosPuntoComa = 1 Then
                                Alto_ = Alto_ & CadenaSQL(Me_i)
                            End If
                        Next

                        ' Implicit conversion; non-numeric text ends in the Catch.
                        Ancho = Ancho_
                        Alto = Alto_
                    Else
                        'no han sido definidos aun los datos del logotipo, usar estandar 
                        Ancho = 294
                        Alto = 345
                    End If
                Else
                    ' Default size when CfgParametro does not exist.
                    Ancho = 294
                    Alto = 345
                End If

                'enviar email
                Dim oOutlook As New Outlook.Application
                Dim oMsg As Outlook.MailItem

                ' Requires Outlook, as in the other variants.
                oMsg = oOutlook.CreateItem(Outlook.OlItemType.olMailItem)
                oMsg.To = Destinatario
                oMsg.Subject = Asunto
                oMsg.BodyFormat = Outlook.OlBodyFormat.olFormatHTML
                oMsg.HTMLBody = "<HTML> <style type='text/css'> <!--.Estilo1 {	font-family: Verdana, Arial, Helvetica, sans-serif;	font-size: 10pt;}--></style><BODY><table border='0' cellspacing='0' cellpadding='0' align='left'>  <tr bordercolor='#FFFFFF'>    <td width='303' valign='middle' style='border-bottom-color:#FF0000; border-top-color:#FF0000; border-left-color:#FF0000' class='Estilo1'><p><img src='Logo.png' alt='' width='" & Ancho & "' height='" & Alto & "' /></p></td>    <td width='295' valign='middle' style='border-bottom-color:#FF0000; border-top-color:#FF0000; border-right-color:#FF0000' class='Estilo1'>          Buenos días,<br />        Le adjuntamos " & Documento_Minus & ".<br />      <table border='0' cellspacing='0' cellpadding='0' width='395'>          <tr>            <td width='131' valign='top' class='Estilo1'>              " & Receptor & ": </td>            <td width='264' valign='top' class='Estilo1'><p>" & RazonSocial & "</p></td>          </tr>          <tr>            <td width='131' valign='top' class='Estilo1'><p>" & Documento_Minus & ": </p></td>            <td width='264' valign='top' class='Estilo1'><p>" & NumOficial & "</p></td>          </tr>        </table>      <p>Más información en el documento adjunto. <br />        Un saludo.</p></td>  </tr></table></BODY></HTML>"

                ''imagen
                oMsg.Attachments.Add(My.Application.Info.DirectoryPath.ToString & "\RECURSOS\IMG\MenuMDI\Logo.png")
                'adjunto
                oMsg.Attachments.Add(Attachment)
                ' Shows the draft; the user sends it.
                oMsg.Display()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "InformeEmail_Obs", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            ' Cleanup runs on success and on failure.
            oForm.reportDocument1.Close()
            oForm.Dispose()
        End Try


    End Sub

    ''' <summary>
    ''' Builds one text from the purchase invoice's own observations followed by the distinct
    ''' observations of the delivery notes linked through its lines. Each piece ends with vbCrLf.
    ''' Errors show a message and return ".".
    ''' </summary>
    Private Function ObservacionesAlbaran() As String
        Dim dt As New DataTable
        Dim i As Integer
        Dim Texto As String = ""
        Dim SQL As String


        Try

            ' First piece: the observations on the invoice header itself.
            SQL = " SELECT Observaciones " & _
            " FROM FACOMPRA   " & _
            " WHERE IDFACOMPRA=" & idTablaP & " "
            dt = negficha.EjecutarSelect(SQL, tipoAcceso.SQLServer)
            If dt.Rows.Count > 0 Then
                If dt.Rows(0).Item(0).ToString <> "" Then 'no esta vacio
                    ' i is still 0 at this point, so this reads the first row.
                    Texto = dt.Rows(i).Item(0).ToString & vbCrLf
                End If
            End If

                'obtengo las observaciones de los albaranes de la factura
                SQL = " SELECT DISTINCT (AlCompraCab.Observaciones) " & _
                      " FROM AlCompraCab INNER JOIN  AlCompraLin ON AlCompraCab.idAlCompraCab = AlCompraLin.idAlCompraCab LEFT OUTER JOIN " & _
                      " FaCompraLin ON AlCompraLin.idAlCompraLin = FaCompraLin.idAlCompraLin " & _
                      " WHERE FACOMPRALIN.IDFACOMPRA=" & idTablaP & " "

                ' The delivery notes are reached through AlCompraLin to FaCompraLin. DISTINCT
                ' keeps one copy of a note's text even when it has several invoiced lines.
                dt = negficha.EjecutarSelect(SQL, tipoAcceso.SQLServer)
                If dt.Rows.Count > 0 Then
                    For i = 0 To dt.Rows.Count - 1
                        ' Example: invoice text "urgent" and notes "A" and "B" give "urgent", "A"
                        ' and "B", each followed by vbCrLf.
                        Texto &= dt.Rows(i).Item(0).ToString & vbCrLf
                    Next
                ElseIf Texto = "" Then
                    ' With no linked delivery notes and no observation of its own, the result is
                    ' just ".".
                    Texto = "."
                End If

                ' With invoice text but no linked delivery notes, the result is the invoice text
                ' plus a line break.
                Return Texto

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ObservacionsAlbaran", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Returning "." on error still gives the procedure a value for its observations
            ' argument.
            Return "."
        End Try

    End Function

End Class
