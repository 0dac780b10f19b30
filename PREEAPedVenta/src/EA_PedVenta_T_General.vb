' Hands the grid rows the user ticked to NEGPrilaLin.Ventas, together with the PedVenta and
' AlVenta table names, and then brings the order data into line with what it wrote. The grid is
' filled by a stored procedure named after the form, and ticking a row can open a serial number
' dialog that writes the valid quantity back into the row. Running the process follows a fixed
' order: the base call, then decimal clean-up and a warehouse check, then the Ventas run. After
' that come line states, header states, project inheritance, stock recalculation and linking
' orphan serial rows to delivery lines. The steps share dtFilasSeleccionadas, negFinanciero and
' strErrAlm, and all SQL goes through negocioFichas against either the company or the
' configuration database.
Imports NEGPrilaLin
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Columns
Imports PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid
Imports PREAsignacionProyectos
Public Class EA_PedVenta_T_General
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid
#Region "Variables del Formulario"
    ''' <summary>
    ''' Runs every SELECT and UPDATE in this form, with each call choosing the company (Empresa) or
    ''' configuration (Configuracion) database.
    ''' </summary>
    Dim negocioFichas As New NEGFichas.General
    Dim nggeneral As New NEGGeneral.General
    Dim DtLinPed As New DataTable
    Dim DtPedLin As New DataTable
    Dim idPedVenta As Integer
    Dim idPedVentaLin As Integer
    Dim negAlmacen As New NEGFichas.Almacen
    Dim dtAlmacen As New DataTable
    ''' <summary>
    ''' The idCfgCampo for NombreInterno 'opAlVenta_T_General', read once at load and passed to
    ''' every Ventas constructor; it stays 0 if that lookup fails.
    ''' </summary>
    Dim idCfgCampoDest As Integer
    Dim cadenaSQL As String
    ''' <summary>
    ''' Message built by ComprobarAlmacenes and shown by EjecutarProceso when the warehouse check
    ''' fails.
    ''' </summary>
    Dim strErrAlm As String
    ''' <summary>
    ''' Replaced on each run with the Ventas object for the chosen grouping option;
    ''' EstadoLineasPedido later reads its inserted line ids through a cast to PrilaLin.
    ''' </summary>
    Dim negFinanciero As NEGPrilaLin.Ventas
    ''' <summary>
    ''' The company parameter SNEGCV converted to Boolean at load and handed to Ventas on each run.
    ''' </summary>
    Dim tipStock As Boolean
#End Region
#Region " Windows Form Designer generated code "
    ''' <summary>
    ''' A failure in InitializeComponent is only reported in a message box, so the form is still
    ''' created and may be missing designer-built controls.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Try
            'This call is required by the Windows Form Designer.
            InitializeComponent()
            'Add any initialization after the InitializeComponent() call
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CONSTRUCTOR", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region
    Private Sub EA_PedVenta_T_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            tipoPantalla = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.enumTipoPantalla.Normal
            ControlAlmacen = True

            'Añadimos el proceso que se va a ejecutar
            CmBtnEjecutarProceso.Items.Add("Generar Albaranes")
            ' The one process entry gets the item Name "ActualizarDatos" while the user sees the
            ' text "Generar Albaranes".
            CmBtnEjecutarProceso.Items(0).Name = "ActualizarDatos"
            'Cargamos el procedimiento
            NombreProc = "EXEC PEA_" & Me.Name

            ' Must come after NombreProc is set, so that the grid loads from "EXEC PEA_" followed
            ' by the form's Name.
            RefrescarGrid()
            GV.BestFitColumns()
            'Recogemos el código del campo destino
            idCfgCampoDest = negocioFichas.EjecutarSelect("SELECT idCfgCampo  FROM  CfgCampo  WHERE NombreInterno='opAlVenta_T_General'", NEGGeneral.General.tipoAcceso.Configuracion).Rows(0).Item(0)
            tipStock = negocioFichas.EjecutarSelect("SELECT Valor  FROM  CfgParametro  WHERE RefParametro='SNEGCV'", NEGGeneral.General.tipoAcceso.Empresa).Rows(0).Item(0)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EA_PedVenta_T_General_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Public Overrides Sub EjecutarProceso(ByVal Caso As String)
        ' The base implementation runs first, and dtFilasSeleccionadas is only read after it
        ' returns.
        MyBase.EjecutarProceso(Caso)
        Try
            If dtFilasSeleccionadas.Rows.Count > 0 Then
                ' Rewrites CantidadValida in place before Ventas sees the rows, turning a value
                ' such as "2.5" into "2,5".
                dtFilasSeleccionadas = comprobarFilasSel(dtFilasSeleccionadas)

                ' Nothing is written to the database unless every stock-managed material in the
                ' selection has a warehouse.
                Dim controlAlm As Boolean = ComprobarAlmacenes(dtFilasSeleccionadas)
                If controlAlm = True Then
                    'Instanciamos la clase de Financiero
                    If rbDefecto.Checked Then
                        ' The three options differ only in the extra argument after
                        ' idCfgCampoDest: Defecto passes none, Financiero passes 0 and Cliente
                        ' passes 1.
                        negFinanciero = New Ventas("PedVenta", "PedVentaLinea", "PedVentaAnexo", "AlVenta", "AlVentaLin", "AlVentaAnexo", "TipAgruparPedCli", dtFilasSeleccionadas, idCfgCampoDest, tipStock, idUsuario, Today.Date)
                    ElseIf rbFinanciero.Checked Then
                        negFinanciero = New Ventas("PedVenta", "PedVentaLinea", "PedVentaAnexo", "AlVenta", "AlVentaLin", "AlVentaAnexo", "TipAgruparPedCli", dtFilasSeleccionadas, idCfgCampoDest, 0, tipStock, idUsuario, Today.Date)
                    ElseIf rbCliente.Checked Then
                        negFinanciero = New Ventas("PedVenta", "PedVentaLinea", "PedVentaAnexo", "AlVenta", "AlVentaLin", "AlVentaAnexo", "TipAgruparPedCli", dtFilasSeleccionadas, idCfgCampoDest, 1, tipStock, idUsuario, Today.Date)
                    End If
                    negFinanciero.EjecutarProceso()
                    ' EstadoLin must run before EstadoCab, because the header state is computed
                    ' from the line states that EstadoLin has just stored.
                    EstadoLin()
                    EstadoCab()
                    ' The object is not kept, so only the work done by the HerenciaPry constructor
                    ' with the selected rows and the two line table names takes effect.
                    Dim HerenciaP As New HerenciaPry(dtFilasSeleccionadas, "PedVentaLinea", "AlVentaLin")
                    RecalcularStockMatAnexo(dtFilasSeleccionadas)
                    ' Comes after the Ventas run, so that the AlVentaLin rows it looks up by
                    ' idPedVentaLinea already exist.
                    ComprobarAlVentaLinNSerie()
                    RefrescarDatos()
                Else
                    ' Once the check has started, strErrAlm holds at least its header text, so a
                    ' failed check always shows a message here, even when it failed on an
                    ' exception.
                    If strErrAlm <> "" Then
                        MessageBox.Show(strErrAlm, "Operación Cancelada", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                End If
            Else
                MessageBox.Show("Debe seleccionar alguna línea", "Ejecutar Proceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EjecutarProceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Obtenemos todos los objetos financieros creados en la generación de albaranes y recogemos una cadena con los números
    ''' de línea de pedido afectadas para cambiar su estado.
    ''' </summary>
    Private Sub EstadoLineasPedido()
        Try
            ' The empty check keeps the statement from being sent with an empty IN () list; the
            ' list is pasted straight into the SQL text.
            If CType(negFinanciero, NEGPrilaLin.PrilaLin).cadenaidLineasInsertadas <> "" Then
                cadenaSQL = " UPDATE PedVentaLinea " & _
                            " SET idTipEstadoPedVentaLinea = 1 " & _
                            " WHERE (idPedVentaLinea IN( " & CType(negFinanciero, NEGPrilaLin.PrilaLin).cadenaidLineasInsertadas & " ) )"
                negocioFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.Empresa)
            End If
        Catch ex As Exception
            MessageBox.Show("LINEA NUMERO: " & vbNewLine & ex.Message, "EstadoLineasPedido", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Sets each selected line's state from the stored quantities: CantPteServir above 0 but below
    ''' Cantidad gives 1, and CantPteServir equal to 0 gives 2. With Cantidad 10, a pending 4 gives
    ''' 1, a pending 0 gives 2, and a pending 10 leaves the state as it was. The quantities are read
    ''' again from PedVentaLinea, not from the grid, so the values Ventas just updated are used.
    ''' </summary>
    Private Sub EstadoLin()
        If dtFilasSeleccionadas.Rows.Count > 0 Then
            Dim idLin As Integer
            Dim dtLinea As DataTable
            Dim cantidad, cantidadSer, cantPteServir As Double
            For j As Integer = 0 To dtFilasSeleccionadas.Rows.Count - 1
                idLin = CInt(dtFilasSeleccionadas.Rows(j).Item("idPedVentaLinea"))
                dtLinea = negocioFichas.EjecutarSelect("SELECT * FROM PedVentaLinea WHERE idPedVentaLinea=" & idLin, NEGGeneral.General.tipoAcceso.Empresa)
                If dtLinea.Rows.Count > 0 Then
                    cantidad = CDbl(dtLinea.Rows(0).Item("Cantidad"))
                    cantidadSer = CDbl(dtLinea.Rows(0).Item("CantPteServir"))
                    ' Despite its name, cantPteServir receives the CantServida column; the
                    ' decision below uses only Cantidad and CantPteServir.
                    cantPteServir = CDbl(dtLinea.Rows(0).Item("CantServida"))
                    If cantidadSer > 0 And cantidadSer < cantidad Then
                        'Actualizamos el estado de la línea de pedido
                        negocioFichas.EjecutarSQL("UPDATE PedVentaLinea SET idTipEstadoPedVentaLinea=1 WHERE idPedVentaLinea=" & idLin, NEGGeneral.General.tipoAcceso.Empresa)
                    ElseIf cantidadSer = 0 Then
                        'Actualizamos el estado de la línea de pedido
                        negocioFichas.EjecutarSQL("UPDATE PedVentaLinea SET idTipEstadoPedVentaLinea=2 WHERE idPedVentaLinea=" & idLin, NEGGeneral.General.tipoAcceso.Empresa)
                    End If
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Recomputes the header state of each order that owns a selected line by counting the states
    ''' of all its lines, including lines that were not selected. An order that appears in several
    ''' selected rows is simply recalculated again with the same result.
    ''' </summary>
    Private Sub EstadoCab()
        If dtFilasSeleccionadas.Rows.Count > 0 Then
            Dim dtLin As DataTable
            Dim idPedVent, y, pteFac, parcFac, Fac, i As Integer
            Dim estado As String
            For s As Integer = 0 To dtFilasSeleccionadas.Rows.Count - 1
                idPedVent = CInt(dtFilasSeleccionadas.Rows(s).Item("idPedVenta"))
                dtLin = negocioFichas.EjecutarSelect("SELECT idTipEstadoPedVentaLinea FROM PedVentaLinea WHERE idPedVenta=" & idPedVent, NEGGeneral.General.tipoAcceso.Empresa)
                If dtLin.Rows.Count > 0 Then
                    pteFac = 0
                    parcFac = 0
                    Fac = 0
                    y = 0
                    estado = ""
                    For i = 0 To dtLin.Rows.Count - 1
                        Select Case CInt(dtLin.Rows(i).Item("idTipEstadoPedVentaLinea"))
                            Case 0
                                pteFac += 1
                            Case 1
                                parcFac += 1
                            Case 2
                                Fac += 1
                            Case 3
                                y += 1
                        End Select
                    Next
                    ' Only one of these five conditions can hold, because the first needs parcFac
                    ' > 0 and the rest need parcFac = 0. For example, line states {0,2,2} give
                    ' pteFac 1 and Fac 2, which means "PARCIALMENTE PEDIDO" and header state 1.
                    ' States {2,2} give "TOTALMENTE PEDIDO" and state 2. States {3} alone give
                    ' state 1. Lines in state 3 mixed with 0, 1 or 2 do not change the outcome.
                    If parcFac > 0 Then
                        estado = "PARCIALMENTE PEDIDO"
                    End If
                    If pteFac > 0 And Fac = 0 And parcFac = 0 Then
                        estado = "NO PEDIDO"
                    End If
                    If pteFac > 0 And Fac > 0 And parcFac = 0 Then
                        estado = "PARCIALMENTE PEDIDO"
                    End If
                    If pteFac = 0 And Fac > 0 And parcFac = 0 Then
                        estado = "TOTALMENTE PEDIDO"
                    End If
                    If pteFac = 0 And Fac = 0 And parcFac = 0 And y > 0 Then
                        estado = "PARCIALMENTE PEDIDO"
                    End If
                    ' When no rule matched, for example when every line has a state outside 0 to
                    ' 3, estado stays "" and the header is left untouched.
                    Select Case estado
                        Case "NO PEDIDO"
                            negocioFichas.EjecutarSQL("UPDATE PedVenta SET idTipEstadoPedVenta=0 WHERE idPedVenta=" & idPedVent, NEGGeneral.General.tipoAcceso.Empresa)
                        Case "PARCIALMENTE PEDIDO"
                            negocioFichas.EjecutarSQL("UPDATE PedVenta SET idTipEstadoPedVenta=1 WHERE idPedVenta=" & idPedVent, NEGGeneral.General.tipoAcceso.Empresa)
                        Case "TOTALMENTE PEDIDO"
                            negocioFichas.EjecutarSQL("UPDATE PedVenta SET idTipEstadoPedVenta=2 WHERE idPedVenta=" & idPedVent, NEGGeneral.General.tipoAcceso.Empresa)
                    End Select
                Else
                    ' An order with no lines left is reset to header state 0.
                    negocioFichas.EjecutarSQL("UPDATE PedVenta SET idTipEstadoPedVenta=0 WHERE idPedVenta=" & idPedVent, NEGGeneral.General.tipoAcceso.Empresa)
                End If
            Next
        End If
    End Sub
    Private Sub BtnRecargar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRecargar.Click
        ' Repeats the grid setup from the Load handler, so a reload rebuilds the procedure call
        ' and refits the columns in the same way.
        NombreProc = "EXEC PEA_" & Me.Name
        RefrescarGrid()
        GV.BestFitColumns()
    End Sub

    ''' <summary>
    ''' The table is a reference, so the caller's rows are changed in place, and the same instance
    ''' is returned.
    ''' </summary>
    Private Function comprobarFilasSel(ByVal dtFilasSeleccionadas As DataTable) As DataTable
        'Cambiamos el punto del Double por coma para que no de problema
        If dtFilasSeleccionadas.Rows.Count > 0 Then
            Dim strCantVal As String
            For i As Integer = 0 To dtFilasSeleccionadas.Rows.Count - 1
                strCantVal = dtFilasSeleccionadas.Rows(i).Item("CantidadValida").ToString
                strCantVal = Replace(strCantVal, ".", ",")
                dtFilasSeleccionadas.Rows(i).Item("CantidadValida") = strCantVal
            Next
        End If

        Return dtFilasSeleccionadas
    End Function

    Private Sub RecalcularStockMatAnexo(ByVal dtFilasSeleccionadas As DataTable)

        If dtFilasSeleccionadas.Rows.Count > 0 Then
            Dim idMater As Integer
            For j As Integer = 0 To dtFilasSeleccionadas.Rows.Count - 1
                ' The material id is compared as text, so null, -1 and 0 are all skipped as "no
                ' material". A material that appears on several rows is recalculated once per row.
                If Not IsDBNull(dtFilasSeleccionadas.Rows(j).Item("idMaterial")) And dtFilasSeleccionadas.Rows(j).Item("idMaterial").ToString <> "-1" And dtFilasSeleccionadas.Rows(j).Item("idMaterial").ToString <> "0" Then
                    idMater = dtFilasSeleccionadas.Rows(j).Item("idMaterial")
                    nggeneral.recalcularStockActualMatAnexo(idMater)
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Only edits to the Seleccion checkbox column are handled. Every value is read through
    ''' sender.FocusedRowHandle, so the row being edited must be the focused row.
    ''' </summary>
    Private Sub GV_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GV.CellValueChanged
        Try
            If e.Column.Name = "colSeleccion" Then
                If CBool(GV.GetRowCellValue(sender.FocusedRowHandle, "Seleccion")) Then
                    Dim idMaterial As Integer = GV.GetRowCellValue(sender.FocusedRowHandle, "idMaterial")
                    Dim desMaterial As String = GV.GetRowCellValue(sender.FocusedRowHandle, "DesLinea").ToString
                    If idMaterial <> 0 And idMaterial <> -1 Then
                        Dim idAlmacen As Integer
                        Dim nomAlm As String
                        ' A null or blank warehouse becomes -1, and the MATALMACEN lookup for that
                        ' id is then expected to find no row, so no dialog opens.
                        If IsDBNull(GV.GetRowCellValue(sender.FocusedRowHandle, "idAlmacen")) Then
                            idAlmacen = -1
                            nomAlm = ""
                        ElseIf GV.GetRowCellValue(sender.FocusedRowHandle, "idAlmacen").ToString = "" Then
                            idAlmacen = -1
                            nomAlm = ""
                        Else
                            idAlmacen = GV.GetRowCellValue(sender.FocusedRowHandle, "idAlmacen")
                            nomAlm = GV.GetRowCellValue(sender.FocusedRowHandle, "NomAlmacen").ToString
                        End If

                        'Recogemos la cantidad que le pasamos al Form de NumeroSerie
                        Dim cantNeces As Integer = GV.GetRowCellValue(sender.FocusedRowHandle, "CantPteServir")

                        Dim idLinea As Integer = GV.GetRowCellValue(sender.FocusedRowHandle, "idPedVentaLinea")
                        Dim cantidadValida As Integer
                        If GV.GetRowCellValue(sender.FocusedRowHandle, "CantidadValida").ToString = "" Then
                            cantidadValida = 0
                        Else
                            cantidadValida = CInt(GV.GetRowCellValue(sender.FocusedRowHandle, "CantidadValida"))
                        End If
                        Dim dtaAddCNS As New DataTable
                        dtaAddCNS = negocioFichas.EjecutarSelect("SELECT * FROM MATALMACEN WHERE IDMATERIAL=" & idMaterial & " AND IDALMACEN=" & idAlmacen, NEGGeneral.General.tipoAcceso.Empresa)
                        If dtaAddCNS.Rows.Count > 0 Then
                            If CBool(dtaAddCNS.Rows(0).Item("GestionNumSerie")) = True Then
                                'NumeroSerie
                                Dim FRM_NS As New PRENSerie.FrmNSerie(idMaterial, desMaterial, idAlmacen, nomAlm, cantNeces, "GENERARALVENTA", idLinea)
                                ' The dialog is modal, so TMPaddCAsignar is read only after the
                                ' user closes it; the first row of that table is taken as the
                                ' quantity the dialog assigned.
                                FRM_NS.ShowDialog()
                                Dim dtaVerNS As New DataTable
                                dtaVerNS = negocioFichas.EjecutarSelect("SELECT * FROM TMPaddCAsignar", NEGGeneral.General.tipoAcceso.Empresa)
                                If dtaVerNS.Rows.Count > 0 Then

                                    cantidadValida = CInt(dtaVerNS.Rows(0).Item("CantidadValida"))

                                    ' A result of 0 unticks the row and clears its quantity, so a
                                    ' line with no serials assigned is not carried into the
                                    ' process.
                                    If cantidadValida = 0 Then
                                        GV.SetRowCellValue(sender.FocusedRowHandle, "Seleccion", False)
                                        GV.SetRowCellValue(sender.FocusedRowHandle, "CantidadValida", "")
                                    Else
                                        GV.SetRowCellValue(sender.FocusedRowHandle, "CantidadValida", cantidadValida)
                                    End If
                                Else
                                    ' When the dialog left TMPaddCAsignar empty, the row stays
                                    ' ticked but its quantity becomes 0.
                                    cantidadValida = 0
                                    GV.SetRowCellValue(sender.FocusedRowHandle, "CantidadValida", cantidadValida)
                                End If
                            End If
                        End If

                    End If
                Else
                    ' Unticking a row starts a check on every serial-managed warehouse of the
                    ' material, whichever warehouse the row used.
                    Dim idMaterial As Integer = GV.GetRowCellValue(sender.FocusedRowHandle, "idMaterial")
                    Dim desMaterial As String = GV.GetRowCellValue(sender.FocusedRowHandle, "DesLinea").ToString
                    If idMaterial <> 0 And idMaterial <> -1 Then
                        Dim idPedCompraLinea As Integer = CInt(GV.GetRowCellValue(sender.FocusedRowHandle, "idPedCompraLinea"))

                        Dim dtMatNS As New DataTable
                        dtMatNS = negocioFichas.EjecutarSelect("SELECT * FROM MATALMACEN WHERE IDMATERIAL=" & idMaterial & " AND GESTIONNUMSERIE=1", NEGGeneral.General.tipoAcceso.Empresa)
                        If dtMatNS.Rows.Count > 0 Then
                            If CBool(dtMatNS.Rows(0).Item("GestionNumSerie")) = True Then
                                Dim dtlNSerie As New DataTable
                                ' COUNT(*) always returns one row; this counts the material's
                                ' serials in state 0.
                                dtlNSerie = negocioFichas.EjecutarSelect("SELECT COUNT(*) AS NNSERIE FROM MATNSERIE WHERE IDMATERIAL=" & idMaterial & " AND IDTIPESTADONSERIE=0", NEGGeneral.General.tipoAcceso.Empresa)
                                If dtlNSerie.Rows.Count > 0 Then

                                    Dim n_nSerie As Integer = dtlNSerie.Rows(0).Item("NNSERIE")
                                    Dim dtlStock As New DataTable
                                    Dim StockActual As Integer = 0
                                    dtlStock = negocioFichas.EjecutarSelect("SELECT SUM(STOCK) AS STOCK FROM MATALMACEN WHERE IDMATERIAL=" & idMaterial & " AND GESTIONNUMSERIE=1", NEGGeneral.General.tipoAcceso.Empresa)
                                    If dtlStock.Rows.Count > 0 Then
                                        StockActual = CInt(dtlStock.Rows(0).Item("STOCK"))
                                    End If

                                    ' The removal dialog is offered only when there are more
                                    ' serials than stock. For example, 5 serials in state 0
                                    ' against a summed stock of 3 opens the "DAR_DE_BAJA" dialog
                                    ' with 5 and 3, and only if the user answers Yes.
                                    If n_nSerie > StockActual Then
                                        If MessageBox.Show("El material que ha deseleccionado, tiene asignados más NSeries que stock existente en los almacenes. " &
                            "A continuación de baja aquellos NSerie no disponibles.", "NSERIES", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                                            Dim FRM_NS As New PRENSerie.FrmNSerie(idMaterial, desMaterial, idPedCompraLinea, n_nSerie, StockActual, "DAR_DE_BAJA")
                                            FRM_NS.ShowDialog()
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "GV_CellValueChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    ''' <summary>
    ''' Links every AlVentaLinNSerie row that has no delivery line to the AlVentaLin with the
    ''' highest id for its order line, and marks it STOCKADO=1. It acts on every such row in the
    ''' table, not only on the lines selected in this run, and rows without idPedVentaLin are left
    ''' alone.
    ''' </summary>
    Private Sub ComprobarAlVentaLinNSerie()
        Dim dtNS As New DataTable
        Try
            dtNS = negocioFichas.EjecutarSelect("SELECT * FROM AlVentaLinNSerie WHERE idAlVentaLin IS NULL", NEGGeneral.General.tipoAcceso.Empresa)
            If dtNS.Rows.Count > 0 Then
                Dim idAlVentaLinNSerie, idPedVentaLin As Integer
                For j As Integer = 0 To dtNS.Rows.Count - 1
                    If Not IsDBNull(dtNS.Rows(j).Item("idAlVentaLinNSerie")) Then
                        idAlVentaLinNSerie = CInt(dtNS.Rows(j).Item("idAlVentaLinNSerie"))
                        If Not IsDBNull(dtNS.Rows(j).Item("idPedVentaLin")) Then
                            idPedVentaLin = CInt(dtNS.Rows(j).Item("idPedVentaLin"))
                            Dim dtLin As New DataTable
                            dtLin = negocioFichas.EjecutarSelect("SELECT * FROM AlVentaLin WHERE idPedVentaLinea=" & idPedVentaLin & " ORDER BY idAlVentaLin DESC", NEGGeneral.General.tipoAcceso.Empresa)
                            If dtLin.Rows.Count > 0 Then
                                Dim idLin, cantidad As Integer
                                idLin = CInt(dtLin.Rows(0).Item("idAlVentaLin"))
                                negocioFichas.EjecutarSQL("UPDATE AlVentaLinNSerie SET idAlVentaLin=" & idLin & ", STOCKADO=1 WHERE IDAlVentaLinNSerie=" & idAlVentaLinNSerie, NEGGeneral.General.tipoAcceso.Empresa)
                                cantidad = CInt(dtNS.Rows(j).Item("Cantidad"))
                            End If
                        End If
                    End If

                Next
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ComprobarAlVentaLinNSerie", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    ''' <summary>
    ''' Writes one stock movement for a serial leaving stock: a HisMovMat header of type 3 with the
    ''' text 'VENTA', and one HisMovMatLinea row pointing to it. Nothing is written unless the
    ''' serial row, its MatAlmacen stock and the AlVentaLin row all exist.
    ''' </summary>
    Public Sub datarHistoricoMovimientos(ByVal idAVL As Integer, ByVal idAVLNS As Integer, ByVal Cant As Integer)
        Dim dtNS As New DataTable
        Try
            dtNS = negocioFichas.EjecutarSelect("SELECT MatNSerie.idMaterial, MatNSerie.idAlmacen, MatNSerie.NSerie " & _
                                            "FROM   AlVentaLinNSerie INNER JOIN        " & _
                                            "MatNSerie ON AlVentaLinNSerie.idMatNSerie = MatNSerie.idMatNSerie " & _
                                            "WHERE  AlVentaLinNSerie.IDAlVentaLinNSerie=" & idAVLNS, NEGGeneral.General.tipoAcceso.Empresa)
            If dtNS.Rows.Count > 0 Then
                Dim idM, idA As Integer
                Dim NSerie As String
                idM = CInt(dtNS.Rows(0).Item("idMaterial"))
                idA = CInt(dtNS.Rows(0).Item("idAlmacen"))
                NSerie = dtNS.Rows(0).Item("NSerie").ToString
                Dim dtStock As New DataTable
                dtStock = negocioFichas.EjecutarSelect("SELECT Stock FROM MatAlmacen WHERE idMaterial=" & idM & " AND idAlmacen=" & idA, NEGGeneral.General.tipoAcceso.Empresa)
                If dtStock.Rows.Count > 0 Then
                    Dim Stock As Integer
                    Stock = CInt(dtStock.Rows(0).Item("Stock"))
                    Dim dtAlVen As New DataTable
                    dtAlVen = negocioFichas.EjecutarSelect("SELECT * FROM AlVentaLin WHERE idAlVentaLin=" & idAVL, NEGGeneral.General.tipoAcceso.Empresa)
                    If dtAlVen.Rows.Count > 0 Then
                        Dim idAlVenLin As Integer
                        idAlVenLin = CInt(dtAlVen.Rows(0).Item("idAlVentaLin"))

                        ' The header id is kept because the line inserted below points to it
                        ' through idHisMovMat. The date and time are written as text in the
                        ' machine's short formats.
                        Dim idHisMovMatAnt As Integer = negocioFichas.CalcularIdMaximo("HisMovMat", NEGGeneral.General.tipoAcceso.Empresa)
                        negocioFichas.EjecutarSelect("INSERT INTO HisMovMat (idHisMovMat, Fecha, Hora, idTipRegulacion, idAlVenta, idPersonal, Observaciones) " & _
                                            "VALUES(" & idHisMovMatAnt & ", '" & Today.ToShortDateString & "', '" & Now.ToShortTimeString & "', 3, " & idAlVenLin & ", " & Personal() & ", 'VENTA' ) ", NEGGeneral.General.tipoAcceso.Empresa)

                        Dim idHisMovMatLin As Integer = negocioFichas.CalcularIdMaximo("HisMovMatLinea", NEGGeneral.General.tipoAcceso.Empresa)
                        ' The movement line records StockAnterior as Stock plus Cant and
                        ' StockActual as the current stock. With Stock 7 and Cant 2 that gives 9
                        ' and 7. Single quotes in the serial are doubled so it stays a valid SQL
                        ' literal.
                        negocioFichas.EjecutarSelect("INSERT INTO HisMovMatLinea (idHisMovMatLinea, idHisMovMat, idMaterial, idAlmacen, StockAnterior, StockActual, CantidadDesviacion, Observaciones) " & _
                                                 "VALUES(" & idHisMovMatLin & ", " & idHisMovMatAnt & ", " & idM & ", " & idA & ", " & (Stock + Cant) & ", " & Stock & ", " & Cant & ", '" & Replace(NSerie, "'", "''") & "' ) ", NEGGeneral.General.tipoAcceso.Empresa)
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "datarHistoricoMovimientos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Converts the current idUsuario into its idPersonal through cfgUsuario in the configuration
    ''' database, returning -1 when there is no matching user or when the lookup fails.
    ''' </summary>
    Private Function Personal()
        Dim dtpers As New DataTable
        Dim idPers As Integer = idUsuario
        Dim idPersonal As Integer
        Try
            dtpers = negocioFichas.EjecutarSelect("SELECT * FROM cfgUsuario WHERE idCfgUsuario=" & idPers, NEGGeneral.General.tipoAcceso.Configuracion)
            If dtpers.Rows.Count > 0 Then
                idPersonal = CInt(dtpers.Rows(0).Item("idPersonal"))
            Else
                idPersonal = -1
            End If
            Return idPersonal
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Personal", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Returns False when any selected row with a stock-managed material has a blank idAlmacen. The
    ''' loop goes on after the first failure, so strErrAlm lists every offending row as "NumOficial:
    ''' number - description".
    ''' </summary>
    Private Function ComprobarAlmacenes(ByVal dtFilasSeleccionadas As DataTable)
        Dim blnControlAlm As Boolean = True
        Try
            strErrAlm = "Los materiales con gestión de stock han de tener seleccionado un almacén." & vbNewLine & _
                               "Relación de materiales que no tienen seleccionado almacén:" & vbNewLine + vbNewLine
            Dim idMat As Integer
            Dim dtMat As DataTable
            Dim gestionaStock As Boolean
            For i As Integer = 0 To dtFilasSeleccionadas.Rows.Count - 1
                If dtFilasSeleccionadas.Rows(i).Item("idMaterial").ToString <> "" Then
                    idMat = CInt(dtFilasSeleccionadas.Rows(i).Item("idMaterial"))
                    If idMat <> 0 And idMat <> -1 Then
                        dtMat = New DataTable
                        dtMat = negocioFichas.EjecutarSelect("SELECT * FROM Material WHERE idMaterial=" & idMat, NEGGeneral.General.tipoAcceso.Empresa)
                        ' Rows(0) throws when the material row is missing; the Catch then shows
                        ' the error and returns False, which stops the whole process.
                        gestionaStock = CType(dtMat.Rows(0).Item("GestionStock"), Boolean)
                        If gestionaStock AndAlso dtFilasSeleccionadas.Rows(i).Item("idAlmacen").ToString = "" Then
                            blnControlAlm = False
                            strErrAlm = strErrAlm & "NumOficial: " & dtFilasSeleccionadas.Rows(i).Item("NumOficial").ToString & " - " & dtFilasSeleccionadas.Rows(i).Item("DesLinea").ToString & vbNewLine
                        End If
                    End If
                End If
            Next
            Return blnControlAlm
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ComprobarAlmacenes", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function
End Class
