' Lists sales orders in a generic table form and adds two menus: one prints Crystal Reports set up
' in CFGINFORME, and one sends an order by email or duplicates it. For printing, the clicked menu
' item's Name selects the configuration row and the report file, and its Tag gives the folder.
' comprobarIdiomaDoc may swap in a language-specific file, and the report then opens in a viewer
' or goes straight to the printer. Duplication runs duplicarCabecera, duplicarLineas and
' duplicarAnexo in that order. They share the new header id in idPVNuevo and collect warnings in
' StrErrDup, which duplicarPedido shows at the end. Null source columns are replaced by defaults,
' and most of them also add a warning line.
Imports PREFormTablaAdvGrid.frmTabla
Imports DevExpress.XtraGrid.Views.Base
Imports Janus.Windows.GridEX
Imports PREAsignacionProyectos.PREAsignacionProyectos
Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Windows.Forms
Imports System.Data
Imports PREEnviarEmail.PREEnviarEmail
Imports Microsoft.Office.Interop
Imports NEGFichas
Imports System.Data.SqlClient


Public Class PedVenta_T_General
    Inherits PREFormTablaAdvGrid.frmTabla
    ''' <summary>
    ''' Collects one text line, ending in vbCrLf, for each source column that was null and got a
    ''' default during a duplication. duplicarPedido clears it before the copy and shows it
    ''' afterwards; an empty value means the copy had no incidents.
    ''' </summary>
    Dim StrErrDup As String
    Dim NEGGeneral As New NEGGeneral.General
    ''' <summary>
    ''' All data access in this form goes through this object. EjecutarSelect reads DataTables,
    ''' EjecutarSQL runs inserts, CalcularIdMaximo supplies new keys, Contador supplies the next
    ''' official number, and FormatoSql renders doubles for the SQL text.
    ''' </summary>
    Dim fichasGeneral As New NEGFichas.General()
    ''' <summary>
    ''' idPVNuevo carries the new order id from duplicarCabecera to duplicarLineas and
    ''' duplicarAnexo. It is set to -1 before each copy and stays -1 when no header is written.
    ''' </summary>
    Dim idPVNuevo, i As Integer

    ''' <summary>
    ''' Any exception from designer setup or from assigning tipoFormulario is shown in a message box
    ''' instead of being thrown, so the form object is still created.
    ''' </summary>
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        Try
            InitializeComponent()
            ' Set after InitializeComponent so the value is in place before the inherited form
            ' uses it; "financiero" is kept exactly as written.
            tipoFormulario = "financiero"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CONSTRUCTOR", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub
    ''' <summary>
    ''' Handles the print menu. The clicked item's Name is both the configuration key and the report
    ''' file name, and its Tag is the report folder. Output is produced only when the configuration
    ''' row has idCfgTipInforme "2" and the name is one of the listed reports. Every other case does
    ''' nothing, and the unused report form is disposed at the end.
    ''' </summary>
    Public Sub CmBtnImprimir_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CmBtnImprimir.ItemClicked
        Dim visualizar As Boolean
        Dim dtDatosRpt As New DataTable
        Dim dtInfo As New DataTable
        ' Starts as the clicked item's name. It is later replaced by the result of
        ' comprobarIdiomaDoc and finally appended to the folder as the report file name.
        Dim inombreInforme As String = e.ClickedItem.Name
        Dim dtDatosRptPdf As New DataTable
        Dim ncopias As Integer
        ' Created before any check so that the cleanup at the end of the method can always dispose
        ' it, whether or not anything was printed.
        Dim rpt As New PREFormTablaAdvGrid.frmReport("cob")
        ' The Tag is read before any Try block, so each item in this menu must carry a Tag with
        ' its report folder.
        Dim rutaRpt As String = e.ClickedItem.Tag.ToString


        rpt.CrystalReportViewer1.Dock = DockStyle.Fill

        ' The lookup needs an exact NombreInterno match with single quotes doubled, plus the
        ' form's idCfgCampo. Only the first matching row is used below.
        Dim sql As String = "SELECT * FROM CFGINFORME " & _
           "WHERE NombreInterno='" & Replace(inombreInforme, "'", "''") & "' AND idCfgcampo=" & idCfgCampo & ""

        dtInfo = fichasGeneral.EjecutarSelect(sql)

        ' When no configuration row matches, no report is loaded and the form is disposed by the
        ' final cleanup.
        If dtInfo.Rows.Count > 0 Then

            ' The type is compared as text. Type "1" has an empty branch, so those reports print
            ' nothing from this handler.
            Select Case dtInfo.Rows(0).Item("idCfgTipInforme").ToString

                Case "1"

                Case "2"
                    ' The name is upper-cased before matching, so the menu item names may use any
                    ' letter case.
                    Select Case e.ClickedItem.Name.ToUpper

                        'Factura con totales
                        Case "PEDIDOVENTA.RPT", "PEDIDOVENTASINOBSERVACIONES", "PEDIDOVENTAPDF.RPT", "PEDIDOVENTANOVALORADO.RPT", "PEDIDOVENTANOVALORADOPDF.RPT"

                            ' A VistaPrevia of 0 sends the report straight to the printer; any
                            ' other value opens a preview.
                            If CInt(dtInfo.Rows(0).Item("VistaPrevia")) = 0 Then
                                visualizar = False
                            Else
                                visualizar = True
                            End If

                            ' comprobarIdiomaDoc can replace the clicked file name. For a customer
                            ' whose language is not Spanish it returns PedidoVenta<suffix>.rpt
                            ' for the valued order reports only.
                            inombreInforme = comprobarIdiomaDoc(e.ClickedItem.Name).ToString
                            ' The id returned by DevolveridTablaSeleccionada is passed to
                            ' PedidoVenta_RPT as a quoted string, and the procedure's rows become
                            ' the report's data.
                            sql = "Exec PedidoVenta_RPT " & "'" & DevolveridTablaSeleccionada() & "'"

                            ' This Try covers loading the data, the file and the output. A failure
                            ' shows a message, and the hidden report form is then disposed by the
                            ' cleanup below.
                            Try
                                dtDatosRpt = fichasGeneral.EjecutarSelect(sql)

                                ' A Tag starting with "\\" is treated as a network path and used
                                ' as is. Any other Tag is appended to the application folder,
                                ' which has no trailing separator, so such a Tag must start with
                                ' one. For example, a Tag of "\Informes\" with PedidoVenta.rpt
                                ' gives <appdir>\Informes\PedidoVenta.rpt.
                                If Microsoft.VisualBasic.Left(rutaRpt, 2) = "\\" Then
                                    rpt.reportDocument1.FileName = rutaRpt & inombreInforme
                                Else
                                    rpt.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString & rutaRpt & inombreInforme
                                End If

                                ' FileName is set first because it loads the report definition;
                                ' the data source is then bound to that loaded report.
                                rpt.reportDocument1.SetDataSource(dtDatosRpt)
                                rpt.CrystalReportViewer1.ReportSource = rpt.reportDocument1

                                If visualizar = True Then
                                    rpt.CrystalReportViewer1.Visible = True
                                    ' The preview opens as a child window of the same MDI parent.
                                    ' Because rpt becomes visible, the final cleanup leaves it
                                    ' alone, and the report stays open while the user views it.
                                    rpt.MdiParent = Me.MdiParent
                                    rpt.Dock = DockStyle.Fill
                                    rpt.Show()

                                Else
                                    rpt.CrystalReportViewer1.Visible = False
                                    ' A null ncopias in the configuration means a single copy.
                                    If IsDBNull(dtInfo.Rows(0).Item("ncopias")) = True Then
                                        ncopias = 1
                                    Else : ncopias = dtInfo.Rows(0).Item("ncopias")
                                    End If
                                    ' Prints without collation. A start and end page of 0 print
                                    ' every page.
                                    rpt.reportDocument1.PrintToPrinter(ncopias, False, 0, 0)
                                End If


                            Catch ex As Exception
                                MessageBox.Show(ex.Message, "Imprimir informe", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            End Try

                        ' Prints every pending order of the focused order's customer, so the
                        ' focused row must have an idCliente.
                        Case "PEDIDOSPTESPORCLIENTES.RPT"

                            Try
                                Dim idCliente As Integer
                                Dim strQuery As String

                                'Informe de todos los pedidos pteS de un cliente determinado
                                If GV.GetRowCellValue(GV.FocusedRowHandle, "idCliente") Is Nothing OrElse IsDBNull(GV.GetRowCellValue(GV.FocusedRowHandle, "idCliente")) Then

                                    ' Nothing is printed in this case; the hidden report form is
                                    ' disposed by the final cleanup.
                                    MessageBox.Show("Seleccione un pedido que tenga asociado un cliente.", "Pedidos Ptes.", MessageBoxButtons.OK, MessageBoxIcon.Information)

                                Else

                                    ' Same preview-or-print choice as the order report, taken from
                                    ' the same configuration row.
                                    If CInt(dtInfo.Rows(0).Item("VistaPrevia")) = 0 Then
                                        visualizar = False
                                    Else
                                        visualizar = True
                                    End If

                                    ' This name does not start with PEDIDOVENTA, so
                                    ' comprobarIdiomaDoc returns it unchanged once it finds the
                                    ' customer's language row.
                                    inombreInforme = comprobarIdiomaDoc(e.ClickedItem.Name).ToString

                                    ' The cell value is converted to an Integer and then placed
                                    ' unquoted in the EXEC text for PedidosPtesPorCliente_RPT.
                                    idCliente = GV.GetRowCellValue(GV.FocusedRowHandle, "idCliente")
                                    strQuery = "Exec PedidosPtesPorCliente_RPT " & idCliente

                                    ' The procedure's result rows feed the report. The path, data
                                    ' binding and output steps that follow are the same as for the
                                    ' order report.
                                    dtDatosRpt = fichasGeneral.EjecutarSelect(strQuery)


                                    If Microsoft.VisualBasic.Left(rutaRpt, 2) = "\\" Then
                                        rpt.reportDocument1.FileName = rutaRpt & inombreInforme
                                    Else
                                        rpt.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString & rutaRpt & inombreInforme
                                    End If
                                    rpt.reportDocument1.SetDataSource(dtDatosRpt)
                                    rpt.CrystalReportViewer1.ReportSource = rpt.reportDocument1

                                    If visualizar = True Then

                                        rpt.CrystalReportViewer1.Visible = True
                                        rpt.MdiParent = Me.MdiParent
                                        rpt.Dock = DockStyle.Fill
                                        rpt.Show()

                                    Else
                                        rpt.CrystalReportViewer1.Visible = False
                                        If IsDBNull(dtInfo.Rows(0).Item("ncopias")) = True Then
                                            ncopias = 1
                                        Else : ncopias = dtInfo.Rows(0).Item("ncopias")
                                        End If
                                        rpt.reportDocument1.PrintToPrinter(ncopias, False, 0, 0)
                                    End If

                                End If

                            Catch ex As Exception
                                MessageBox.Show(ex.Message, "Imprimir Pedidos Ptes.", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            End Try

                    End Select

            End Select

        End If

        ' Runs on every path that did not open a preview: direct printing, no configuration row,
        ' an unlisted report, or a caught error. The report document is closed before it is
        ' disposed, and the form holding it is disposed last.
        If Not rpt.Visible Then
            rpt.reportDocument1.Close()
            rpt.reportDocument1.Dispose()
            rpt.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Returns generico unless generico is a valued PedidoVenta report and the focused order's
    ''' customer has a cliIdioma row whose tipIdioma
    ''' description is not exactly "ESPAÑOL". In that case it returns "PedidoVenta" &amp;
    ''' SufInformes &amp; ".rpt"; for example, suffix EN gives PedidoVentaEN.rpt. Only the first row
    ''' of each lookup is used.
    ''' </summary>
    Private Function comprobarIdiomaDoc(ByVal generico As String) As String
        Dim idCliente As String
        Dim dtInformes As New DataTable
        Dim idiomaInf As Integer
        Dim sufNombreInf As String
        Dim dtTipos As New DataTable
        ' Convert.ToString turns both Nothing and DBNull into an empty string, so an order without
        ' a customer keeps the generic report name without any database lookup.
        idCliente = Convert.ToString(GV.GetRowCellValue(GV.FocusedRowHandle, "idCliente"))
        If idCliente = "" Then Return generico
        ' The customer id goes into the query unquoted. Only the first column of the first row,
        ' idIdiomaPed, is read.
        dtInformes = fichasGeneral.EjecutarSelect("SELECT idIdiomaPed FROM cliIdioma WHERE idCliente =" & idCliente)

        ' A customer with no cliIdioma row keeps the generic report.
        If dtInformes.Rows.Count < 1 Then
            Return generico
        Else
            idiomaInf = dtInformes.Rows(0).Item(0)
            ' Both columns are read later by position: Item(0) is desTipIdioma and Item(1) is
            ' SufInformes. Changing the order of the SELECT list would swap them.
            dtTipos = fichasGeneral.EjecutarSelect("SELECT desTipIdioma, SufInformes FROM tipIdioma WHERE idTipIdioma=" & idiomaInf)
            ' The comparison is exact and case-sensitive. The description spelled ESPAÑOL in
            ' this form, and any report that is not a valued PedidoVenta, keep the generic report.
            If dtTipos.Rows(0).Item(0).ToString = "ESPAÑOL" OrElse Not generico.ToUpper.StartsWith("PEDIDOVENTA") OrElse generico.ToUpper.Contains("NOVALORADO") Then
                Return generico
            Else
                Return "PedidoVenta" & dtTipos.Rows(0).Item(1).ToString & ".rpt"
            End If
        End If


    End Function
    ''' <summary>
    ''' Handles the utilities menu. It first works out a customer id for the focused order, and -1
    ''' blocks every action. It then dispatches on the upper-cased item name to email or
    ''' duplication. Any exception in either path ends in the message box of the outer Catch.
    ''' </summary>
    Private Sub CmBtnMasUtilidades_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMSMasUtilidades.ItemClicked
        Dim idCliente As Integer
        Dim idPedido As Integer
        Dim idPedidoDupe As Integer
        Dim enviText As PREEnviarEmail.PREEnviarEmail


        'Se controla primero que tenga asociado un cliente
        Try
            ' When the idCliente value is missing, the code falls back to the "Cod. Cliente" cell.
            ' It treats an empty code as "no customer" and sets the -1 marker.
            If GV.GetRowCellValue(GV.FocusedRowHandle, "idCliente") Is Nothing Then
                If GV.GetRowCellValue(GV.FocusedRowHandle, "Cod. Cliente").ToString = "" Then
                    MessageBox.Show("Ha seleccionado un Pedido sin cliente. El Pedido ha de tener cliente poder utilizar estas herramientas.", "Comprobar Cliente", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    idCliente = -1

                Else
                    ' The "Cod. Cliente" value is converted implicitly to an Integer. Text that is
                    ' not numeric throws, and the Catch at the end of the method shows the error.
                    idCliente = GV.GetRowCellValue(GV.FocusedRowHandle, "Cod. Cliente")
                End If
            Else
                idCliente = GV.GetRowCellValue(GV.FocusedRowHandle, "idCliente")

            End If

            ' -1 is the only value that blocks the menu actions; any other resolved id continues.
            If idCliente <> -1 Then

                Select Case e.ClickedItem.Name.ToUpper

                    'Enviar Email
                    Case "IENVIAREMAIL"
                        'GENERAMOS UN MENSAJE PARA ASEGURARNOS QUE EL USUARIO QUIERE ENVIAR EL PEDIDO POR EMAIL
                        If MessageBox.Show("¿Desea enviar un email con el pedido al cliente?", "Enviar email", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = System.Windows.Forms.DialogResult.Yes Then
                            If GV.GetRowCellValue(GV.FocusedRowHandle, "idCliente").ToString = "" Then

                            Else

                                'Llamamos al proceso de envio de emial
                                idPedido = GV.GetRowCellValue(GV.FocusedRowHandle, "idPedVenta")
                                ' The email step is started by constructing PREEnviarEmail with
                                ' the order id, the literal "PedVenta" and the customer id
                                ' resolved above.
                                enviText = New PREEnviarEmail.PREEnviarEmail(idPedido, "PedVenta", idCliente)

                            End If
                        End If

                        'Duplicar Pedido de Venta
                    Case "IDUPLICARPEDIDO"
                        ' A null id and an empty id both give the same message. Only a non-empty
                        ' id is converted to an Integer and duplicated.
                        If Not IsDBNull(GV.GetRowCellValue(GV.FocusedRowHandle, "idPedVenta")) Then
                            If GV.GetRowCellValue(GV.FocusedRowHandle, "idPedVenta").ToString <> "" Then
                                idPedidoDupe = GV.GetRowCellValue(GV.FocusedRowHandle, "idPedVenta")
                                ' The new order gets its own id from duplicarCabecera. The source
                                ' order is only read, never changed.
                                duplicarPedido(idPedidoDupe)
                            Else
                                MessageBox.Show("Para poder duplicar un pedido de venta ha de tener identificador.", "Operación cancelada - La línea seleccionada no tiene idPedVenta", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            End If
                        Else
                            MessageBox.Show("Para poder duplicar un pedido de venta ha de tener identificador.", "Operación cancelada - La línea seleccionada no tiene idPedVenta", MessageBoxButtons.OK, MessageBoxIcon.Information)

                        End If


                End Select

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CmBtnMasUtilidades_ItemClicked", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub BtnMasUtilidades_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMasUtilidades.Click
        ' Cursor.Position is in screen coordinates, which is what Show expects, so the menu opens
        ' under the mouse pointer.
        CMSMasUtilidades.Show(Cursor.Position)
    End Sub

    ''' <summary>
    ''' Header, lines and annex are copied in that order, because the lines and the annex are
    ''' inserted under the new header's idPVNuevo. If the header was not written, the method stops.
    ''' duplicarCabecera has already shown its own message in that case, and the grid is not
    ''' refreshed. The three steps run as separate statements, so an error while copying lines or
    ''' the annex leaves the new header in place. The final message still appears after that error.
    ''' </summary>
    Private Sub duplicarPedido(ByVal idPedVenta As Integer)
        Try
            ' Clearing the warnings and the id first keeps the result of an earlier duplication
            ' from leaking into this one.
            StrErrDup = ""
            idPVNuevo = -1
            'Ha de lanzarse una consulta por cada tabla relacionada con la tabla principal (cabecera pedVenta):
            duplicarCabecera(idPedVenta)
            ' -1 after duplicarCabecera means the source row was missing, the insert returned 0 or
            ' an exception was caught.
            If idPVNuevo = -1 Then Exit Sub
            duplicarLineas(idPedVenta)
            duplicarAnexo(idPedVenta)

            ' Warnings never stop the copy. They only change the title and text of the closing
            ' message.
            If StrErrDup <> "" Then
                MessageBox.Show("Duplicación de pedido finalizada" & vbCrLf & "Incidencias: " & vbCrLf & vbCrLf & StrErrDup, "Operación finalizada con incidencias", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("Duplicación de pedido finalizada", "Operación finalizada", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If

            'REFRESCAMOS EL GRID
            RefrescarGrid()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "duplicarPedido", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Reads the source header row. It asks CalcularIdMaximo for the new id and, when the source
    ''' has a counter, asks Contador for a new official number. Each column is copied into a local,
    ''' with a default and a warning when the column is null, and the method ends with one INSERT.
    ''' When the source id has no row, nothing is written and idPVNuevo stays -1.
    ''' </summary>
    Private Sub duplicarCabecera(ByVal idPedVenta As Integer)
        'Auxiliares
        Dim dtAnterior As New DataTable
        Dim strPVNumOficialAnt As String
        Dim strCodContador As String

        Try
            dtAnterior = fichasGeneral.EjecutarSelect("SELECT * FROM PedVenta WHERE idPedVenta=" & idPedVenta)

            If dtAnterior.Rows.Count > 0 Then
                ' idPVNuevo is assigned before the INSERT. It is set back to -1 if the insert
                ' returns 0 or if anything in this Try throws.
                idPVNuevo = fichasGeneral.CalcularIdMaximo("PedVenta")

                ' DatosPresupuesto reads the same row again and returns idCfgContador as text.
                ' When that text is empty, because the column is null, the row is missing or the
                ' read failed, the copy gets an empty NumOficial instead of a new number from
                ' Contador.
                strCodContador = DatosPresupuesto(idPedVenta, "idCfgContador")

                If strCodContador <> "" Then
                    strPVNumOficialAnt = fichasGeneral.Contador(strCodContador, "PedVenta")
                Else
                    strPVNumOficialAnt = ""
                End If

                ' A null Fecha is replaced by a fixed date written as a string literal, which VB
                ' converts to Date, and a warning is added.
                Dim strPVFechaAnt As Date
                'Fecha
                If Not IsDBNull(dtAnterior.Rows(0).Item("Fecha")) Then
                    strPVFechaAnt = dtAnterior.Rows(0).Item("Fecha")
                Else : strPVFechaAnt = "01/01/1900"
                    StrErrDup = StrErrDup & " - No ha podido copiarse la Fecha del pedido inicial - Cabecera       " & vbCrLf
                End If

                ' A null idCliente becomes -1 instead of 0, which is the same marker this form
                ' uses elsewhere for an order with no customer.
                Dim strPVClienteAnt  As Integer
                If Not IsDBNull(dtAnterior.Rows(0).Item("idCliente")) Then
                    strPVClienteAnt = dtAnterior.Rows(0).Item("idCliente")
                Else
                    strPVClienteAnt = -1
                    StrErrDup = StrErrDup & " - No ha podido copiarse el idCliente del pedido inicial - Cabecera       " & vbCrLf
                End If

                ' The remaining header columns follow one pattern. Text becomes "" and numbers
                ' become 0, except the project id, which becomes -1, and each default adds its own
                ' warning line to StrErrDup.
                Dim strPVNombreExpTot As String
                If Not IsDBNull(dtAnterior.Rows(0).Item("Nombre")) Then
                    strPVNombreExpTot = dtAnterior.Rows(0).Item("Nombre").ToString
                Else
                    strPVNombreExpTot = ""
                    StrErrDup = StrErrDup & " - No ha podido copiarse nombre de cliente del pedido inicial - Cabecera       " & vbCrLf
                End If

                Dim strPVRazonSocialExpTot As String
                If Not IsDBNull(dtAnterior.Rows(0).Item("RazonSocial")) Then
                    strPVRazonSocialExpTot = dtAnterior.Rows(0).Item("RazonSocial").ToString
                Else
                    strPVRazonSocialExpTot = ""
                    StrErrDup = StrErrDup & " - No ha podido copiarse Razon Social de cliente del pedido inicial - Cabecera       " & vbCrLf
                End If

                Dim strPVEstadoAnt As Integer
                If Not IsDBNull(dtAnterior.Rows(0).Item("idTipEstadoPedVenta")) Then
                    strPVEstadoAnt = dtAnterior.Rows(0).Item("idTipEstadoPedVenta")
                Else
                    strPVEstadoAnt = 0
                    StrErrDup = StrErrDup & " - No ha podido copiarse el Estado del Ped. Venta inicial - Cabecera       " & vbCrLf
                End If

                Dim strPVCntPago  As Integer
                If Not IsDBNull(dtAnterior.Rows(0).Item("idCnPago")) Then
                    strPVCntPago = dtAnterior.Rows(0).Item("idCnPago")
                Else
                    strPVCntPago = 0
                    StrErrDup = StrErrDup & " - No ha podido copiarse la Condición de Pago del pedido inicial - Cabecera       " & vbCrLf
                End If

                Dim strPVFrmPag  As Integer
                If Not IsDBNull(dtAnterior.Rows(0).Item("idTipFormaPago")) Then
                    strPVFrmPag = dtAnterior.Rows(0).Item("idTipFormaPago")
                Else
                    strPVFrmPag = 0
                    StrErrDup = StrErrDup & " - No ha podido copiarse la Forma de Pago del pedido inicial - Cabecera       " & vbCrLf
                End If

                ' The amounts are copied exactly as stored and are not recalculated, so the copy
                ' has the same totals as the source.
                Dim strPvSubTotalDepart As Double
                If Not IsDBNull(dtAnterior.Rows(0).Item("SubTotal")) Then
                    strPvSubTotalDepart = dtAnterior.Rows(0).Item("SubTotal")
                Else
                    strPvSubTotalDepart = 0
                    StrErrDup = StrErrDup & " - No ha podido copiarse el SubTotal del pedido inicial - Cabecera       " & vbCrLf
                End If

                Dim strPvDescPorDepart As Double
                If Not IsDBNull(dtAnterior.Rows(0).Item("DescPor")) Then
                    strPvDescPorDepart = dtAnterior.Rows(0).Item("DescPor")
                Else
                    strPvDescPorDepart = 0
                    StrErrDup = StrErrDup & " - No ha podido copiarse el Descuento(%) del pedido inicial - Cabecera       " & vbCrLf
                End If


                Dim strPvDescEurDepart As Double
                If Not IsDBNull(dtAnterior.Rows(0).Item("DescEur")) Then
                    strPvDescEurDepart = dtAnterior.Rows(0).Item("DescEur")
                Else
                    strPvDescEurDepart = 0
                    StrErrDup = StrErrDup & " - No ha podido copiarse el Descuento(€) del pedido inicial - Cabecera       " & vbCrLf
                End If

                Dim strPVBaseImponiblePV As Double
                If Not IsDBNull(dtAnterior.Rows(0).Item("BaseImponible")) Then
                    strPVBaseImponiblePV = dtAnterior.Rows(0).Item("BaseImponible")
                Else
                    strPVBaseImponiblePV = 0
                    StrErrDup = StrErrDup & " - No ha podido copiarse la Base Imponible del pedido inicial - Cabecera       " & vbCrLf
                End If

                Dim strPVTipoIVAPV  As Integer
                If Not IsDBNull(dtAnterior.Rows(0).Item("idTipIva")) Then
                    strPVTipoIVAPV = dtAnterior.Rows(0).Item("idTipIva")
                Else
                    strPVTipoIVAPV = 0
                    StrErrDup = StrErrDup & " - No ha podido copiarse el tipo de IVA del pedido inicial - Cabecera       " & vbCrLf
                End If


                Dim strPvIvaEurDepart As Double
                If Not IsDBNull(dtAnterior.Rows(0).Item("IvaEuros")) Then
                    strPvIvaEurDepart = dtAnterior.Rows(0).Item("IvaEuros")
                Else
                    strPvIvaEurDepart = 0
                    StrErrDup = StrErrDup & " - No ha podido copiarse el IVA en € del pedido inicial - Cabecera       " & vbCrLf
                End If

                Dim strPvRecarEquivPorDepart As Double
                If Not IsDBNull(dtAnterior.Rows(0).Item("RecargEquivPor")) Then
                    strPvRecarEquivPorDepart = dtAnterior.Rows(0).Item("RecargEquivPor")
                Else
                    strPvRecarEquivPorDepart = 0
                    StrErrDup = StrErrDup & " - No ha podido copiarse el R.E. en % del pedido inicial - Cabecera       " & vbCrLf
                End If

                Dim strPvRecargEquivEurDepart As Double
                If Not IsDBNull(dtAnterior.Rows(0).Item("RecargEquivEur")) Then
                    strPvRecargEquivEurDepart = dtAnterior.Rows(0).Item("RecargEquivEur")
                Else
                    strPvRecargEquivEurDepart = 0
                    StrErrDup = StrErrDup & " - No ha podido copiarse el R.E. en € del pedido inicial - Cabecera       " & vbCrLf
                End If

                Dim strPvRecargFinanPorDepart As Double
                If Not IsDBNull(dtAnterior.Rows(0).Item("RecargFinanPor")) Then
                    strPvRecargFinanPorDepart = dtAnterior.Rows(0).Item("RecargFinanPor")
                Else
                    strPvRecargFinanPorDepart = 0
                    StrErrDup = StrErrDup & " - No ha podido copiarse el R.F. en % del pedido inicial - Cabecera       " & vbCrLf
                End If

                Dim strPvRecargFinanEurDepart As Double
                If Not IsDBNull(dtAnterior.Rows(0).Item("RecargFinanEur")) Then
                    strPvRecargFinanEurDepart = dtAnterior.Rows(0).Item("RecargFinanEur")
                Else
                    strPvRecargFinanEurDepart = 0
                    StrErrDup = StrErrDup & " - No ha podido copiarse el R.F. en € del pedido inicial - Cabecera       " & vbCrLf
                End If

                Dim strPvTotalDepart As Double
                If Not IsDBNull(dtAnterior.Rows(0).Item("Total")) Then
                    strPvTotalDepart = dtAnterior.Rows(0).Item("Total")
                Else
                    strPvTotalDepart = 0
                    StrErrDup = StrErrDup & " - No ha podido copiarse el Total del pedido inicial - Cabecera       " & vbCrLf
                End If


                ' This value is written into idCfgContador of the copy, so the copy keeps the
                ' source's counter type; the new NumOficial was already drawn from that counter.
                Dim strPvCtadorDep  As Integer
                If Not IsDBNull(dtAnterior.Rows(0).Item("idCfgContador")) Then
                    strPvCtadorDep = dtAnterior.Rows(0).Item("idCfgContador")
                Else
                    strPvCtadorDep = 0
                    StrErrDup = StrErrDup & " - No ha podido copiarse el tipo de Contador del pedido inicial - Cabecera       " & vbCrLf
                End If

                Dim strPvBancoDep  As Integer
                If Not IsDBNull(dtAnterior.Rows(0).Item("idCliBanco")) Then
                    strPvBancoDep = dtAnterior.Rows(0).Item("idCliBanco")
                Else
                    strPvBancoDep = 0
                    StrErrDup = StrErrDup & " - No ha podido copiarse el Banco del pedido inicial - Cabecera       " & vbCrLf
                End If


                Dim strPvPDescuentoProntoPagoPorDepart As Double
                If Not IsDBNull(dtAnterior.Rows(0).Item("DescProPagoPor")) Then
                    strPvPDescuentoProntoPagoPorDepart = dtAnterior.Rows(0).Item("DescProPagoPor")
                Else
                    strPvPDescuentoProntoPagoPorDepart = 0
                    StrErrDup = StrErrDup & " - No ha podido copiarse el D.P.P. en % del pedido inicial - Cabecera       " & vbCrLf
                End If

                Dim strPvPDescuentoProntoPagoEurDepart As Double
                If Not IsDBNull(dtAnterior.Rows(0).Item("DescProPagoEur")) Then
                    strPvPDescuentoProntoPagoEurDepart = dtAnterior.Rows(0).Item("DescProPagoEur")
                Else
                    strPvPDescuentoProntoPagoEurDepart = 0
                    StrErrDup = StrErrDup & " - No ha podido copiarse el D.P.P. en € del pedido inicial - Cabecera       " & vbCrLf
                End If

                Dim strPvIdDir  As Integer
                If Not IsDBNull(dtAnterior.Rows(0).Item("idCliDomicilio")) Then
                    strPvIdDir = dtAnterior.Rows(0).Item("idCliDomicilio")
                Else
                    strPvIdDir = 0
                    StrErrDup = StrErrDup & " - No ha podido copiarse el id de la dirección del pedido inicial - Cabecera       " & vbCrLf
                End If

                Dim strPvDirDep As String
                If Not IsDBNull(dtAnterior.Rows(0).Item("Direccion")) Then
                    strPvDirDep = dtAnterior.Rows(0).Item("Direccion").ToString
                Else
                    strPvDirDep = ""
                    StrErrDup = StrErrDup & " - No ha podido copiarse la dirección del pedido inicial - Cabecera       " & vbCrLf
                End If


                ' Despite its name, this variable holds Poblacion and is written into the
                ' Poblacion column.
                Dim strPvChequeDep As String
                If Not IsDBNull(dtAnterior.Rows(0).Item("Poblacion")) Then
                    strPvChequeDep = dtAnterior.Rows(0).Item("Poblacion").ToString
                Else
                    strPvChequeDep = ""
                    StrErrDup = StrErrDup & " - No ha podido copiarse la Poblacion del pedido inicial - Cabecera       " & vbCrLf
                End If

                Dim strPvProvinciaDep As String
                If Not IsDBNull(dtAnterior.Rows(0).Item("Provincia")) Then
                    strPvProvinciaDep = dtAnterior.Rows(0).Item("Provincia").ToString
                Else
                    strPvProvinciaDep = ""
                    StrErrDup = StrErrDup & " - No ha podido copiarse la Provincia del pedido inicial - Cabecera       " & vbCrLf
                End If

                ' CP is held as an Integer and written unquoted, so it goes into the insert as a
                ' number, and a null CP becomes 0.
                Dim strPvCPdep As Integer
                If Not IsDBNull(dtAnterior.Rows(0).Item("CP")) Then
                    strPvCPdep = dtAnterior.Rows(0).Item("CP")
                Else
                    strPvCPdep = 0
                    StrErrDup = StrErrDup & " - No ha podido copiarse el CP del pedido inicial - Cabecera       " & vbCrLf
                End If

                ' A missing project becomes -1, not 0, which keeps "no project" apart from a real
                ' id.
                Dim strPvProyectoDep  As Integer
                If Not IsDBNull(dtAnterior.Rows(0).Item("idPryGestion")) Then
                    strPvProyectoDep = dtAnterior.Rows(0).Item("idPryGestion")
                Else
                    strPvProyectoDep = -1
                    StrErrDup = StrErrDup & " - No ha podido copiarse el id del Proyecto asociado del pedido inicial - Cabecera       " & vbCrLf
                End If


                ' Hora is taken with ToString and written between quotes, so the column's text
                ' form is copied as is.
                Dim strPvHoraDep As String
                If Not IsDBNull(dtAnterior.Rows(0).Item("Hora")) Then
                    strPvHoraDep = dtAnterior.Rows(0).Item("Hora").ToString
                Else
                    strPvHoraDep = ""
                    StrErrDup = StrErrDup & " - No ha podido copiarse la Hora del pedido inicial - Cabecera       " & vbCrLf
                End If

                ' All values are written into the SQL text. Text fields have single quotes
                ' doubled, doubles go through FormatoSql, and integers go in as they are. Fecha is
                ' turned into text in the yyyyMMdd HH:mm:ss form, and Hora is copied
                ' as text.
                ' EjecutarSQL shows a failed insert and writes no row: then there is no header, and no copy.
                If fichasGeneral.EjecutarSQL("INSERT INTO PEDVENTA    " & _
                       "(idPedVenta, NumOficial, Fecha, idCliente, Nombre, RazonSocial, idTipEstadoPedVenta,    " & _
                       "idCnPago, idTipFormaPago, SubTotal, DescPor, DescEur, BaseImponible, idTipIva, IvaEuros,    " & _
                       "RecargEquivPor, RecargEquivEur, RecargFinanPor, RecargFinanEur, Total, idCfgContador,    " & _
                       "idCliBanco, DescProPagoPor, DescProPagoEur, idCliDomicilio, Direccion, Poblacion, Provincia, CP, idPryGestion, Hora) " & _
                       "VALUES( " & idPVNuevo & ", '" & Replace(strPVNumOficialAnt, "'", "''") & "', '" & strPVFechaAnt.ToString("yyyyMMdd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "', " & strPVClienteAnt & ", '" & Replace(strPVNombreExpTot, "'", "''") & "', '" & Replace(strPVRazonSocialExpTot, "'", "''") & "', " & strPVEstadoAnt & ", " & strPVCntPago & ", " & strPVFrmPag & ", " & _
                       fichasGeneral.FormatoSql(strPvSubTotalDepart.ToString) & ", " & fichasGeneral.FormatoSql(strPvDescPorDepart.ToString) & ", " & _
                       fichasGeneral.FormatoSql(strPvDescEurDepart.ToString) & ", " & fichasGeneral.FormatoSql(strPVBaseImponiblePV.ToString) & ", " & strPVTipoIVAPV & ", " & _
                       fichasGeneral.FormatoSql(strPvIvaEurDepart.ToString) & ", " & fichasGeneral.FormatoSql(strPvRecarEquivPorDepart.ToString) & ", " & _
                       fichasGeneral.FormatoSql(strPvRecargEquivEurDepart.ToString) & ", " & fichasGeneral.FormatoSql(strPvRecargFinanPorDepart.ToString) & ", " & _
                       fichasGeneral.FormatoSql(strPvRecargFinanEurDepart.ToString()) & ", " & fichasGeneral.FormatoSql(strPvTotalDepart.ToString) & ", " & strPvCtadorDep & ", " & strPvBancoDep & ", " & _
                       fichasGeneral.FormatoSql(strPvPDescuentoProntoPagoPorDepart.ToString) & ", " & fichasGeneral.FormatoSql(strPvPDescuentoProntoPagoEurDepart.ToString) & ", " & strPvIdDir & ", '" & _
                       Replace(strPvDirDep, "'", "''") & "', '" & Replace(strPvChequeDep, "'", "''") & "', '" & Replace(strPvProvinciaDep, "'", "''") & "', " & strPvCPdep & ", " & strPvProyectoDep & ", '" & Replace(strPvHoraDep, "'", "''") & "') ") = 0 Then idPVNuevo = -1

            End If


        Catch ex As Exception
            ' Resetting to -1 here makes duplicarPedido stop before copying any lines or annex.
            idPVNuevo = -1
            MessageBox.Show(ex.Message, "duplicarCabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Returns one column of a PedVenta row as text: a null value gives "" through ToString, a
    ''' missing row gives "", and an error such as an unknown column name shows a message and also
    ''' gives "". Callers therefore cannot tell these cases apart from a truly empty value.
    ''' </summary>
    Private Function DatosPresupuesto(ByVal idPedVenta As Integer, ByVal Campo As String) As String
        Dim dtPedido As New DataTable
        Try
            dtPedido = fichasGeneral.EjecutarSelect("SELECT * FROM PedVenta WHERE idPedVenta=" & idPedVenta)

            If dtPedido.Rows.Count > 0 Then
                Return dtPedido.Rows(0).Item(Campo).ToString
            Else
                Return ""
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "DatosPedido", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return ""
        End Try

    End Function


    ''' <summary>
    ''' Copies every line of the source order under idPVNuevo. Each row gets a fresh id from
    ''' CalcularIdMaximo, asked for just before its own insert. The result of each insert is not
    ''' checked, so one failed line does not stop the loop. An exception does stop it, and the lines
    ''' copied before it stay in place.
    ''' </summary>
    Private Sub duplicarLineas(ByVal idPedVenta As Integer)
        Dim dtLineas As New DataTable()

        'Variables necesarias para la primera ventana
        Dim strDesLinea As String
        Dim strObserva As String
        Dim strNombreTarifa As String
        Dim strSeguimientoPrecio As String
        Dim precio As Double
        Dim CantPteServirPVLi As Double
        Dim strCantServidaAnt As Double
        Dim strSubtotalPVLiAnt As Double
        Dim strDescEurPVLiAnt As Double
        Dim strDescPorPVLiAnt As Double
        Dim strCantidadAnt As Double
        Dim strCntInt As Double
        Dim generadoCompra As Integer
        Dim idPVLiTipColor As Integer
        Dim idPVLiTipTalla As Integer

        Dim idPVLiNuevo As Integer
        Dim strPvliPreLinea As Integer
        Dim strPVLiOrden As Integer
        Dim strPVLiCnFacturable As Integer
        Dim strPVLiMaterial As Integer
        Dim strPVLiEstado As Integer
        Dim strPVLiTipoIVAPVLi As Integer
        Dim strPVLiIvaEurPVLi As Double
        Dim strPVLiIdPedCompAnt As Integer
        Dim strPVLiTotalEurPVLi As Double
        Dim strPVLiIdAnt As Integer

        Try
            ' No ORDER BY is used. The Orden value is copied with each line, so the copy keeps the
            ' same line order.
            dtLineas = fichasGeneral.EjecutarSelect("SELECT * FROM PEDVENTALINEA WHERE idPedVenta=" & idPedVenta)

            If dtLineas.Rows.Count > 0 Then

                For i As Integer = 0 To dtLineas.Rows.Count - 1
                    ' The source line id is used only to label the warning messages for that line.
                    strPVLiIdAnt = dtLineas.Rows(i).Item("idPedVentaLinea") 'Identificador de la linea a copiar.
                    idPVLiNuevo = fichasGeneral.CalcularIdMaximo("PedVentaLinea") 'Identificador de la nueva línea
                    If Not IsDBNull(dtLineas.Rows(i).Item("idMaterial")) Then 'idMaterial
                        strPVLiMaterial = dtLineas.Rows(i).Item("idMaterial")
                    Else
                        strPVLiMaterial = -1
                        StrErrDup = StrErrDup & " - No ha podido copiarse el id del Material de la línea id: " & strPVLiIdAnt & " del pedido inicial - Líneas       " & vbCrLf
                    End If

                    If Not IsDBNull(dtLineas.Rows(i).Item("idCntFacturable")) Then 'idCntFacturable
                        strPVLiCnFacturable = dtLineas.Rows(i).Item("idCntFacturable")
                    Else
                        strPVLiCnFacturable = -1
                        StrErrDup = StrErrDup & " - No ha podido copiarse el id del Concepto facturable de la línea id: " & strPVLiIdAnt & " del pedido inicial - Líneas       " & vbCrLf
                    End If

                    If Not IsDBNull(dtLineas.Rows(i).Item("Orden")) Then 'Orden
                        strPVLiOrden = dtLineas.Rows(i).Item("Orden")
                    Else
                        ' A null Orden becomes 1, not 0.
                        strPVLiOrden = 1
                        StrErrDup = StrErrDup & " - No ha podido copiarse el orden de la línea id: " & strPVLiIdAnt & " del pedido inicial - Líneas       " & vbCrLf
                    End If

                    ' A null idTipIva, idPreLinea, idPedCompra, NombreTarifa, SeguimientoPrecio or
                    ' GeneradoCompra gets a default without adding a warning. The other columns do
                    ' add one.
                    If Not IsDBNull(dtLineas.Rows(i).Item("idTipIva")) Then 'idTipIva
                        strPVLiTipoIVAPVLi = dtLineas.Rows(i).Item("idTipIva")
                    Else
                        strPVLiTipoIVAPVLi = 0
                    End If

                    If Not IsDBNull(dtLineas.Rows(i).Item("idPreLinea")) Then 'idPreLinea
                        strPvliPreLinea = dtLineas.Rows(i).Item("idPreLinea")
                    Else
                        strPvliPreLinea = -1
                    End If

                    If Not IsDBNull(dtLineas.Rows(i).Item("idTipEstadoPedVentaLinea")) Then 'idTipEstadoPedVentaLinea
                        strPVLiEstado = dtLineas.Rows(i).Item("idTipEstadoPedVentaLinea")
                    Else
                        strPVLiEstado = -1
                        StrErrDup = StrErrDup & " - No ha podido copiarse el estado de la línea id: " & strPVLiIdAnt & " del pedido inicial - Líneas       " & vbCrLf
                    End If

                    If Not IsDBNull(dtLineas.Rows(i).Item("idTipColor")) Then 'idTipColor
                        idPVLiTipColor = dtLineas.Rows(i).Item("idTipColor")
                    Else
                        idPVLiTipColor = -1
                        StrErrDup = StrErrDup & " - No ha podido copiarse el Color de la línea id: " & strPVLiIdAnt & " del pedido inicial - Líneas       " & vbCrLf
                    End If

                    If Not IsDBNull(dtLineas.Rows(i).Item("idMtrTalla")) Then 'idMtrTalla
                        idPVLiTipTalla = dtLineas.Rows(i).Item("idMtrTalla")
                    Else
                        idPVLiTipTalla = -1
                        StrErrDup = StrErrDup & " - No ha podido copiarse la Talla de la línea id: " & strPVLiIdAnt & " del pedido inicial - Líneas       " & vbCrLf
                    End If

                    ' The new line keeps the source line's idPedCompra, so both lines point to the
                    ' same purchase order id.
                    If Not IsDBNull(dtLineas.Rows(i).Item("idPedCompra")) Then 'idPedCompra
                        strPVLiIdPedCompAnt = dtLineas.Rows(i).Item("idPedCompra")
                    Else
                        strPVLiIdPedCompAnt = -1
                    End If

                    If Not IsDBNull(dtLineas.Rows(i).Item("DesLinea")) Then
                        strDesLinea = dtLineas.Rows(i).Item("DesLinea").ToString
                    Else
                        strDesLinea = ""
                        StrErrDup = StrErrDup & " - No ha podido copiarse el Material/Cnt. Facturable de la línea id: " & strPVLiIdAnt & " del pedido inicial - Líneas       " & vbCrLf
                    End If

                    If Not IsDBNull(dtLineas.Rows(i).Item("Observaciones")) Then
                        strObserva = dtLineas.Rows(i).Item("Observaciones").ToString
                    Else
                        strObserva = ""
                        StrErrDup = StrErrDup & " - No ha podido copiarse las Observaciones de la línea id: " & strPVLiIdAnt & " del pedido inicial - Líneas       " & vbCrLf
                    End If

                    If Not IsDBNull(dtLineas.Rows(i).Item("NombreTarifa")) Then
                        strNombreTarifa = dtLineas.Rows(i).Item("NombreTarifa").ToString
                    Else
                        strNombreTarifa = ""
                    End If

                    If Not IsDBNull(dtLineas.Rows(i).Item("SeguimientoPrecio")) Then
                        strSeguimientoPrecio = dtLineas.Rows(i).Item("SeguimientoPrecio").ToString
                    Else
                        strSeguimientoPrecio = ""
                    End If

                    ' The quantities, including CantPteServir and CantServida, are copied as they
                    ' are and not reset, so the copy starts with the same served and pending
                    ' amounts.
                    If Not IsDBNull(dtLineas.Rows(i).Item("Cantidad")) Then
                        strCantidadAnt = dtLineas.Rows(i).Item("Cantidad")
                    Else
                        strCantidadAnt = 0
                        StrErrDup = StrErrDup & " - No ha podido copiarse la Cantidad de la línea id: " & strPVLiIdAnt & " del pedido inicial - Líneas       " & vbCrLf
                    End If

                    If Not IsDBNull(dtLineas.Rows(i).Item("PreUni")) Then
                        precio = dtLineas.Rows(i).Item("PreUni")
                    Else
                        precio = 0
                        StrErrDup = StrErrDup & " - No ha podido copiarse el Precio de la línea id: " & strPVLiIdAnt & " del pedido inicial - Líneas       " & vbCrLf
                    End If

                    If Not IsDBNull(dtLineas.Rows(i).Item("Subtotal")) Then
                        strSubtotalPVLiAnt = dtLineas.Rows(i).Item("Subtotal")
                    Else
                        strSubtotalPVLiAnt = 0
                        StrErrDup = StrErrDup & " - No ha podido copiarse la Subtotal de la línea id: " & strPVLiIdAnt & " del pedido inicial - Líneas       " & vbCrLf
                    End If

                    If Not IsDBNull(dtLineas.Rows(i).Item("DescPor")) Then
                        strDescPorPVLiAnt = dtLineas.Rows(i).Item("DescPor")
                    Else
                        strDescPorPVLiAnt = 0
                        StrErrDup = StrErrDup & " - No ha podido copiarse el Descuento en % de la línea id: " & strPVLiIdAnt & " del pedido inicial - Líneas       " & vbCrLf
                    End If

                    If Not IsDBNull(dtLineas.Rows(i).Item("DescEur")) Then
                        strDescEurPVLiAnt = dtLineas.Rows(i).Item("DescEur")
                    Else
                        strDescEurPVLiAnt = 0
                        StrErrDup = StrErrDup & " - No ha podido copiarse el Descuento en € de la línea id: " & strPVLiIdAnt & " del pedido inicial - Líneas       " & vbCrLf
                    End If

                    If Not IsDBNull(dtLineas.Rows(i).Item("IvaEuros")) Then
                        strPVLiIvaEurPVLi = dtLineas.Rows(i).Item("IvaEuros")
                    Else
                        strPVLiIvaEurPVLi = 0
                        StrErrDup = StrErrDup & " - No ha podido copiarse el Iva en € de la línea id: " & strPVLiIdAnt & " del pedido inicial - Líneas       " & vbCrLf
                    End If

                    If Not IsDBNull(dtLineas.Rows(i).Item("Total")) Then
                        strPVLiTotalEurPVLi = dtLineas.Rows(i).Item("Total")
                    Else
                        strPVLiTotalEurPVLi = 0
                        StrErrDup = StrErrDup & " - No ha podido copiarse el Total de la línea id: " & strPVLiIdAnt & " del pedido inicial - Líneas       " & vbCrLf
                    End If

                    If Not IsDBNull(dtLineas.Rows(i).Item("CantPteServir")) Then
                        CantPteServirPVLi = dtLineas.Rows(i).Item("CantPteServir")
                    Else
                        CantPteServirPVLi = 0
                        StrErrDup = StrErrDup & " - No ha podido copiarse la Cantidad Pte. de Servir de la línea id: " & strPVLiIdAnt & " del pedido inicial - Líneas       " & vbCrLf
                    End If

                    If Not IsDBNull(dtLineas.Rows(i).Item("CantServida")) Then
                        strCantServidaAnt = dtLineas.Rows(i).Item("CantServida")
                    Else
                        strCantServidaAnt = 0
                        StrErrDup = StrErrDup & " - No ha podido copiarse la Cantidad Servida de la línea id: " & strPVLiIdAnt & " del pedido inicial - Líneas       " & vbCrLf
                    End If

                    If Not IsDBNull(dtLineas.Rows(i).Item("CantidadInterna")) Then
                        strCntInt = dtLineas.Rows(i).Item("CantidadInterna")
                    Else
                        strCntInt = 0
                        StrErrDup = StrErrDup & " - No ha podido copiarse la Cantidad Interna de la línea id: " & strPVLiIdAnt & " del pedido inicial - Líneas       " & vbCrLf

                    End If

                    ' GeneradoCompra is copied as is; a null value becomes 0.
                    If Not IsDBNull(dtLineas.Rows(i).Item("GeneradoCompra")) Then
                        generadoCompra = dtLineas.Rows(i).Item("GeneradoCompra")
                    Else
                        generadoCompra = 0
                    End If

                    ' Each double goes through FormatoSql and each id goes in unquoted. The -1
                    ' defaults are written as actual values, not as NULL.
                    fichasGeneral.EjecutarSQL("INSERT INTO PedVentaLinea " & _
                              "(idPedVentaLinea, idPedVenta, Orden, idMaterial, idCntFacturable, DesLinea, " & _
                              "Cantidad, PreUni, Subtotal, DescPor, DescEur, " & _
                              "idTipIva, IvaEuros, Total, Observaciones, " & _
                              "idPreLinea, idTipEstadoPedVentaLinea, GeneradoCompra, NombreTarifa, SeguimientoPrecio, CantPteServir, CantServida, idTipColor, idMtrTalla, idPedCompra, CantidadInterna) " & _
                              "VALUES (" & idPVLiNuevo & ", " & idPVNuevo & ", " & strPVLiOrden & ", " & strPVLiMaterial & ", " & strPVLiCnFacturable & ", '" & Replace(strDesLinea, "'", "''") & "', " & _
                              fichasGeneral.FormatoSql(strCantidadAnt.ToString) & ", " & fichasGeneral.FormatoSql(precio.ToString) & ", " & fichasGeneral.FormatoSql(strSubtotalPVLiAnt.ToString) & ", " & _
                              fichasGeneral.FormatoSql(strDescPorPVLiAnt.ToString) & ", " & fichasGeneral.FormatoSql(strDescEurPVLiAnt.ToString) & ", " & strPVLiTipoIVAPVLi & ", " & fichasGeneral.FormatoSql(strPVLiIvaEurPVLi.ToString) & ", " & _
                              fichasGeneral.FormatoSql(strPVLiTotalEurPVLi.ToString) & ", '" & Replace(strObserva, "'", "''") & "', " & strPvliPreLinea & ", " & strPVLiEstado & ", " & generadoCompra & ", " & _
                              "'" & Replace(strNombreTarifa, "'", "''") & "', '" & Replace(strSeguimientoPrecio, "'", "''") & "', " & fichasGeneral.FormatoSql(CantPteServirPVLi.ToString) & ", " & fichasGeneral.FormatoSql(strCantServidaAnt.ToString) & ", " & idPVLiTipColor & ", " & idPVLiTipTalla & ", " & strPVLiIdPedCompAnt & ", " & fichasGeneral.FormatoSql(strCntInt.ToString) & ") ")

                Next

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "duplicarLineas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Copies only the first annex row of the source order under idPVNuevo, with a new key. The
    ''' person who made the order is not copied from the source. It is taken from the idPersonal of
    ''' the current user's CFGUSUARIO row. When the source has no annex, nothing is inserted and no
    ''' warning is added.
    ''' </summary>
    Private Sub duplicarAnexo(ByVal idPedVenta As Integer)
        Dim dtAnexo As New DataTable
        Dim dtUsuario As DataTable
        Dim Enviadohx2004, Enviadohx2007, idPedVentAnexoAnt, idTipFirmRealAnexoAnt, idTipFirmRevAnexoAnt, idTipFirmAprobAnexoAnt, idPersonalAlmacenAnexoAnt, idPersonalAnexoAnt As Integer
        Dim ObservacionesAnt, UbicacionPedidoAnt As String

        Try
            dtAnexo = fichasGeneral.EjecutarSelect("SELECT * FROM PedVentaAnexo WHERE idPedVenta=" & idPedVenta)

            If dtAnexo.Rows.Count > 0 Then
                ' Despite the Ant suffix, this is the new annex key, not the key of the source
                ' row.
                idPedVentAnexoAnt = fichasGeneral.CalcularIdMaximo("PedVentaAnexo")

                If Not IsDBNull(dtAnexo.Rows(0).Item("idTipFirmReal")) Then
                    idTipFirmRealAnexoAnt = dtAnexo.Rows(0).Item("idTipFirmReal")
                Else
                    idTipFirmRealAnexoAnt = 0
                    StrErrDup = StrErrDup & " - No ha podido copiarse la Firma Real del pedido inicial - Anexo       " & vbCrLf

                End If

                If Not IsDBNull(dtAnexo.Rows(0).Item("idTipFirmRev")) Then
                    idTipFirmRevAnexoAnt = dtAnexo.Rows(0).Item("idTipFirmRev")
                Else
                    idTipFirmRevAnexoAnt = 0
                    StrErrDup = StrErrDup & " - No ha podido copiarse la Firma de Revisión del pedido inicial - Anexo       " & vbCrLf

                End If

                If Not IsDBNull(dtAnexo.Rows(0).Item("idTipFirmAprob")) Then
                    idTipFirmAprobAnexoAnt = dtAnexo.Rows(0).Item("idTipFirmAprob")
                Else
                    idTipFirmAprobAnexoAnt = 0
                    StrErrDup = StrErrDup & " - No ha podido copiarse la Firma de Aprobación del pedido inicial - Anexo       " & vbCrLf

                End If

                If Not IsDBNull(dtAnexo.Rows(0).Item("idPersonalAlmacen")) Then
                    idPersonalAlmacenAnexoAnt = dtAnexo.Rows(0).Item("idPersonalAlmacen")
                Else
                    ' A null warehouse person becomes -1, while the three signature ids above
                    ' default to 0.
                    idPersonalAlmacenAnexoAnt = -1
                    StrErrDup = StrErrDup & " - No ha podido copiarse el personal de almacén del pedido inicial - Anexo       " & vbCrLf

                End If

                dtUsuario = New DataTable

                ' This query uses the configuration access type and the form's idUsuario. With no
                ' matching user row, idPersonalAnexoAnt keeps the Integer default 0, and no
                ' warning is added.
                dtUsuario = fichasGeneral.EjecutarSelect("SELECT * FROM CFGUSUARIO WHERE IDCFGUSUARIO=" & idUsuario, Global.NEGGeneral.General.tipoAcceso.Configuracion)

                If dtUsuario.Rows.Count > 0 Then
                    If Not IsDBNull(dtUsuario.Rows(0).Item("idPersonal")) Then
                        idPersonalAnexoAnt = dtUsuario.Rows(0).Item("idPersonal")
                    Else
                        idPersonalAnexoAnt = -1
                        StrErrDup = StrErrDup & " - No ha podido asignarse el personal realizador del pedido inicial - Anexo       " & vbCrLf

                    End If
                End If

                ' EnviadoCliente is read into Enviadohx2004 and EnviadoComercial into
                ' Enviadohx2007. The INSERT below writes each value back to its own column.
                If Not IsDBNull(dtAnexo.Rows(0).Item("EnviadoCliente")) Then
                    Enviadohx2004 = dtAnexo.Rows(0).Item("EnviadoCliente")
                Else
                    Enviadohx2004 = 0
                    StrErrDup = StrErrDup & " - No ha podido copiarse Enviado Cliente del pedido inicial - Anexo       " & vbCrLf

                End If

                If Not IsDBNull(dtAnexo.Rows(0).Item("EnviadoComercial")) Then
                    Enviadohx2007 = dtAnexo.Rows(0).Item("EnviadoComercial")
                Else
                    Enviadohx2007 = 0
                    StrErrDup = StrErrDup & " - No ha podido copiarse Enviado Comercial del pedido inicial - Anexo       " & vbCrLf

                End If

                If Not IsDBNull(dtAnexo.Rows(0).Item("Observaciones")) Then
                    ObservacionesAnt = dtAnexo.Rows(0).Item("Observaciones").ToString
                Else
                    ObservacionesAnt = ""
                    StrErrDup = StrErrDup & " - No ha podido copiarse las Observaciones del pedido inicial - Anexo       " & vbCrLf

                End If

                If Not IsDBNull(dtAnexo.Rows(0).Item("UbicacionPedido")) Then
                    UbicacionPedidoAnt = dtAnexo.Rows(0).Item("UbicacionPedido").ToString
                Else
                    UbicacionPedidoAnt = ""
                    StrErrDup = StrErrDup & " - No ha podido copiarse la Ubicación del pedido inicial - Anexo       " & vbCrLf

                End If

                ' The column list and the value list must stay aligned by position:
                ' EnviadoComercial takes Enviadohx2007, and EnviadoCliente takes Enviadohx2004
                ' last. The result of the insert is not checked.
                fichasGeneral.EjecutarSQL("INSERT INTO PedVentaAnexo " & _
                    "(idPedVentaAnexo, idPedVenta, idTipFirmReal, idTipFirmRev, idTipFirmAprob, " & _
                    "Observaciones, idPersonal, UbicacionPedido, " & _
                    "EnviadoComercial, idPersonalAlmacen, EnviadoCliente) VALUES (" & _
                    idPedVentAnexoAnt & ", " & idPVNuevo & ", " & idTipFirmRealAnexoAnt & ", " & idTipFirmRevAnexoAnt & ", " & idTipFirmAprobAnexoAnt & ", '" & Replace(ObservacionesAnt, "'", "''") & _
                    "', " & idPersonalAnexoAnt & ", '" & Replace(UbicacionPedidoAnt, "'", "''") & "', " & Enviadohx2007 & ", " & idPersonalAlmacenAnexoAnt & ", " & _
                    Enviadohx2004 & ") ")

            End If

        Catch ex As Exception
            ' Errors here show their own message, and duplicarPedido then goes on to its closing
            ' message and the grid refresh.
            MessageBox.Show(ex.Message, "duplicarAnexo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
End Class
