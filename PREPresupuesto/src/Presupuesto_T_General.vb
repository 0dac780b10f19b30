' Runs the budget tools of a grid form: printing a budget through Crystal Reports, copying the
' focused budget for the same or another client or as a new version, and emailing a budget as a
' PDF through Outlook. Every action starts from the row focused in GV, reads and writes tables
' through negocioFichas, and builds SQL text by quoting values with ComillasSql and TextoSQL.
' Copying goes from CMSMasUtilidades_ItemClicked, which sets the CopMod field, into
' ReplicarPresupuesto, which reserves a new id and calls copiarAnexo, copiarLineas,
' copiarTransporte and copiarPersonal before it recalculates totals and updates states. Email
' addresses pass from comprobarEmail and guardarEmail to EnviarEmail through the TMPEmailPre
' table, which EnviarEmail drops once the mail is built.
Imports NEGGeneral.General
Imports Outlook = Microsoft.Office.Interop.Outlook
Imports CrystalDecisions.CrystalReports.Engine
Imports NEGFichas

Namespace PREPresupuesto
''' <summary>
''' A form whose methods share the data-access objects below and the CopMod flag; the grid GV and
''' its focused row are the input to every action.
''' </summary>
Public Class Presupuesto_T_General

    Dim negocioGeneral As New NEGGeneral.General
    ''' <summary>
    ''' Runs nearly every SELECT, UPDATE and INSERT in this class, and supplies new ids through
    ''' CalcularIdMaximo and insertarId.
    ''' </summary>
    Dim negocioFichas As New NEGFichas.General
    ''' <summary>
    ''' Used only for client payment conditions and for the header totals when a budget is copied to
    ''' another client.
    ''' </summary>
    Dim negFichaFinanciero As New NEGFichas.Financiero

    ''' <summary>
    ''' Set by the menu handler just before ReplicarPresupuesto runs: True for a new version, which
    ''' then marks the source budget and its lines as RECHAZADO; False for a plain copy, which
    ''' leaves the source state alone.
    ''' </summary>
    Dim CopMod As Boolean

#Region "Contructor y Propiedades"
    ''' <summary>
    ''' Errors while building the form are shown in a message box instead of being thrown, so the
    ''' caller still gets an instance.
    ''' </summary>
    Public Sub New()
        Try
            InitializeComponent()
            ' Marks the form as the financial kind; the value is set once here and never changed
            ' in this class.
            tipoFormulario = "financiero"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CONsTRUCTOR", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

#Region "Eventos"

#Region "Reporting"

    ''' <summary>
    ''' Prints or previews a budget report chosen from a menu item. The item's Name is the internal
    ''' report name and its Tag holds the report folder, so every item must carry a Tag or the
    ''' ToString call below throws before any Try is reached.
    ''' </summary>
    Public Sub CmBtnImprimir_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CmBtnImprimir.ItemClicked
        Dim Report As New PREFormTablaAdvGrid.frmReport("cob")
        Dim dtReport As New DataTable
        Dim dtConsultaReport As New DataTable
        Dim InformeInterno As String = e.ClickedItem.Name
        Dim informe As String
        Dim Vista As Boolean
        Dim ncopias As Integer
        Dim RutaInforme As String = e.ClickedItem.Tag.ToString
        Report.CrystalReportViewer1.Dock = DockStyle.Fill


        ' Report settings come from CFGINFORME, matched on the clicked name and on idCfgCampo;
        ' with no row the handler goes straight to the cleanup at the end.
        dtConsultaReport = negocioFichas.EjecutarSelect("SELECT * FROM CFGINFORME WHERE NombreInterno='" & ComillasSql(InformeInterno) & "' AND idCfgcampo=" & idCfgCampo & "")

        If dtConsultaReport.Rows.Count > 0 Then

            ' Only report type "2" does any work; type "1" and any other value fall through to the
            ' cleanup.
            Select Case dtConsultaReport.Rows(0)("idCfgTipInforme").ToString

                Case "1" 'Informes Relacional

                Case "2"
                    Select Case (e.ClickedItem.Name.ToUpper)

                        ' Only these three names are handled; any other item of type 2 also falls
                        ' through to the cleanup without showing anything.
                        Case "PRESUPUESTO.RPT", "PRESUPUESTOSINOBSERVACIONES", "PRESUPUESTOPDF.RPT"

                            ' VistaPrevia 0 prints straight to the printer, and any other value
                            ' opens a preview window.
                            If CInt(dtConsultaReport.Rows(0)("VistaPrevia")) = 0 Then
                                Vista = False

                            Else
                                Vista = True

                            End If

                            ' Swaps the file name for the client's language version when there is
                            ' one, so all three generic names can end up on the same translated
                            ' file.
                            InformeInterno = comprobarIdiomaDoc(e.ClickedItem.Name)
                            ' The stored procedure receives the focused budget id as a quoted
                            ' string and returns the rows the report binds to.
                            informe = "Exec Presupuesto_RPT '" & DevolveridTablaSeleccionada() & "'"

                            Try
                                dtReport = negocioFichas.EjecutarSelect(informe)
                                ' A Tag that starts with \\ is taken as a full network path; any
                                ' other Tag is appended to the application folder. For example a
                                ' Tag of \Informes\ with PresupuestoEN.rpt gives the application
                                ' folder followed by \Informes\PresupuestoEN.rpt.
                                If Microsoft.VisualBasic.Left(RutaInforme, 2) = "\\" Then
                                    Report.reportDocument1.FileName = RutaInforme & InformeInterno
                                Else
                                    Report.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString & RutaInforme & InformeInterno
                                End If

                                Report.reportDocument1.SetDataSource(dtReport)
                                Report.CrystalReportViewer1.ReportSource = Report.reportDocument1
                                ' For a preview the form joins the MDI parent and the method
                                ' leaves at once, so the cleanup below is skipped and the document
                                ' stays open for the viewer.
                                If Vista Then
                                    Report.CrystalReportViewer1.Visible = True
                                    Report.MdiParent = Me.MdiParent
                                    Report.Dock = DockStyle.Fill
                                    Report.Show()
                                    Exit Sub
                                Else
                                    Report.CrystalReportViewer1.Visible = False
                                    ' A null copy count in the settings row means one copy.
                                    If IsDBNull(dtConsultaReport.Rows(0)("ncopias")) Then
                                        ncopias = 1
                                    Else
                                        ncopias = CInt(dtConsultaReport.Rows(0)("ncopias"))
                                    End If
                                    ' Prints uncollated; a page range of 0 to 0 prints every page.
                                    Report.reportDocument1.PrintToPrinter(ncopias, False, 0, 0)
                                End If

                            Catch ex As Exception
                                MessageBox.Show(ex.Message, "Imprimir informe", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            End Try
                    End Select

            End Select

        End If

        ' Runs after printing and after every path that showed nothing, closing and disposing the
        ' report document and the unused form; a form that is visible is left to its user.
        If Not Report.Visible Then
            Report.reportDocument1.Close()
            Report.reportDocument1.Dispose()
            Report.Dispose()
        End If
    End Sub


    ''' <summary>
    ''' Returns the generic report name unless the focused client has a language other than ESPAÑOL.
    ''' Then all three generic reports map to one file, "Presupuesto" + SufInformes + ".rpt", so
    ''' suffix EN gives PresupuestoEN.rpt. A budget with no client keeps the generic name.
    ''' </summary>
    Private Function comprobarIdiomaDoc(ByVal generico As String) As String

        Dim dtIdioma As DataTable
        Dim Idioma As Integer

        ' An empty idCliente cell returns the generic name at once, with no query.
        Dim idCliente As String = GV.GetRowCellValue(GV.FocusedRowHandle, "idCliente").ToString
        If idCliente = "" Then Return generico

        ' The client's budget language is read first; the tipIdioma row for it then supplies the
        ' description and the file suffix.
        dtIdioma = negocioFichas.EjecutarSelect("SELECT idIdiomaPres FROM cliIdioma WHERE idCliente =" & idCliente)

        ' A client with no language row keeps the generic report.
        If dtIdioma.Rows.Count < 1 Then

            Return generico

        Else

            Idioma = CInt(dtIdioma.Rows(0)(0))

            Dim dtTipoIdioma As DataTable = negocioFichas.EjecutarSelect("SELECT desTipIdioma, SufInformes FROM tipIdioma WHERE idTipIdioma=" & Idioma)

            If dtTipoIdioma.Rows(0)(0).ToString = "ESPAÑOL" Then
                Return generico


            Else
                Return "Presupuesto" & dtTipoIdioma.Rows(0)(1).ToString & ".rpt"
            End If

        End If


    End Function


#End Region

#Region "Herramientas Presupuesto"

    ''' <summary>
    ''' The tools button only opens the context menu at the mouse position; the work happens when an
    ''' item of that menu is clicked.
    ''' </summary>
    Private Sub Btn_CopPresu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnPresupuesto.Click
        CMSMasUtilidades.Show(Cursor.Position)
    End Sub

    ''' <summary>
    ''' Handles the three budget tools: copy, new version and send by email. Each needs a client id
    ''' for the focused budget, and the whole handler runs inside one Try, so any failure, including
    ''' in ReplicarPresupuesto, ends with a message box.
    ''' </summary>
    Private Sub CMSMasUtilidades_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMSMasUtilidades.ItemClicked

        Try

            Dim idCliente As Integer
            Dim PBuscarCliente As PREHerramientaBuscarAG.frmBuscar

            ' When the grid has no idCliente value the Cod. Cliente column is used instead; if
            ' that is empty too, -1 is set so none of the tools run.
            If GV.GetRowCellValue(GV.FocusedRowHandle, "idCliente") Is Nothing Then
                If GV.GetRowCellValue(GV.FocusedRowHandle, "Cod. Cliente").ToString = "" Then
                    MessageBox.Show("Ha seleccionado un presupuesto sin cliente. El presupuesto ha de tener cliente poder utilizar estas herramientas.", "Comprobar Cliente", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    idCliente = -1
                Else
                    idCliente = CInt(GV.GetRowCellValue(GV.FocusedRowHandle, "Cod. Cliente"))
                End If
            Else
                idCliente = CInt(GV.GetRowCellValue(GV.FocusedRowHandle, "idCliente"))
            End If

            If idCliente <> -1 Then

                Select Case e.ClickedItem.Name.ToUpper

                    'Copiar Presupuesto
                    Case "ICOPIARPRESUPUESTO"

                        ' A copy never marks the source budget as rejected.
                        CopMod = False

                        ' Yes copies onto the same client and keeps its payment terms and address;
                        ' No asks for another client, whose data then replaces them.
                        If MessageBox.Show("Se va realizar una copia exacta del Presupuesto ¿Deseas que se realize sobre el mismo Cliente?", "Copia Presupuesto", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = System.Windows.Forms.DialogResult.Yes Then
                            ReplicarPresupuesto(True, True, idCliente)


                        Else
                            ' Opens a search dialog fed by the PBuscar_clienteActivo query; the
                            ' first column of the row picked is read as the client id.
                            PBuscarCliente = New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.desdeConsulta, "PBuscar_clienteActivo 0, 'General'", "Seleccione un cliente para el nuevo presupuesto", "Cliente")

                            PBuscarCliente.ShowDialog(Me)

                            ' Closing the dialog without a row does nothing; a row with an empty
                            ' first column shows the cancelled message.
                            If Not IsNothing(PBuscarCliente.FilaADevolver) Then
                                If PBuscarCliente.FilaADevolver(0).ToString = "" Then
                                    MessageBox.Show("Operacion Cancelada", "Copia Presupuesto", MessageBoxButtons.OK, MessageBoxIcon.Information)

                                Else

                                    ReplicarPresupuesto(True, False, CInt(PBuscarCliente.FilaADevolver(0)))

                                End If
                            End If

                        End If

                    Case "INUEVAVERSION"

                        ' A new version keeps NumOficial, takes the next version number and then
                        ' marks the source budget and its lines as RECHAZADO.
                        CopMod = True

                        If MessageBox.Show("Se va crear una copia exacta del presupuesto ¿Deseas continuar?", "Información Presupuestos", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = System.Windows.Forms.DialogResult.Yes Then
                            ReplicarPresupuesto(False, True, idCliente)

                        End If

                    Case "IENVIAREMAIL"
                        If MessageBox.Show("¿Desea enviar un email con el presupuesto al cliente?", "Enviar email", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = System.Windows.Forms.DialogResult.Yes Then
                            ' Stricter than the check above: this tool needs the idCliente cell
                            ' itself, so a budget known only through Cod. Cliente sends nothing.
                            If GV.GetRowCellValue(GV.FocusedRowHandle, "idCliente").ToString <> "" Then
                                Dim idPresupuesto As Integer = CInt(GV.GetRowCellValue(GV.FocusedRowHandle, "idPresupuesto"))
                                ' The instance is created and not kept; the sending is left to the
                                ' PREEnviarEmail constructor.
                                Dim EnvEmai As New PREEnviarEmail.PREEnviarEmail(idPresupuesto, "Presupuesto", idCliente)
                            End If
                        End If


                End Select

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CMSMasUtilidades_ItemClicked", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Returns the NumOficial of the given budget as text. On any error, such as no matching row,
    ''' it shows the message and returns Nothing, since the Catch has no Return.
    ''' </summary>
    Private Function DevolverContadorPresupuestoCreado(ByVal pidPresupuesto As Integer) As String
        Try
            Return negocioFichas.EjecutarSelect(" SELECT " & _
                                            " NumOficial " & _
                                            " FROM " & _
                                            " Presupuesto " & _
                                            " WHERE (idPresupuesto = " & pidPresupuesto.ToString & ")").Rows(0).Item(0).ToString
        Catch ex As Exception

            MessageBox.Show(ex.Message, "DevolverContadorPresupuestoCreado", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

    ''' <summary>
    ''' Copies the focused budget into a new one. pesCopia True gives a fresh number from the
    ''' counter and version 1. False keeps NumOficial and uses the next version. pEsElMismoCliente
    ''' False takes name, payment terms, IVA type and default address from pidCliente and
    ''' recalculates the totals; True keeps the source values. The steps run in order: reserve id,
    ''' fill header, adjust for the client, copy children, clear 1900 dates, recalculate, mark
    ''' rejected, refresh. A failure before the recalculation ends removes the reserved budget.
    ''' </summary>
    Private Sub ReplicarPresupuesto(ByVal pesCopia As Boolean, ByVal pEsElMismoCliente As Boolean, ByVal pidCliente As Integer)
        ' Declared outside the Try so the Catch can see it: non-zero while a half-built copy
        ' exists in Presupuesto, and set back to 0 once the totals are written.
        Dim idReservado As Integer

        Try

            ' Always True, so in the same-client branch below the comparison always holds.
            Dim msgbox_MantenerClilente As Boolean = True

            Dim dtClienteApoyo As New DataTable
            Dim dtContactoApoyo As New DataTable
            Dim dtDomicilioApoyo As New DataTable
            Dim dtClientePagoApoyo As New DataTable
            Dim pFecha As String = "NULL"
            Dim pFechaValidez As String = "NULL"
            Dim pFilaPresupuestoACopiar As DataRow
            Dim pidPresupuesto As Integer
            Dim domicilioExiste As Boolean = False
            Dim CondExiste As Boolean = False
            Dim idDomicilioCliente As Integer = -1
            Dim pDireccion As String = ""
            Dim pPoblacion As String = ""
            Dim pProvincia As String = ""
            Dim pCP As String = ""
            Dim idCPago As Integer = 0
            Dim ProPagoPor As Integer = 0
            Dim ProPagoEu As Integer = 0
            Dim pidFormaPago As Integer = 0
            Dim pidTipoIva As Integer = 0
            Dim pidContador As String
            Dim pNumOficial As String
            Dim pVersion As Integer

            Dim pidcliDomicilio As Integer


            Dim dtDatosNumeroOficial As DataTable
            Dim pNumOficialAnterior As String

            Dim idEstPresupuesto As Integer
            Dim idEst_Presupuesto As Integer
            Dim idEstPresupuesto_ACrear As Integer


            Dim idPresAct As Integer

            dtDatosNumeroOficial = New DataTable


            ' Looks up the source's NumOficial so the next version number can be computed across
            ' every budget that shares it.
            dtDatosNumeroOficial = negocioFichas.EjecutarSelect("SELECT NumOficial FROM Presupuesto WHERE idPresupuesto=" & CInt(GV.GetRowCellValue(GV.FocusedRowHandle, "idPresupuesto")))

            If dtDatosNumeroOficial.Rows.Count > 0 Then

                pNumOficialAnterior = dtDatosNumeroOficial.Rows(0)("NumOficial").ToString

                Dim dtPtosInt As New DataTable

                ' Rows come sorted by Version descending, so the first row carries the highest
                ' version used so far.
                dtPtosInt = negocioFichas.EjecutarSelect("SELECT * FROM Presupuesto WHERE NumOficial='" & ComillasSql(pNumOficialAnterior) & "' Order by Version Desc")

                If dtPtosInt.Rows.Count > 0 Then

                    If dtPtosInt.Rows(0)("Version").ToString = "" Then
                        pVersion = 1
                    Else
                        ' Versions 1, 2 and 3 under one number give pVersion 4; an empty Version
                        ' on the top row gives 1.
                        pVersion = CInt(dtPtosInt.Rows(0)("Version")) + 1
                    End If

                End If

            End If


            ' The id is taken before anything is written and is kept as the new budget's key
            ' through all later steps.
            pidPresupuesto = negocioFichas.CalcularIdMaximo("Presupuesto")
            idPresAct = CType(GV.GetRowCellValue(GV.FocusedRowHandle, "idPresupuesto"), Integer)

            pFilaPresupuestoACopiar = negocioFichas.EjecutarSelect(" SELECT * FROM Presupuesto " & _
                                                                " WHERE " & _
                                                                " ( idPresupuesto =" & idPresAct.ToString & ")").Rows(0)

            If pFilaPresupuestoACopiar(21).ToString IsNot System.DBNull.Value Then pFecha = pFilaPresupuestoACopiar(21).ToString
            If pFilaPresupuestoACopiar(30).ToString IsNot System.DBNull.Value Then pFechaValidez = pFilaPresupuestoACopiar(30).ToString

            ' The source's counter decides how a copy is numbered: with a counter, Contador gives
            ' a fresh number; without one, a copy gets an empty NumOficial.
            pidContador = Me.DatosPresupuesto(idPresAct, "idCfgContador")

            If pidContador <> "" Then
                If pesCopia Then
                    pNumOficial = negocioFichas.Contador(CInt(pidContador), "Presupuesto")
                End If
            Else
                If pesCopia Then
                    pNumOficial = ""
                End If

            End If

            ' A new version always keeps the source's official number, whatever the counter.
            If pesCopia = False Then pNumOficial = pFilaPresupuestoACopiar(1).ToString

            ' Creates the new Presupuesto row with only its id; the UPDATE below fills it, and
            ' idReservado is set right after so a later failure can delete it.
            negocioFichas.insertarId("Presupuesto", pidPresupuesto)
            idReservado = pidPresupuesto

            If pesCopia = False Then

                If pVersion.ToString = "" Then
                    pVersion = 1

                End If
            Else
                ' Every copy, as opposed to a new version, starts again at version 1.
                pVersion = 1

            End If


            ' A source with no address id gets 0 in the copy.
            If pFilaPresupuestoACopiar(22).ToString = "" Then
                pidcliDomicilio = 0
            Else
                pidcliDomicilio = CInt(pFilaPresupuestoACopiar(22))
            End If



            ' Copies the header by column position from the source row into the reserved row, with
            ' state reset to 0, the new client id and the computed number and version. Amounts go
            ' through FormatoSql and text through ComillasSql; a null in column 13 makes CInt
            ' throw and sends control to the Catch.
            negocioFichas.EjecutarSQL("UPDATE Presupuesto SET " & _
                          "  NumOficial = '" & ComillasSql(pNumOficial) & "', " & _
                          " idCliente = " & pidCliente.ToString & ", " & _
                          " Nombre = '" & ComillasSql(pFilaPresupuestoACopiar(3).ToString) & "', " & _
                          " RazonSocial = '" & ComillasSql(pFilaPresupuestoACopiar(4).ToString) & "', " & _
                            " idTipEstadoPresupuesto = 0, " & _
                          " Observaciones = '" & ComillasSql(pFilaPresupuestoACopiar(8).ToString) & "', " & _
                          " SubTotal = " & negocioFichas.FormatoSql(pFilaPresupuestoACopiar(9).ToString) & ", " & _
                          " DescPor = " & negocioFichas.FormatoSql(pFilaPresupuestoACopiar(10).ToString) & ", " & _
                          " DescEur = " & negocioFichas.FormatoSql(pFilaPresupuestoACopiar(11).ToString) & ", " & _
                          " BaseImponible = " & negocioFichas.FormatoSql(pFilaPresupuestoACopiar(12).ToString) & ", " & _
                          " idTipIva = " & CInt(pFilaPresupuestoACopiar(13)) & ", " & _
                          " IvaEuros = " & negocioFichas.FormatoSql(pFilaPresupuestoACopiar(14).ToString) & ", " & _
                          " RecargEquivPor = " & negocioFichas.FormatoSql(pFilaPresupuestoACopiar(15).ToString) & ", " & _
                          " RecargEquivEur = " & negocioFichas.FormatoSql(pFilaPresupuestoACopiar(16).ToString) & ", " & _
                          " RecargFinanPor = " & negocioFichas.FormatoSql(pFilaPresupuestoACopiar(17).ToString) & ", " & _
                          " RecargFinanEur = " & negocioFichas.FormatoSql(pFilaPresupuestoACopiar(18).ToString) & ", " & _
                          " Total = " & negocioFichas.FormatoSql(pFilaPresupuestoACopiar(19).ToString) & ", " & _
                          " idCfgContador = " & IIf(pidContador = "", "NULL", pidContador) & ", " & _
                          " Fecha = '" & ComillasSql(pFecha) & "', " & _
                          " idCliDomicilio = " & pidcliDomicilio & ", " & _
                          " Direccion = '" & ComillasSql(pFilaPresupuestoACopiar(23).ToString) & "', " & _
                          " Poblacion = '" & ComillasSql(pFilaPresupuestoACopiar(24).ToString) & "', " & _
                          " Provincia = '" & ComillasSql(pFilaPresupuestoACopiar(25).ToString) & "', " & _
                          " CP = '" & ComillasSql(pFilaPresupuestoACopiar(26).ToString) & "', " & _
                          " DescProPagoPor =  " & negocioFichas.FormatoSql(pFilaPresupuestoACopiar(27).ToString) & ", " & _
                          " DescProPagoEur =" & negocioFichas.FormatoSql(pFilaPresupuestoACopiar(28).ToString) & ", " & _
                          " Version = " & pVersion.ToString & ", " & _
                          " FechaValidez = '" & ComillasSql(pFechaValidez) & "', " & _
                          " Hora = '" & ComillasSql(pFilaPresupuestoACopiar(31).ToString) & "' " & _
                          " WHERE (idPresupuesto = " & pidPresupuesto.ToString & ")")

            ' For another client, name, payment terms, IVA type and address come from that client,
            ' and Fecha and Hora are set to the current moment.
            If pEsElMismoCliente = False Then

                idCPago = 0

                ' The client row is read by id and its first row is used below; an unknown client
                ' id throws and the reserved budget is deleted by the Catch.
                dtClienteApoyo = negocioFichas.EjecutarSelect(" SELECT NOMBRE,RAZONSOCIAL " & _
                                                          " FROM CLIENTE " & _
                                                          " WHERE (IDCLIENTE = " & pidCliente.ToString & ")")

                dtClientePagoApoyo = negFichaFinanciero.EnlazarFormaCondicionPago(pidCliente)

                ' Only the client's address flagged Predeterminado with idTipDomicilioCliente 5 is
                ' used; with none, idCliDomicilio stays -1 and the address fields are written
                ' empty.
                dtDomicilioApoyo = negocioFichas.EjecutarSelect(" SELECT        CliDomicilio.idCliDomicilio,        CliDomicilio.Direccion,        CliDomicilio.Poblacion,        TipProvincia.DesTipProvincia,        CliDomicilio.CP FROM        CliDomicilio LEFT OUTER JOIN        TipProvincia ON CliDomicilio.idTipProvincia = TipProvincia.idTipProvincia " & _
                                                            " WHERE        (CliDomicilio.idCliente = " & pidCliente.ToString & ") AND        (CliDomicilio.Predeterminado = 1) AND    " & vbTab & "(CliDomicilio.idTipDomicilioCliente= 5 )")

                If dtDomicilioApoyo.Rows.Count > 0 Then domicilioExiste = True

                If domicilioExiste Then idDomicilioCliente = CInt(dtDomicilioApoyo.Rows(0)(0))
                If domicilioExiste Then pDireccion = dtDomicilioApoyo.Rows(0)(1).ToString
                If domicilioExiste Then pPoblacion = dtDomicilioApoyo.Rows(0)(2).ToString
                If domicilioExiste Then pProvincia = dtDomicilioApoyo.Rows(0)(3).ToString
                If domicilioExiste Then pCP = dtDomicilioApoyo.Rows(0)(4).ToString

                ' Without a payment condition every payment value stays 0 and the user is told the
                ' condition is left undefined.
                If dtClientePagoApoyo.Rows.Count > 0 Then CondExiste = True

                ' Payment columns by position: 0 idTipFormaPago, 2 the prompt-payment percent, 3 the
                ' financial surcharge, 4 the IVA type and 5 idCnPago. CInt rounds each to an integer.
                If CondExiste Then idCPago = CInt(dtClientePagoApoyo.Rows(0)(5))
                If CondExiste Then ProPagoPor = CInt(dtClientePagoApoyo.Rows(0)(2))
                If CondExiste Then ProPagoEu = CInt(dtClientePagoApoyo.Rows(0)(2))
                If CondExiste Then pidFormaPago = CInt(dtClientePagoApoyo.Rows(0)(0))
                If CondExiste Then pidTipoIva = CInt(dtClientePagoApoyo.Rows(0)(4))

                If CondExiste = False Then
                    MessageBox.Show("El Cliente que has seleccionado no tiene condición de pago,por la tanto sera no definida", "Comprobar Condicion Pago", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

                ' Overwrites the fields copied above with the new client's data; totals are left
                ' as copied until the recalculation further down.
                negocioFichas.EjecutarSQL("UPDATE Presupuesto SET " & _
                   "  Nombre = '" & ComillasSql(dtClienteApoyo.Rows(0)(0).ToString) & "', " & _
                   " RazonSocial = '" & ComillasSql(dtClienteApoyo.Rows(0)(1).ToString) & "', " & _
                   " idTipFormaPago = " & pidFormaPago & ", " & _
                   " idCnPago = " & idCPago & ", " & _
                   " idTipIva = " & pidTipoIva & ", " & _
                   " idCliDomicilio = " & idDomicilioCliente & ", " & _
                   " Direccion = '" & ComillasSql(pDireccion) & "', " & _
                   " Poblacion = '" & ComillasSql(pPoblacion) & "', " & _
                   " Provincia = '" & ComillasSql(pProvincia) & "', " & _
                   " CP = '" & ComillasSql(pCP) & "', " & _
                   " DescProPagoPor =  " & ProPagoPor & ", " & _
                   " DescProPagoEur =" & ProPagoEu & ", " & _
                   " Fecha = '" & Now.ToShortDateString & "', " & _
                   " Hora = '" & Now.ToShortTimeString & "' " & _
                   " WHERE (idPresupuesto = " & pidPresupuesto.ToString & ")")
            Else
                ' The same client keeps the source's payment form, condition, IVA type and
                ' address, and only Fecha and Hora are renewed.
                If pEsElMismoCliente = msgbox_MantenerClilente Then

                    idCPago = 0
                    ' A null payment condition on the source is written as 0.
                    If pFilaPresupuestoACopiar(7) Is System.DBNull.Value = False Then
                        idCPago = CInt(pFilaPresupuestoACopiar(7))
                    End If

                    negocioFichas.EjecutarSQL("UPDATE Presupuesto SET " & _
                       "  idTipFormaPago = " & CInt(pFilaPresupuestoACopiar(6)) & ", " & _
                       " idCnPago = " & idCPago & ", " & _
                       " idTipIva = " & CInt(pFilaPresupuestoACopiar(13)) & ", " & _
                       " idCliDomicilio = " & pidcliDomicilio & ", " & _
                       " Direccion = '" & ComillasSql(pFilaPresupuestoACopiar(23).ToString) & "', " & _
                       " Poblacion = '" & ComillasSql(pFilaPresupuestoACopiar(24).ToString) & "', " & _
                       " Provincia = '" & ComillasSql(pFilaPresupuestoACopiar(25).ToString) & "', " & _
                       " CP = '" & ComillasSql(pFilaPresupuestoACopiar(26).ToString) & "', " & _
                       " DescProPagoPor =  " & negocioFichas.FormatoSql(pFilaPresupuestoACopiar(27).ToString) & ", " & _
                       " DescProPagoEur =" & negocioFichas.FormatoSql(pFilaPresupuestoACopiar(28).ToString) & ", " & _
                       " Fecha = '" & Now.ToShortDateString & "', " & _
                       " Hora = '" & Now.ToShortTimeString & "' " & _
                       " WHERE (idPresupuesto = " & pidPresupuesto.ToString & ")")

                End If
            End If

            ' The four copy helpers each catch and show their own errors, so a failure inside one
            ' does not reach this method's Catch and the replication carries on with the next
            ' step.
            copiarAnexo(pidPresupuesto, idPresAct)

            copiarLineas(pidPresupuesto, idPresAct)

            copiarTransporte(pidPresupuesto, idPresAct)

            copiarPersonal(pidPresupuesto, idPresAct)

            ' These updates run over the whole Presupuesto table, turning any 01-01-1900 date in
            ' any budget into NULL, not only the new one.
            negocioFichas.EjecutarSQL("UPDATE PRESUPUESTO SET FECHA = NULL WHERE FECHA = '01-01-1900'")
            negocioFichas.EjecutarSQL("UPDATE PRESUPUESTO SET FECHAVALIDEZ = NULL WHERE FECHAVALIDEZ = '01-01-1900'")

            ' Totals are recalculated only for another client, because the IVA type and payment
            ' condition may differ; a same-client copy keeps the copied totals.
            If pEsElMismoCliente = False Then

                Dim dtPrecabezal As New DataTable
                Dim dtpFormaPago As New DataTable
                Dim dtpIva As New DataTable
                Dim dtpCondPago As New DataTable
                Dim pSumaSubtotal As Double

                ' The subtotal is summed from the PreLinea rows already copied, which is why the
                ' recalculation must follow copiarLineas.
                pSumaSubtotal = negFichaFinanciero.CalcularSubTotalFactura("Presupuesto", "PreLinea", pidPresupuesto)

                If idCPago.ToString <> "" Then

                    dtpFormaPago = negFichaFinanciero.DescripcionCondicionPago(idCPago)

                End If

                If idCPago.ToString = "" Then

                    dtpFormaPago = negFichaFinanciero.DescripcionCondicionPago(0)

                End If


                If pidTipoIva.ToString <> "" AndAlso CondExiste Then

                    pidTipoIva = CInt(dtClientePagoApoyo.Rows(0).Item(4))

                End If

                If pidTipoIva.ToString = "" Then

                    pidTipoIva = 0

                End If


                ' Reads the IVA rate and the equivalence surcharge for the chosen IVA type; the
                ' first row is used, so a type with no row throws into the Catch.
                dtpIva = negocioFichas.EjecutarSelect(" SELECT ValorReal,RE " & _
                                                  " FROM TIPIVA " & _
                                                  " WHERE IDTIPIVA = " & pidTipoIva & "")


                ' The source's discount percent, the IVA values and two columns of the payment
                ' description feed CalcularCabeceraFinanciero, which returns one row of derived
                ' amounts.
                dtPrecabezal = negFichaFinanciero.CalcularCabeceraFinanciero(pSumaSubtotal, CDbl(pFilaPresupuestoACopiar(10)), CDbl(dtpIva.Rows(0).Item(0)), CDbl(dtpIva.Rows(0).Item(1)), CDbl(dtpFormaPago.Rows(0).Item(1).ToString), CDbl(dtpFormaPago.Rows(0).Item(2).ToString))


                ' Writes the recalculated amounts by column name, and the surcharge percents
                ' straight from the IVA and payment rows.
                negocioFichas.EjecutarSQL("UPDATE Presupuesto SET " & _
                                      "    SubTotal = " & negocioFichas.FormatoSql(dtPrecabezal.Rows(0)("SUBTOTAL").ToString) & ", " & _
                                      "    DescProPagoEur = " & negocioFichas.FormatoSql(dtPrecabezal.Rows(0)("PROPAGOEUROS").ToString) & ", " & _
                                      "  DescEur = " & negocioFichas.FormatoSql(dtPrecabezal.Rows(0)("DESCEUROS").ToString) & ", " & _
                                      "    BaseImponible = " & negocioFichas.FormatoSql(dtPrecabezal.Rows(0)("BASEIMPONIBLE").ToString) & ", " & _
                                      "    IvaEuros = " & negocioFichas.FormatoSql(dtPrecabezal.Rows(0)("IVAEUROS").ToString) & ", " & _
                                      "    RecargEquivPor = " & negocioFichas.FormatoSql(dtpIva.Rows(0).Item(1).ToString) & ", " & _
                                      "  RecargEquivEur = " & negocioFichas.FormatoSql(dtPrecabezal.Rows(0)("REEUROS").ToString) & ", " & _
                                      "    RecargFinanPor = " & negocioFichas.FormatoSql(dtpFormaPago.Rows(0).Item(1).ToString) & ", " & _
                                      "  RecargFinanEur=" & negocioFichas.FormatoSql(dtPrecabezal.Rows(0)("RFEUROS").ToString) & ", " & _
                                      "    Total= " & negocioFichas.FormatoSql(dtPrecabezal.Rows(0)("TOTALCAB").ToString) & "  WHERE (idPresupuesto = " & pidPresupuesto.ToString & ")")


            End If
            ' From here on the copy is kept: a failure while marking states or refreshing no
            ' longer deletes it.
            idReservado = 0


            ' Only a new version marks the source; its id is read again from the focused row.
            If CopMod = True Then

                Dim dtEstPresupuesto As DataTable
                Dim dtPrelinea_copiPre_TE As DataTable
                Dim idEstPrePre_Nuevo As Integer
                Dim idPresupuestoRechazado As Integer


                idPresupuestoRechazado = CInt(GV.GetRowCellValue(GV.FocusedRowHandle, "idPresupuesto"))

                dtEstPresupuesto = negocioFichas.EjecutarSelect("SELECT idTipEstadoPresupuesto FROM TipEstadoPresupuesto WHERE desTipEstadoPresupuesto='RECHAZADO'")


                ' When no RECHAZADO state exists it is created with the next id, so later versions
                ' find and reuse it.
                If dtEstPresupuesto.Rows.Count < 1 Then

                    idEstPresupuesto_ACrear = negocioFichas.CalcularIdMaximo("TipEstadoPresupuesto")
                    negocioFichas.EjecutarSQL("INSERT INTO TipEstadoPresupuesto VALUES(" & idEstPresupuesto_ACrear & ", 'RECHAZADO', 0, 0, 1)")

                    idEstPrePre_Nuevo = idEstPresupuesto_ACrear

                Else

                    idEstPrePre_Nuevo = CInt(dtEstPresupuesto.Rows(0)("idTipEstadoPresupuesto"))

                End If


                ' Sets the source budget, not the new one, to the rejected state.
                negocioFichas.EjecutarSQL("UPDATE Presupuesto SET idTipEstadoPresupuesto=" & idEstPrePre_Nuevo & "WHERE idPresupuesto=" & idPresupuestoRechazado)


                idEstPresupuesto = idEstPrePre_Nuevo
                idEst_Presupuesto = idPresupuestoRechazado

                dtPrelinea_copiPre_TE = negocioFichas.EjecutarSelect("SELECT * FROM PreLinea WHERE idPresupuesto=" & idPresupuestoRechazado)


                If dtPrelinea_copiPre_TE.Rows.Count > 0 Then

                    ' Lines get their own RECHAZADO state in TipEstadoPrsLinea, created the same
                    ' way when missing.
                    Dim dtblEstPL As DataTable = negocioFichas.EjecutarSelect("SELECT idTipEstadoPrsLinea FROM TipEstadoPrsLinea WHERE desTipEstadoPrsLinea='RECHAZADO'")
                    Dim nuevoEstPL As Integer
                    Dim estadoPL2 As Integer

                    If dtblEstPL.Rows.Count < 1 Then

                        nuevoEstPL = negocioFichas.CalcularIdMaximo("TipEstadoPrsLinea")
                        negocioFichas.EjecutarSQL("INSERT INTO TipEstadoPrsLinea VALUES(" & nuevoEstPL & ", 'RECHAZADO')")

                        estadoPL2 = nuevoEstPL

                    Else

                        estadoPL2 = CInt(dtblEstPL.Rows(0)("idTipEstadoPrsLinea"))

                    End If

                    ' Each line of the source budget is updated one by one to the rejected line
                    ' state.
                    For x As Integer = 0 To dtPrelinea_copiPre_TE.Rows.Count - 1

                        negocioFichas.EjecutarSQL("UPDATE PreLinea SET idTipEstadoPreLinea=" & estadoPL2 & " WHERE idPreLinea=" & CInt(dtPrelinea_copiPre_TE.Rows(x)("idPreLinea")))

                    Next

                End If

            End If

            ' Repeats the state update with the values saved above; when CopMod is False both
            ' variables keep their default of 0.
            negocioFichas.EjecutarSQL("UPDATE Presupuesto SET idTipEstadoPresupuesto=" & idEstPresupuesto & "WHERE idPresupuesto=" & idEst_Presupuesto)

            ' Runs last, after every write for the new budget is done.
            RefrescarGrid()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ReplicarPresupuesto", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' A half-made copy is removed; its annex, lines, transport and staff rows go with it.
            If idReservado <> 0 Then
                ' The delete uses its own connection and an @id parameter instead of
                ' negocioFichas.
                Dim con As New DATConSQLServer.ConexionSQLSERVER
                con.AgregarParametro("id", idReservado)
                con.EjecutarSQL("DELETE FROM Presupuesto WHERE idPresupuesto = @id")
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Copies the first preAnexo row of the source budget to the new one under a new id; with no
    ''' row nothing is inserted. The observation becomes - when empty and the staff field is set to
    ''' the current user's staff, not copied.
    ''' </summary>
    Private Sub copiarAnexo(ByVal pidPresupuestoNuevo As Integer, ByVal pidPresupuestoActual As Integer)

#Region "Declaracinoes"

        Dim pFilaAnexo As DataTable = New DataTable()
        Dim pidAnexo As Integer
        Dim pFechPrevPresup As Date
        Dim pFechRealPresup As Date
        Dim pFechEntregCli As Date
        Dim pFechIniVal As Date
        Dim pFechFinVal As Date
        Dim pObservaciones As String
        Dim pidPersonal As Integer


#End Region

        Try

            pidAnexo = negocioFichas.CalcularIdMaximo("PREANEXO")
            pFilaAnexo = negocioFichas.EjecutarSelect(" SELECT * FROM preAnexo " & _
                                                  " WHERE idPresupuesto=" & pidPresupuestoActual)

            If pFilaAnexo.Rows.Count > 0 Then

                ' Null dates leave the Date variables at their default value, which is then
                ' written as text in the INSERT.
                If pFilaAnexo.Rows(0)(2) Is System.DBNull.Value = False Then pFechPrevPresup = CDate(pFilaAnexo.Rows(0)(2))
                If pFilaAnexo.Rows(0)(3) Is System.DBNull.Value = False Then pFechRealPresup = CDate(pFilaAnexo.Rows(0)(3))
                If pFilaAnexo.Rows(0)(4) Is System.DBNull.Value = False Then pFechEntregCli = CDate(pFilaAnexo.Rows(0)(4))
                If pFilaAnexo.Rows(0)(5) Is System.DBNull.Value = False Then pFechIniVal = CDate(pFilaAnexo.Rows(0)(5))
                If pFilaAnexo.Rows(0)(6) Is System.DBNull.Value = False Then pFechFinVal = CDate(pFilaAnexo.Rows(0)(6))
                If pFilaAnexo.Rows(0)(10).ToString <> "" Then pObservaciones = pFilaAnexo.Rows(0)(10).ToString Else pObservaciones = "-"
                pidPersonal = PersonalActivo()
                If pidPersonal.ToString = "" Then pidPersonal = -1


                ' VALUES has no column list, so the order of the values must match the column
                ' order of PreAnexo.
                negocioFichas.EjecutarSQL("INSERT INTO PreAnexo VALUES(  " & pidAnexo & ",  " & pidPresupuestoNuevo & ", '" & pFechPrevPresup & "', '" & pFechRealPresup & "', '" & pFechEntregCli & "', '" & pFechIniVal & "', '" & pFechFinVal & "',  " & CInt(pFilaAnexo.Rows(0).Item(7)) & ",  " & CInt(pFilaAnexo.Rows(0).Item(8)) & ",  " & CInt(pFilaAnexo.Rows(0).Item(9)) & ", '" & ComillasSql(pObservaciones) & "', '" & ComillasSql(pFilaAnexo.Rows(0).Item(11).ToString) & "',  " & pidPersonal & ") ")

                ' These five updates run over all PreAnexo rows, turning any 01-01-1900 date into
                ' NULL.
                negocioFichas.EjecutarSQL("UPDATE PREANEXO SET FechPrevEntrega = NULL WHERE FechPrevEntrega = '01-01-1900'")

                negocioFichas.EjecutarSQL("UPDATE PREANEXO SET FechRealPres = NULL WHERE FechRealPres = '01-01-1900'")

                negocioFichas.EjecutarSQL("UPDATE PREANEXO SET FechEntregCli = NULL WHERE FechEntregCli = '01-01-1900'")

                negocioFichas.EjecutarSQL("UPDATE PREANEXO SET FechIniVal = NULL WHERE FechIniVal = '01-01-1900'")

                negocioFichas.EjecutarSQL("UPDATE PREANEXO SET FechFinVal = NULL WHERE FechFinVal = '01-01-1900'")

            End If

        Catch ex As Exception

            MessageBox.Show(ex.Message, "copiarAnexo", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub

    ''' <summary>
    ''' Copies every PreLinea row of the source budget to the new one; each row gets its own new id
    ''' and keeps all other columns in the same order.
    ''' </summary>
    Private Sub copiarLineas(ByVal pidPresuspuestoNuevo As Integer, ByVal pidPresupuestoActual As Integer)

#Region "Declaraciones"

        Dim pFilaLinea As DataTable = New DataTable
        Dim pidLInea As Integer

#End Region

        Try
            pFilaLinea = negocioFichas.EjecutarSelect("SELECT * FROM preLinea WHERE (idPresupuesto=" & pidPresupuestoActual & ")")


            If pFilaLinea.Rows.Count > 0 Then

                For contador As Integer = 0 To pFilaLinea.Rows.Count - 1

                    ' The id is taken again on every pass, after the previous row is already
                    ' inserted.
                    pidLInea = negocioFichas.CalcularIdMaximo("PreLinea")

                    ' Decimal columns have commas replaced by dots, so a value shown as 12,5 is
                    ' written as 12.5 in the SQL; integer columns go through CInt and text through
                    ' ComillasSql.
                    negocioFichas.EjecutarSQL("INSERT INTO PreLinea VALUES(  " & pidLInea & ",  " & pidPresuspuestoNuevo & ",  " & CInt(pFilaLinea.Rows(contador).Item(2)) & ",  " & CInt(pFilaLinea.Rows(contador).Item(3)) & ",  " & CInt(pFilaLinea.Rows(contador).Item(4)) & ", '" & ComillasSql(pFilaLinea.Rows(contador).Item(5).ToString) & "',  " & Replace(pFilaLinea.Rows(contador).Item(6).ToString, ",", ".") & ",  " & Replace(pFilaLinea.Rows(contador).Item(7).ToString, ",", ".") & ",  " & Replace(pFilaLinea.Rows(contador).Item(8).ToString, ",", ".") & ",  " & Replace(pFilaLinea.Rows(contador).Item(9).ToString, ",", ".") & ",  " & Replace(pFilaLinea.Rows(contador).Item(10).ToString, ",", ".") & ",  " & CInt(pFilaLinea.Rows(contador).Item(11)) & ",  " & Replace(pFilaLinea.Rows(contador).Item(12).ToString, ",", ".") & ",  " & Replace(pFilaLinea.Rows(contador).Item(13).ToString, ",", ".") & ", '" & ComillasSql(pFilaLinea.Rows(contador).Item(14).ToString) & "',  " & CInt(pFilaLinea.Rows(contador).Item(15)) & ", '" & ComillasSql(pFilaLinea.Rows(contador).Item(16).ToString) & "', " & _
                                          "'" & ComillasSql(pFilaLinea.Rows(contador).Item(17).ToString) & "',  " & Replace(pFilaLinea.Rows(contador).Item(18).ToString, ",", ".") & ",  " & Replace(pFilaLinea.Rows(contador).Item(19).ToString, ",", ".") & ",  " & Replace(pFilaLinea.Rows(contador).Item(20).ToString, ",", ".") & ") ")

                Next

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "copiarLineas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Copies every PreTransporte row of the source budget to the new one under new ids, keeping
    ''' column order.
    ''' </summary>
    Private Sub copiarTransporte(ByVal pidPresuspuestoNuevo As Integer, ByVal pidPresupuestoActual As Integer)

#Region "Declaraciones"

        Dim FilaTransp As DataTable
        Dim pidTransp As Integer
        Dim pFechaTransporte As Date
        Dim estadoTransporte As Integer

#End Region

        Try

            FilaTransp = negocioFichas.EjecutarSelect(" SELECT * FROM PreTransporte " & _
                                                  " WHERE idPresupuesto=" & pidPresupuestoActual)

            If FilaTransp.Rows.Count > 0 Then

                For contador As Integer = 0 To FilaTransp.Rows.Count - 1

                    pidTransp = negocioFichas.CalcularIdMaximo("PreTransporte")

                    ' pFechaTransporte keeps its value from earlier rows, but the INSERT checks
                    ' column 12 again and writes NULL for a null date, so an older date is never
                    ' reused.
                    If FilaTransp.Rows(contador)(12) Is System.DBNull.Value = False Then pFechaTransporte = CDate(FilaTransp.Rows(contador)(12).ToString)

                    ' A null state is copied as 0.
                    If FilaTransp.Rows(contador).Item(11) Is System.DBNull.Value Then
                        estadoTransporte = 0
                    Else
                        estadoTransporte = CInt(FilaTransp.Rows(contador).Item(11))
                    End If


                    ' Empty or null columns 2 to 5, and a null date, are written as NULL.
                    negocioFichas.EjecutarSQL("INSERT INTO PreTransporte VALUES(  " & pidTransp & ",  " & pidPresuspuestoNuevo & ", " & TextoSQL(FilaTransp.Rows(contador).Item(2)) & ", " & TextoSQL(FilaTransp.Rows(contador).Item(3)) & ", " & TextoSQL(FilaTransp.Rows(contador).Item(4)) & ", " & TextoSQL(FilaTransp.Rows(contador).Item(5)) & ",  " & CInt(FilaTransp.Rows(contador).Item(6)) & ",  " & CInt(FilaTransp.Rows(contador).Item(7)) & ",  " & CInt(FilaTransp.Rows(contador).Item(8)) & ",  " & CInt(FilaTransp.Rows(contador).Item(9)) & ",  " & Replace(FilaTransp.Rows(contador).Item(10).ToString, ",", ".") & ", " & estadoTransporte & "," & IIf(FilaTransp.Rows(contador)(12) Is System.DBNull.Value, "NULL", "'" & pFechaTransporte & "'") & ") ")

                Next

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "copiarTransporte", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Copies every PrePersonal row to the new budget, turning the visibility flag in column 3 into
    ''' 1 or 0.
    ''' </summary>
    Private Sub copiarPersonal(ByVal pidPresuspuestoNuevo As Integer, ByVal pidPresupuestoActual As Integer)

#Region "Declaraciones"

        Dim FilaPersonal As DataTable
        Dim pidPersonal As Integer
        Dim esVisible As Integer

#End Region

        Try

            FilaPersonal = negocioFichas.EjecutarSelect("SELECT * FROM prepersonal WHERE idPresupuesto=" & pidPresupuestoActual)


            If FilaPersonal.Rows.Count > 0 Then

                For contador As Integer = 0 To FilaPersonal.Rows.Count - 1

                    pidPersonal = negocioFichas.CalcularIdMaximo("PrePersonal")

                    ' A null in column 3 makes CBool throw, and the Catch then ends the copy of
                    ' the rows still left.
                    If CBool(FilaPersonal.Rows(contador).Item(3)) Then
                        esVisible = 1
                    End If

                    If CBool(FilaPersonal.Rows(contador).Item(3)) = False Then
                        esVisible = 0
                    End If

                    negocioFichas.EjecutarSQL("INSERT INTO prepersonal VALUES(  " & pidPersonal & ",  " & pidPresuspuestoNuevo & ",  " & CInt(FilaPersonal.Rows(contador).Item(2)) & ",  " & esVisible & ") ")


                Next

            End If

        Catch ex As Exception

            MessageBox.Show(ex.Message, "copiarPersonal", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub

#End Region

#Region "Funciones"

    ''' <summary>
    ''' Returns one column, named by Campo, of the budget's row as text; a missing row gives an
    ''' empty string, and any error, such as an unknown column name, shows a message and also gives
    ''' an empty string.
    ''' </summary>
    Private Function DatosPresupuesto(ByVal idPresupuesto As Integer, ByVal Campo As String) As String
#Region "Declaraciones"

        Dim FilaPresupuesto As New DataTable
        Dim pDatoDevolver As String

#End Region

        Try
            FilaPresupuesto = negocioFichas.EjecutarSelect("SELECT * FROM Presupuesto WHERE idPresupuesto=" & idPresupuesto)

            If FilaPresupuesto.Rows.Count > 0 Then pDatoDevolver = FilaPresupuesto.Rows(0)(Campo).ToString Else pDatoDevolver = ""

            Return pDatoDevolver

        Catch ex As Exception
            MessageBox.Show(ex.Message, "DatosPresupuesto", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Staff linked to the logged-in user, read through the Garronex connection. Returns -1 on a
    ''' null idPersonal or an error, and 0 when the user row is missing.
    ''' </summary>
    Private Function PersonalActivo() As Integer
        Dim dtPersonal As New DataTable

        Try

            ' Reads the user row with a different access type from the other queries in this
            ' class.
            dtPersonal = negocioFichas.EjecutarSelect("SELECT * FROM cfgUsuario WHERE idcfgUsuario=" & idUsuario, tipoAcceso.Garronex)

            If dtPersonal.Rows.Count > 0 Then

                If IsDBNull(dtPersonal.Rows(0)("idPersonal")) = False Then
                    Return CInt(dtPersonal.Rows(0)("idPersonal"))
                Else
                    Return -1
                End If

            End If

        Catch ex As Exception

            MessageBox.Show(ex.Message, "PersonalActivo", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return -1
        End Try


    End Function

    ''' <summary>
    ''' Doubles every single quote so a value can sit inside a SQL string literal: D'Or becomes
    ''' D''Or.
    ''' </summary>
    Private Function ComillasSql(ByVal valor As String) As String
        Return Replace(valor, "'", "''")
    End Function

    ''' <summary>
    ''' DBNull and the empty string both become the bare word NULL; any other value is quoted, so
    ''' abc becomes 'abc'.
    ''' </summary>
    Private Function TextoSQL(ByVal valor As Object) As String
        If valor Is DBNull.Value OrElse valor.ToString = "" Then Return "NULL"
        Return "'" & ComillasSql(valor.ToString) & "'"
    End Function

    ''' <summary>
    ''' Finds the client's first contact with idTipContacto 3 and queues its Opcion value through
    ''' guardarEmail; without such a contact it opens frmEmail modally for the client.
    ''' </summary>
    Private Sub comprobarEmail(ByVal idCliente As Integer)

        Dim dtEmailCliente As New DataTable

        Try

            dtEmailCliente = negocioFichas.EjecutarSelect("SELECT * FROM CliContacto WHERE idCliente=" & idCliente & " AND idTipContacto=3 ")

            If dtEmailCliente.Rows.Count > 0 Then
                Dim Email As String = dtEmailCliente.Rows(0)("Opcion").ToString
                guardarEmail(Email)

            Else
                Dim pEmail As New frmEmail(idCliente)
                pEmail.ShowDialog()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarEmailCliente", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub

    Private Sub guardarEmail(ByVal Email As String)
        Dim dtEmailPre As New DataTable
        Dim idMaxTMP As Integer
        Try
            ' The table is looked up by name in sysobjects and created only when missing, so
            ' repeated calls add rows to the same table.
            dtEmailPre = negocioFichas.EjecutarSelect("SELECT * FROM dbo.sysobjects where name = 'TMPEmailPre' ")

            If dtEmailPre.Rows.Count < 1 Then

                ' The CREATE TABLE is sent through EjecutarSelect; the table has only an id and
                ' one address column.
                negocioFichas.EjecutarSelect("CREATE TABLE [dbo].[TMPEmailPre] ([idTMPEmailPre] [int] NOT NULL , [Email] [nvarchar] (350) NULL ) ON [PRIMARY]")

            End If

            ' Each queued address gets the next id of the table.
            idMaxTMP = negocioFichas.CalcularIdMaximo("TMPEmailPre")

            negocioFichas.EjecutarSQL("INSERT INTO TMPEmailPre VALUES(" & idMaxTMP & ", '" & ComillasSql(Email) & "')")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "guardarEmail", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

    ''' <summary>
    ''' Builds the subject from the budget's number and company name and sends to every address
    ''' queued in TMPEmailPre. Nothing is sent when the table does not exist or is empty.
    ''' </summary>
    Private Sub EnviarEmail(ByVal idCliente As Integer, ByVal idPresupuesto As Integer)

        Dim dtDatosPresu As New DataTable
        Dim dtEmailClientes As New DataTable
        Dim emails As String
        Dim Asunto As String
        Dim Cuerpo As String
        Dim NumOficial As String
        Dim RazonSocial As String
        Dim UbicacionPedido As String


        Try
            ' The left join keeps the budget row even without an annex; the first row is read, so
            ' an unknown id throws into the Catch.
            dtDatosPresu = negocioFichas.EjecutarSelect("SELECT * FROM Presupuesto LEFT OUTER JOIN PreAnexo ON Presupuesto.idPresupuesto=PreAnexo.idPresupuesto WHERE Presupuesto.idPresupuesto=" & idPresupuesto)


            ' An empty number or company name is shown as NO DEFINIDO in the subject.
            If dtDatosPresu.Rows(0)("NumOficial").ToString = "" Then
                NumOficial = "NO DEFINIDO"
            Else
                NumOficial = dtDatosPresu.Rows(0)("NumOficial").ToString
            End If

            If dtDatosPresu.Rows(0)("RazonSocial").ToString = "" Then
                RazonSocial = "NO DEFINIDO"
            Else
                RazonSocial = dtDatosPresu.Rows(0)("RazonSocial").ToString
            End If
            Asunto = "PRESUPUESTO " & NumOficial & " - SUMINISTROS EJEMPLO"
            Cuerpo = "A continuación le adjuntamos el presupuesto que nos solicitó. " & NumOficial & " - " & RazonSocial

            Dim dtTMPPre As New DataTable
            dtTMPPre = negocioFichas.EjecutarSelect("SELECT * FROM SysObjects WHERE Name='TMPEmailPre' ")

            If dtTMPPre.Rows.Count > 0 Then
                dtEmailClientes = negocioFichas.EjecutarSelect("SELECT * FROM TMPEmailPre ")

                If dtEmailClientes.Rows.Count > 0 Then
                    ' Addresses are joined with a semicolon and space, so rows a and b give a; b.
                    For I As Integer = 0 To dtEmailClientes.Rows.Count - 1
                        If I = 0 Then
                            emails = dtEmailClientes.Rows(I)("Email").ToString

                        Else
                            emails = emails & "; " & dtEmailClientes.Rows(I)("Email").ToString

                        End If

                    Next
                    ' The subject goes to InformeEmail; that method writes its own HTML body, so
                    ' Cuerpo is not passed on.
                    InformeEmail(emails, Asunto, NumOficial, RazonSocial, UbicacionPedido, idPresupuesto)
                    ' Dropping the table empties the queue, so the next email starts from a fresh
                    ' list created by guardarEmail.
                    negocioFichas.EjecutarSQL("DROP TABLE TMPEmailPre")
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "enviarEmail", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub

#Region "INFORME EMAIL"
    ''' <summary>
    ''' Exports the budget report to a PDF and opens an Outlook mail with the PDF and the logo
    ''' attached. The report form is never shown; it only hosts the document and is disposed in
    ''' Finally on every path.
    ''' </summary>
    Private Sub InformeEmail(ByVal Destinatario As String, ByVal Asunto As String, ByVal NumOficial As String, ByVal RazonSocial As String, ByVal UbicacionPedido As String, ByVal idPresupuesto As Integer)
        Dim Report As New PREFormTablaAdvGrid.frmReport("cob")
        Dim dtReport As New DataTable
        Dim dtConsultaReport As New DataTable
        Dim InformeInterno As String
        Dim informe As String
        Dim RutaInforme As String
        Dim AppOutlook As Outlook.Application
        Dim Correo As Outlook.MailItem

        Try
            InformeInterno = "PresupuestoEmail.rpt"
            Report.CrystalReportViewer1.Dock = DockStyle.Fill

            ' The settings row is matched only on the fixed name, without idCfgCampo; with no row,
            ' nothing is exported or mailed.
            dtConsultaReport = negocioFichas.EjecutarSelect("SELECT * FROM CFGINFORME WHERE NombreInterno='" & InformeInterno & "' ")

            If dtConsultaReport.Rows.Count > 0 Then

                ' The folder comes from the RutaInforme column instead of a menu Tag, with the
                ' same rule for paths starting with \\.
                RutaInforme = dtConsultaReport.Rows(0)("RutaInforme").ToString

                informe = "Exec Presupuesto_RPT '" & idPresupuesto & "'"
                dtReport = negocioFichas.EjecutarSelect(informe)
                If Microsoft.VisualBasic.Left(RutaInforme, 2) = "\\" Then
                    Report.reportDocument1.FileName = RutaInforme & InformeInterno
                Else
                    Report.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString & RutaInforme & InformeInterno
                End If
                Report.reportDocument1.SetDataSource(dtReport)
                Report.CrystalReportViewer1.ReportSource = Report.reportDocument1
                Report.CrystalReportViewer1.Visible = True
                Report.MdiParent = Me.MdiParent
                Report.Dock = DockStyle.Fill

                '*******************************************************************
                'Exportamos a PDF
                Dim result As String

                Dim NumOficialSinCaracteresProhibidos As String

                ' Characters that cannot appear in a file name are replaced by underscores: P/07|3
                ' becomes P_07_3.
                NumOficialSinCaracteresProhibidos = NumOficial.Replace("|", "_")
                NumOficialSinCaracteresProhibidos = NumOficialSinCaracteresProhibidos.Replace("/", "_")
                NumOficialSinCaracteresProhibidos = NumOficialSinCaracteresProhibidos.Replace("\", "_")
                NumOficialSinCaracteresProhibidos = NumOficialSinCaracteresProhibidos.Replace("*", "_")
                ' The company name is split on every forbidden file-name character and joined with
                ' underscores, so A/B gives A_B; the file goes to RECURSOS\PDF under the
                ' application folder as number-name.pdf.
                result = My.Application.Info.DirectoryPath.ToString & "\RECURSOS\PDF\" & NumOficialSinCaracteresProhibidos & "-" & String.Join("_", RazonSocial.Split("\/:*?""<>|".ToCharArray())) & ".pdf"
                Report.reportDocument1.ExportToDisk(CrystalDecisions.Shared.ExportFormatType.PortableDocFormat, result)

                '*******************************************************************

                '*******************************************************************
                'Creamos correo con Outlook y adjuntamos el informe creado
                AppOutlook = New Microsoft.Office.Interop.Outlook.Application
                ' Starts or connects to Outlook through COM interop and creates a new mail item.
                Correo = AppOutlook.CreateItem(Outlook.OlItemType.olMailItem)
                Correo.To = Destinatario
                Correo.Subject = Asunto
                Correo.BodyFormat = Outlook.OlBodyFormat.olFormatHTML
                ' The body refers to the image as Logo.png, the same file name as the logo
                ' attached two lines below.
                Correo.HTMLBody = "<HTML> <style type='text/css'> <!--.Estilo1 {" & vbTab _
                                 & "font-family: Verdana, Arial, Helvetica, sans-serif;" & vbTab _
                                 & "font-size: 10pt;}--></style><BODY>" & _
                                 "<table border='0' cellspacing='0' cellpadding='0' align='left'>  <tr bordercolor='#FFFFFF'>    <td width='303' valign='top' style='border-bottom-color:#FF0000; border-top-color:#FF0000; border-left-color:#FF0000' class='Estilo1'><p><img src='Logo.png' alt='' width='294' height='345' /></p></td>    <td width='295' valign='top' style='border-bottom-color:#FF0000; border-top-color:#FF0000; border-right-color:#FF0000' class='Estilo1'><p>&nbsp;</p>        <p>&nbsp;</p>        <p><br />          Buenos días,<br />        Le adjuntamos el presupuesto que nos solicitó.<br />        </p>      <table border='0' cellspacing='0' cellpadding='0' width='395'>          <tr>            <td width='131' valign='top' class='Estilo1'>              Cliente: </td>            <td width='264' valign='top' class='Estilo1'><p>" & RazonSocial & "</p></td>          </tr>          <tr>            <td width='131' valign='top' class='Estilo1'><p>Presupuesto:" & ChrW(160) & " </p></td>            <td width='264' valign='top' class='Estilo1'><p>" & NumOficial & "</p></td>          </tr>        </table>      <p>Más información en el documento adjunto. <br />        Un saludo.</p></td>  </tr></table></BODY></HTML>"
                Correo.Attachments.Add(My.Application.Info.DirectoryPath.ToString & "\RECURSOS\IMG\MenuMDI\Logo.png")
                Correo.Attachments.Add(result)
                ' Display opens the mail for the user to review and send; nothing is sent from
                ' here.
                Correo.Display()

                '*******************************************************************

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "InformeEmail", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            ' Runs whether the export and mail succeeded or not, releasing the report document and
            ' its form.
            Report.reportDocument1.Dispose()
            Report.Dispose()
        End Try
    End Sub
#End Region

#End Region

#End Region

End Class

End Namespace
