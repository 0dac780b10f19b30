' Lets the user pick work orders in a grid and turn them into sales delivery notes, then updates
' the records that depend on them. The load handler registers one process command, looks up the
' destination configuration id and fills the grid. The overridden EjecutarProceso joins the
' selected idOrdenTrabajo values into a comma-separated list that every later step reuses.
' Generation runs only after comprobarAllNSeries confirms serial coverage, and it is followed by
' status updates on work orders, sales orders and order lines, then by linking serial rows to the
' new note lines. Each helper shows its own exceptions in a message box instead of rethrowing
' them, so the remaining steps still run.
Imports System.Data
Public Class EA_OrdenTrabajoAlbaran_T_General

    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid


    ''' <summary>
    ''' Shared query helper that runs every SELECT and UPDATE in this form.
    ''' </summary>
    Dim NegFichas As New NEGFichas.General
    Dim DtCliDomicilio As New DataTable 'Guardara los datos de Domicilio del Cliente
    Dim DtLineas As New DataTable 'Guardara las lineas de esta Orden de Trabajo
    Dim DtAlLin As New DataTable 'Guardara los datos de Cabeceras de Albaranes (UltimoAlbaran) creados

    Dim idAlVenta As Integer 'guardara el Id de la cabecera de Albaran recien creado
    Dim idAlVentaLin As Integer 'guardara el Id de la linea de Albaran recien creada
    Dim idCabOri As Integer 'Guardara el Id de la cabecera de la Orden de Trabajo Origen
    Dim idLinOri As Integer 'Guardara el Id de la linea de la Orden de Trabajo Origen
    ''' <summary>
    ''' Filled once on load and passed to the note generation object on each run.
    ''' </summary>
    Dim idCfgCampoDest As Integer 'Guardara el Id del Destino (Almcoenara el Id del  Grdi de AlVenta)
    Dim idCabeceraNuevo As Integer 'Guardara el Id de la cabecera anterior para ejecutar la asignacion de Numero de serie
    Dim cadenaidLineas As String

    Dim cadenaSQL As String
    Dim dtRegistrosPorAgrupacion As New DataTable

    Dim negFichaFinanciero As New NEGFichas.Financiero
    ''' <summary>
    ''' Built anew on each run, with the variant chosen by whichever radio button is checked.
    ''' </summary>
    Dim negFinanciero As NEGPrilaLin.OrdenTrabajoAlbaran
    ''' <summary>
    ''' Filled by comprobarAllNSeries and shown by EjecutarProceso when the serial check fails.
    ''' </summary>
    Dim MsgNSeries As String

    Public Sub New()

        Try
            InitializeComponent()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CONSTRUCTOR", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub

    Private Sub EA_AlVenta_T_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            tipoPantalla = enumTipoPantalla.T_General
            ControlAlmacen = False

            ' This is the first item added, so index 0 on the next line refers to it.
            CmBtnEjecutarProceso.Items.Add("Generar Albaranes")
            CmBtnEjecutarProceso.Items(0).Name = "ActualizarDatos"

            'Obtenemos el id de la de destino

            idCfgCampoDest = NegFichas.EjecutarSelect("SELECT idCfgCampo  FROM  CfgCampo " & _
                                " WHERE NombreInterno='opAlVenta_T_General'", NEGGeneral.General.tipoAcceso.Configuracion).Rows(0).Item(0).ToString


            ' Builds the grid's stored procedure name from this form's Name, so the procedure must
            ' be named "PEA_" followed by that name.
            NombreProc = "EXEC PEA_" & Me.Name

            RefrescarGrid()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EA_AlVenta_T_General_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub

    Public Overrides Sub EjecutarProceso(ByVal Caso As String)
        ' The base implementation runs before dtFilasSeleccionadas is read.
        MyBase.EjecutarProceso(Caso)
        Dim ListaOrdenTrabajo As String = ""
        Dim comprobacion As Boolean
        If dtFilasSeleccionadas.Rows.Count > 0 Then
            For Each fila As DataRow In dtFilasSeleccionadas.Rows
                ' Each id is followed by a comma; for example, ids 5 and 9 give "5,9,".
                ListaOrdenTrabajo += fila("idOrdenTrabajo").ToString & ","
            Next
            ' Drops the trailing comma, giving "5,9". The Count > 0 guard keeps the length at
            ' least one, so Substring never gets a negative length.
            ListaOrdenTrabajo = ListaOrdenTrabajo.Substring(0, ListaOrdenTrabajo.Length - 1)
            comprobacion = comprobarAllNSeries(ListaOrdenTrabajo)

            If comprobacion = True Then
                ' Replaces the grid selection with one row per work-order line, carrying header
                ' columns and the material's idAlmacen. The outer joins keep lines that have no
                ' material or no warehouse row. A material stocked in several warehouses yields
                ' one row per warehouse.
                dtFilasSeleccionadas = NegFichas.EjecutarSelect("SELECT  OrdenTrabajo.*,OrdenTrabajoLin.*,MatAlmacen.idAlmacen " & _
                " FROM  MatAlmacen RIGHT OUTER JOIN " & _
                "     Material ON MatAlmacen.idMaterial = Material.idMaterial RIGHT OUTER JOIN " & _
                "     OrdenTrabajo INNER JOIN " & _
                "     OrdenTrabajoLin ON OrdenTrabajo.idOrdenTrabajo = OrdenTrabajoLin.idOrdenTrabajo ON Material.idMaterial = OrdenTrabajoLin.idMaterial " & _
                " WHERE OrdenTrabajo.IDOrdenTrabajo IN (" & ListaOrdenTrabajo & ")", NEGGeneral.General.tipoAcceso.Empresa)


                ' The radio buttons differ only in the integer passed before the final argument:
                ' -1, 0 or 1.
                If rbDefecto.Checked Then
                    negFinanciero = New NEGPrilaLin.OrdenTrabajoAlbaran("OrdenTrabajo", "OrdenTrabajoLin", "OrdenTrabajoAnexo", "AlVenta", "AlVentaLin", "AlVentaAnexo", "TipAgruparAlbCli", dtFilasSeleccionadas, idCfgCampoDest, -1, False)
                ElseIf rbFinanciero.Checked Then
                    negFinanciero = New NEGPrilaLin.OrdenTrabajoAlbaran("OrdenTrabajo", "OrdenTrabajoLin", "OrdenTrabajoAnexo", "AlVenta", "AlVentaLin", "AlVentaAnexo", "TipAgruparAlbCli", dtFilasSeleccionadas, idCfgCampoDest, 0, False)
                ElseIf rbCliente.Checked Then
                    negFinanciero = New NEGPrilaLin.OrdenTrabajoAlbaran("OrdenTrabajo", "OrdenTrabajoLin", "OrdenTrabajoAnexo", "AlVenta", "AlVentaLin", "AlVentaAnexo", "TipAgruparAlbCli", dtFilasSeleccionadas, idCfgCampoDest, 1, False)
                End If
                ' Note generation must run before ActualizarAlVentaLinNSerie, because that step
                ' links serial rows to note lines that must already exist.
                negFinanciero.EjecutarProceso()

                actualizarEstadoOrdenTrabajo(ListaOrdenTrabajo)

                actualizarEstadoPedidoVenta(ListaOrdenTrabajo)

                actualizarEstadoPedidoVentaLinea(ListaOrdenTrabajo)

                ActualizarAlVentaLinNSerie(ListaOrdenTrabajo)

                RefrescarDatos()
            Else
                MessageBox.Show(MsgNSeries, "Generar Albarán Venta - Operación Cancelada", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Else
            MessageBox.Show("Debe seleccionar alguna línea", "Ejecutar Proceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub
    Private Sub actualizarEstadoOrdenTrabajo(ByVal pcadenaCabeceras As String)
        Try
            ' Sets the status of every listed work order to 2.
            cadenaSQL = "UPDATE OrdenTrabajo SET idTipEstadoOrdenTrabajo=2 WHERE idOrdenTrabajo IN (" & pcadenaCabeceras & ")"
            NegFichas.EjecutarSQL(cadenaSQL, NEGGeneral.General.tipoAcceso.Empresa)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "actualizarEstadoOrdenTrabajo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub actualizarEstadoPedidoVenta(ByVal pcadenaCabeceras As String)
        Try
            ' Updates each sales order header reached through the listed work orders' lines. Lines
            ' with no idPedVentaLinea drop out of the inner join and change nothing.
            cadenaSQL = " UPDATE PedVenta " & _
                        " SET IDTIPESTADOPEDVENTA=2 " & _
                        " FROM OrdenTrabajoLin INNER JOIN " & _
                        "	PedVentaLinea ON OrdenTrabajoLin.idPedVentaLinea = PedVentaLinea.idPedVentaLinea INNER JOIN " & _
                        "	PedVenta ON PedVentaLinea.idPedVenta = PedVenta.idPedVenta " & _
                        " WHERE OrdenTrabajoLin.IDOrdenTrabajo IN (" & pcadenaCabeceras & ")"
            NegFichas.EjecutarSQL(cadenaSQL, NEGGeneral.General.tipoAcceso.Empresa)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "actualizarEstadoPedidoVenta", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub actualizarEstadoPedidoVentaLinea(ByVal pcadenaCabeceras As String)
        Try
            ' Marks each linked order line as fully served. CantServida takes the work-order
            ' line's quantity and CantPteServir becomes 0; for example, Cantidad 3 gives
            ' CantServida 3 and CantPteServir 0, whatever the ordered amount was.
            cadenaSQL = "UPDATE PedVentaLinea " & _
                        " SET IDTIPESTADOPEDVENTALINEA=2, " & _
                        "    CantServida=OrdenTrabajoLin.Cantidad, " & _
                        "    CantPteServir=0 " & _
                        " FROM  OrdenTrabajoLin INNER JOIN " & _
                        "	PedVentaLinea ON OrdenTrabajoLin.idPedVentaLinea = PedVentaLinea.idPedVentaLinea INNER JOIN " & _
                        "	PedVenta ON PedVentaLinea.idPedVenta = PedVenta.idPedVenta " & _
                        " WHERE OrdenTrabajoLin.IDOrdenTrabajo IN (" & pcadenaCabeceras & ")"
            NegFichas.EjecutarSQL(cadenaSQL, NEGGeneral.General.tipoAcceso.Empresa)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "actualizarEstadoPedidoVentaLinea", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub BtnRecargar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRecargar.Click
        ' Repeats the grid fill done on load, then sizes the columns to their content.
        NombreProc = "EXEC PEA_" & Me.Name
        RefrescarGrid()
        GV.BestFitColumns()
    End Sub

    ''' <summary>
    ''' Returns True when every line of the listed work orders whose material is serial-managed has
    ''' exactly as many AlVentaLinNSerie rows with Cantidad=1 as its own Cantidad. For example, a
    ''' line with quantity 3 and only 2 such rows makes the result False and adds that line to
    ''' MsgNSeries.
    ''' </summary>
    Private Function comprobarAllNSeries(ByVal cadena As String) As Boolean
        Try
            Dim dtOTL As New DataTable
            Dim flag As Boolean = True
            ' Cleared first so text from an earlier run cannot be shown again.
            MsgNSeries = ""

            dtOTL = NegFichas.EjecutarSelect("SELECT * FROM OrdenTrabajoLin WHERE idOrdenTrabajo IN (" & cadena & ") ", NEGGeneral.General.tipoAcceso.Empresa)
            ' With no lines, flag stays True and the check passes.
            If dtOTL.Rows.Count > 0 Then
                Dim cont As Integer = 0
                Dim i As Integer

                For i = 0 To dtOTL.Rows.Count - 1
                    Dim idOTL As Integer
                    Dim idMat As Integer
                    Dim gestionNSerie As Boolean
                    Dim cantidad As Integer
                    Dim cantidadOTL As Integer

                    idOTL = dtOTL.Rows(i)("idOrdenTrabajoLin")

                    ' A null material becomes 0, which comprobarGNSerie treats as not
                    ' serial-managed.
                    If IsDBNull(dtOTL.Rows(i)("idMaterial")) = False Then
                        idMat = dtOTL.Rows(i)("idMaterial")
                    Else
                        idMat = 0
                    End If

                    gestionNSerie = comprobarGNSerie(idOTL, idMat)

                    If gestionNSerie = True Then

                        cantidad = dtOTL.Rows(i)("Cantidad")

                        Dim dtNSeries As New DataTable
                        ' Only serial rows whose Cantidad is exactly 1 are counted.
                        dtNSeries = NegFichas.EjecutarSelect("SELECT COUNT(*) as Cantidad FROM AlVentaLinNSerie WHERE idOrdenTrabajoLin=" & idOTL & " AND Cantidad=1 ", NEGGeneral.General.tipoAcceso.Empresa)

                        If dtNSeries.Rows.Count > 0 Then
                            cantidadOTL = dtNSeries.Rows(0)("Cantidad")
                        Else
                            cantidadOTL = 0
                        End If

                        ' Any mismatch counts, whether there are fewer or more serial rows than
                        ' units.
                        If cantidadOTL <> cantidad Then
                            ' The heading is written only once, before the first offending line.
                            If cont = 0 Then
                                MsgNSeries = "Las siguientes lineas de las O.T. no tienen asociadas todas las NSeries: " & vbNewLine & vbNewLine
                            End If

                            Dim dtOT As New DataTable
                            Dim NumOfi As String
                            ' Looks up the work order's NumOficial for the message; it is left
                            ' empty when the lookup finds no row.
                            dtOT = NegFichas.EjecutarSelect("SELECT * FROM OrdenTrabajo INNER JOIN OrdenTrabajoLin ON OrdenTrabajo.idOrdenTrabajo=OrdenTrabajoLin.idOrdenTrabajo WHERE OrdenTrabajoLin.idOrdenTrabajoLin=" & idOTL, NEGGeneral.General.tipoAcceso.Empresa)
                            If dtOT.Rows.Count > 0 Then
                                NumOfi = dtOT.Rows(0)("NumOficial").ToString
                            Else
                                NumOfi = ""
                            End If

                            MsgNSeries = MsgNSeries & "Nº Orden T.: " & NumOfi & " Nº Linea: " & idOTL & " Material: " & dtOTL.Rows(i)("desLinea").ToString & vbNewLine
                            flag = False

                            cont = cont + 1
                        End If


                    End If

                Next


                ' The closing instruction is added only when at least one line was listed.
                If MsgNSeries <> "" Then
                    MsgNSeries = MsgNSeries & vbNewLine & "Revise las O.T. y vuelva a intentarlo."
                End If
            End If

            Return flag

        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarAllNSeries", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

    Private Function comprobarGNSerie(ByVal idOTL As Integer, ByVal idMat As Integer) As Boolean
        Try
            ' Both 0 and -1 mean there is no material, so the line needs no serial numbers.
            If idMat <> 0 And idMat <> -1 Then
                Dim dtGSM As New DataTable
                ' A material counts as serial-managed if any of its warehouse rows has
                ' GESTIONNUMSERIE=1.
                dtGSM = NegFichas.EjecutarSelect("SELECT * FROM MATERIAL INNER JOIN MATALMACEN ON MATERIAL.IDMATERIAL=MATALMACEN.IDMATERIAL WHERE MATERIAL.IDMATERIAL=" & idMat & " AND MATALMACEN.GESTIONNUMSERIE=1 ", NEGGeneral.General.tipoAcceso.Empresa)

                If dtGSM.Rows.Count > 0 Then
                    Return True
                Else
                    Return False
                End If

            Else
                Return False
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarGNSerie", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' On an error the line is treated as not serial-managed, so it is skipped in the count
            ' check.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Links every delivery note line whose work-order line still has serial rows with no note
    ''' line. The UPDATE fills only the serial rows of that work-order line that have no note line
    ''' yet. If one work-order line produced several note lines, the first one processed takes them.
    ''' </summary>
    Private Sub ActualizarAlVentaLinNSerie(ByVal cadena As String)
        Try
            Dim dtAlVentaLin As New DataTable

            ' The query does not use the cadena argument. It picks up note lines for any
            ' work-order line that still has unlinked serial rows.
            dtAlVentaLin = NegFichas.EjecutarSelect("SELECT * FROM ALVENTALIN WHERE IDORDENTRABAJOLIN IN " & _
                                                    "   (SELECT IDORDENTRABAJOLIN FROM ALVENTALINNSERIE WHERE IDALVENTALIN IS NULL) ", NEGGeneral.General.tipoAcceso.Empresa)
            If dtAlVentaLin.Rows.Count > 0 Then
                Dim i As Integer
                Dim idAlVentaLin As Integer
                Dim idOTL As Integer


                ' The UPDATE for a later note line of the same work-order line finds no null rows
                ' left, so it changes nothing.
                For i = 0 To dtAlVentaLin.Rows.Count - 1
                    Dim sent As String
                    idAlVentaLin = dtAlVentaLin.Rows(i)("idAlVentaLin")
                    idOTL = dtAlVentaLin.Rows(i)("idOrdenTrabajoLin")

                    sent = "UPDATE ALVENTALINNSERIE SET IDALVENTALIN=" & idAlVentaLin & " WHERE IDORDENTRABAJOLIN=" & idOTL & " AND IDALVENTALIN IS NULL"
                    NegFichas.EjecutarSQL(sent, NEGGeneral.General.tipoAcceso.Empresa)
                Next
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ActualizarAlVentaLinNSerie", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class
