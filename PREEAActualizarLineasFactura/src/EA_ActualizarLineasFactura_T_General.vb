' Lets a user list sales or purchase invoice lines from a date range in a grid, edit their
' quantity and unit price, and write those edits back to the database, or pass the selected lines
' to a separate delete dialog. Picking a circuit or changing a date reloads the grid from a stored
' procedure. Running the update walks each selected row: it changes the line, optionally moves
' warehouse stock and writes movement history, recomputes line and invoice totals, and logs the
' change. The shared Circuito field picks the sales or purchase tables in every SQL statement, so
' a radio button must set it before an update runs. Per-row problems are collected in StrError and
' shown together after the loop.
Imports PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports System.Data
Imports Janus.Windows.GridEX
Imports Janus.Windows.UI.StateManagement

Public Class EA_ActualizarLineasFactura_T_General
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid


#Region "Declaracion Variables"
    ''' <summary>
    ''' Holds "VENTAS" or "COMPRAS" as set by the radio buttons or date pickers. Every update,
    ''' recalculation and log method branches on it, and it is passed to the delete dialog.
    ''' </summary>
    Dim Circuito As String
    ''' <summary>
    ''' Collects one warning per row or invoice that could not be processed during
    ''' actualizarFacturas. The loop and recalcularCabecera append to it. It is cleared at the start
    ''' of each run and shown once at the end.
    ''' </summary>
    Dim StrError As String
    ''' <summary>
    ''' Data-access helper used for every select, update, insert, new-id calculation and SQL value
    ''' formatting in this form.
    ''' </summary>
    Private negficha As New NEGFichas.General
    ''' <summary>
    ''' Financial calculator used only by recalcularLinea and recalcularCabecera to derive
    ''' subtotals, discounts, taxes and totals.
    ''' </summary>
    Private negFinan As New NEGFichas.Financiero
    ''' <summary>
    ''' Warehouse stock read by the last comprobarStockConDesviacion call. RegistrarHisMovMat writes
    ''' it as StockAnterior. actualizarStock declares its own locals with the same name and does not
    ''' change this field.
    ''' </summary>
    Dim Stock As Double
    ''' <summary>
    ''' Projected stock from the last comprobarStockConDesviacion call, for example 5 - 2 = 3 on
    ''' sales. RegistrarHisMovMat writes it as StockActual, so the check must run before the history
    ''' record is written.
    ''' </summary>
    Dim StockNuevo As Double

#End Region

#Region "Funciones Generales"
    ''' <summary>
    ''' Fills the process drop-down with the two actions this form offers.
    ''' </summary>
    Private Sub EA_ActualizarLineasFactura_T_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try

            'Tipo proceso
            CmBtnEjecutarProceso.Items.Add("Actualizar Facturas")
            ' The Name values are spelled to match, once upper-cased, the Caso strings that
            ' EjecutarProceso switches on. Indexes 0 and 1 assume the list is empty before these
            ' two Add calls.
            CmBtnEjecutarProceso.Items.Item(0).Name = "ActualizarFacturas"

            ' Second entry, at index 1, leads EjecutarProceso to the delete dialog instead of the
            ' in-place update.
            CmBtnEjecutarProceso.Items.Add("Eliminar Líneas Facturas")
            CmBtnEjecutarProceso.Items.Item(1).Name = "EliminarFacturas"

        Catch ex As Exception
            ' Any failure here only shows a message. The form still opens, possibly with fewer
            ' entries in the process list.
            MessageBox.Show(ex.Message, "LOAD", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#Region "CheckesRadioButt"
    ''' <summary>
    ''' Bound to Click rather than CheckedChanged, so it runs on every click. It reloads only when
    ''' the sales option ends up checked.
    ''' </summary>
    Private Sub RB_FV_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_FV.Click
        Try
            If RB_FV.Checked = True Then
                ' Circuito is set before the grid loads, because the later update and delete steps
                ' read this field and not the argument passed to cargarGrid.
                Circuito = "VENTAS"
                cargarGrid("VENTAS")
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "RB_FV_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Purchase counterpart of the sales handler: it sets the circuit and reloads the grid when the
    ''' purchase option is checked.
    ''' </summary>
    Private Sub RB_FC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_FC.Click
        Try
            If RB_FC.Checked = True Then
                ' Same ordering as for sales: the field must say COMPRAS before any update reads
                ' it.
                Circuito = "COMPRAS"
                cargarGrid("COMPRAS")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RB_FC_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#Region "Cargar Grid y Ejecutar Proceso"
    ''' <summary>
    ''' Rebuilds the grid for one circuit. It clears the columns, configures the base form, builds
    ''' the EXEC command with the circuit and the From/To dates, refreshes, then hides identifier
    ''' columns by name.
    ''' </summary>
    Private Sub cargarGrid(ByVal Tipo As String)
        Dim strNombre As String
        Try
            ' Columns are cleared first, so the lookups by name further down rely on the refresh
            ' recreating them. A missing column throws and ends up in the catch message.
            GV.Columns.Clear()
            ' These two base-form settings are applied on every load, before the refresh.
            Me.tipoPantalla = enumTipoPantalla.NoSoloLineasConAlmacen
            Me.ControlAlmacen = False
            ' A Tipo other than VENTAS or COMPRAS leaves strNombre unset, and the EXEC line then
            ' uses whatever value it holds.
            Select Case Tipo
                Case "VENTAS"
                    ' The stored procedure name comes from the form's Name, so renaming the form
                    ' changes which procedure runs. The dates are passed as yyyyMMdd text.
                    strNombre = "PEA_" & Me.Name & " 'VENTAS', '" & FIni.Value.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', '" & FFin.Value.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "'"
                Case "COMPRAS"
                    strNombre = "PEA_" & Me.Name & " 'COMPRAS', '" & FIni.Value.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', '" & FFin.Value.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "'"
            End Select
            ' For a form named X on sales, the command reads EXEC PEA_X 'VENTAS', '20240101',
            ' '20241231', with the two dates from FIni and FFin.
            Me.NombreProc = "EXEC " + strNombre
            Me.RefrescarGrid()
            ' Columns are sized to their contents before the hidden ones are switched off.
            GV.BestFitColumns()
            ' Visibility is set per circuit because the sales and purchase procedures return
            ' differently named invoice and line id columns. Those ids stay in the row data that
            ' actualizarFacturas reads.
            Select Case Tipo
                Case "VENTAS"
                    GV.Columns("idFaVenta").Visible = True
                    GV.Columns("idFaVentaLin").Visible = False
                Case "COMPRAS"
                    GV.Columns("idFaCompra").Visible = False
                    GV.Columns("idFaCompraLin").Visible = False
            End Select
            ' Both circuits return these two columns, so they are hidden outside the Select.
            GV.Columns("idMaterial").Visible = False
            GV.Columns("idCntFacturable").Visible = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Entry point for the chosen process. The base implementation runs first, then the selected
    ''' rows are routed by the upper-cased case name.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(ByVal Caso As String)
        MyBase.EjecutarProceso(Caso)

        Try
            ' With no rows selected, neither action runs and the user only gets a notice.
            If (Me.dtFilasSeleccionadas.Rows.Count > 0) Then

                ' Upper-casing lets the mixed-case item names from Load match these literals. An
                ' unknown name falls through and does nothing.
                Select Case Caso.ToUpper()
                    Case "ACTUALIZARFACTURAS"
                        actualizarFacturas()
                    Case "ELIMINARFACTURAS"
                        If Me.dtFilasSeleccionadas.Rows.Count > 0 Then
                            ' The delete dialog gets the selected rows, the current circuit and
                            ' the user id. Deletion itself happens inside that form.
                            Dim frm As FrmEliminar = New FrmEliminar(Me.dtFilasSeleccionadas, Circuito, Me.idUsuario)
                            frm.ShowDialog()
                            ' The dialog is disposed as soon as it closes, and the grid is then
                            ' reloaded so deleted lines disappear.
                            frm.Dispose()
                            cargarGrid(Circuito)
                        Else
                            MessageBox.Show("Seleccione las líneas que desea eliminar.", "Eliminar líneas - Operación Cancelada")
                        End If
                End Select
            Else
                MessageBox.Show("Debe seleccionar alguna línea", "Ejecutar Proceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ' Errors thrown by actualizarFacturas or the dialog are reported here. Errors inside
            ' their own try blocks are reported there instead.
            MessageBox.Show(ex.Message, "EjecutarProceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub

#End Region

#Region "Actualizar Factura"
    ''' <summary>
    ''' Main update loop over the selected grid rows. Each row resolves its invoice and line ids,
    ''' handles a quantity change with any stock effects, then handles a unit price change
    ''' separately. Afterwards warnings are shown and the grid is reloaded.
    ''' </summary>
    Private Sub actualizarFacturas()

        Dim idFactLin As Integer
        Dim idFact As Integer
        Dim idMat As Integer
        Dim idAlm As Integer

        Dim CantNueva As Double
        Dim CantOriginal As Double
        Dim PreUniAnterior As Double
        Dim PreUniNuevo As Double
        Dim NumOficial As String

        ' i is reused as the loop counter below. Row-level values are declared outside the loop,
        ' so each iteration must assign them before use.
        Dim i As Integer = 0
        ' Warnings start empty on each run, so the final message lists only this run's problems.
        StrError = ""

        ' Rows are processed in order, one at a time, with no transaction around them. A failure
        ' on one row does not undo earlier rows.
        For i = 0 To dtFilasSeleccionadas.Rows.Count - 1
            ' The id column names differ by circuit. Any other Circuito value leaves idFactLin and
            ' idFact holding the previous row's values, or zero on the first row.
            Select Case Circuito
                Case "VENTAS"
                    ' A row with a line id keeps its official number for messages. A missing
                    ' invoice id becomes -1.
                    If Not IsDBNull(dtFilasSeleccionadas.Rows(i).Item("idFaVentaLin")) Then
                        idFactLin = CInt(dtFilasSeleccionadas.Rows(i).Item("idFaVentaLin"))
                        NumOficial = dtFilasSeleccionadas.Rows(i).Item("NumOficial").ToString
                        If Not IsDBNull(dtFilasSeleccionadas.Rows(i).Item("idFaVenta")) Then
                            idFact = CInt(dtFilasSeleccionadas.Rows(i).Item("idFaVenta"))
                        Else
                            idFact = -1
                        End If
                    Else
                        ' Without a line id the row is flagged with -1 and a placeholder number,
                        ' and it is reported at the end of the loop body instead of processed.
                        idFactLin = -1
                        NumOficial = "________"
                        If Not IsDBNull(dtFilasSeleccionadas.Rows(i).Item("idFaVenta")) Then
                            idFact = CInt(dtFilasSeleccionadas.Rows(i).Item("idFaVenta"))
                        Else
                            idFact = -1
                        End If
                    End If

                Case "COMPRAS"
                    ' Same resolution as for sales, reading the purchase id columns.
                    If Not IsDBNull(dtFilasSeleccionadas.Rows(i).Item("idFaCompraLin")) Then
                        idFactLin = CInt(dtFilasSeleccionadas.Rows(i).Item("idFaCompraLin"))
                        NumOficial = dtFilasSeleccionadas.Rows(i).Item("NumOficial").ToString
                        If Not IsDBNull(dtFilasSeleccionadas.Rows(i).Item("idFaCompra")) Then
                            idFact = CInt(dtFilasSeleccionadas.Rows(i).Item("idFaCompra"))
                        Else
                            idFact = -1
                        End If
                    Else
                        ' Purchase rows without a line id also get -1 and are skipped with a
                        ' warning.
                        idFactLin = -1
                        NumOficial = "________"
                        If Not IsDBNull(dtFilasSeleccionadas.Rows(i).Item("idFaCompra")) Then
                            idFact = CInt(dtFilasSeleccionadas.Rows(i).Item("idFaCompra"))
                        Else
                            idFact = -1
                        End If
                    End If


            End Select

            ' Only rows with a real line id are touched. The quantity block and the price block
            ' each have their own try, so a failure in one still lets the other run.
            If idFactLin <> -1 Then

                'Actualizar Stock  y Stock Almacen
                '*********************************
                Try
                    'Comprobar si existen idMaterial o idAlmacen, en otro caso no se puede actualizar el stock
                    If Not IsDBNull(dtFilasSeleccionadas.Rows(i).Item("idMaterial")) Then
                        ' A null material id becomes -1. Together with 0, that sends the row down
                        ' the no-material path at the idMat check below.
                        idMat = CInt(dtFilasSeleccionadas.Rows(i).Item("idMaterial"))
                    Else
                        idMat = -1
                    End If

                    If Not IsDBNull(dtFilasSeleccionadas.Rows(i).Item("idAlmacen")) Then
                        ' A warehouse on the row is used as is. Otherwise the material's
                        ' MatAlmacen rows are searched for the one flagged Predeterminado.
                        idAlm = CInt(dtFilasSeleccionadas.Rows(i).Item("idAlmacen"))
                    Else
                        Dim dt As DataTable = New DataTable
                        ' With idMat at -1 this query normally returns nothing, so idAlm falls to
                        ' -1 without a warning.
                        dt = negficha.EjecutarSelect("SELECT * FROM MatAlmacen WHERE idMaterial=" & idMat, NEGGeneral.General.tipoAcceso.LecturaRemoto)
                        If dt.Rows.Count > 0 Then
                            Dim x As Integer = 0
                            Dim bol As Boolean
                            ' The first row with Predeterminado true wins and the search stops. x
                            ' records whether any match was found.
                            For a = 0 To dt.Rows.Count - 1
                                bol = dt.Rows(a).Item("Predeterminado")
                                If bol = True Then
                                    idAlm = CInt(dt.Rows(a).Item("idAlmacen"))
                                    x = x + 1
                                    Exit For
                                End If
                            Next
                            ' The material has warehouses but none is marked default. The row gets
                            ' a warning and idAlm -1, so the material lookup below finds no row.
                            If x = 0 Then
                                idAlm = -1
                                StrError = StrError & "   - El material '" & dtFilasSeleccionadas.Rows(i).Item("DesLinea") & "', de la factura '" & NumOficial & "'" & vbCrLf & "   no tiene definido un almacen predefinido. No se actualizarán los cambios." & vbCrLf
                            End If
                        Else
                            ' The material has no warehouse rows at all: idAlm is -1 and no
                            ' warning is added here.
                            idAlm = -1
                        End If
                    End If

                    'Actualizar stock inicial y nuevo
                    If Not dtFilasSeleccionadas.Rows(i).Item("Cantidad Nueva").ToString = "" Then
                        ' A null Cantidad Nueva also counts as empty, because DBNull converts to
                        ' an empty string. A filled value is the new quantity, compared against
                        ' the stored Cantidad, or 0 when that is null.
                        CantNueva = CDbl(dtFilasSeleccionadas.Rows(i).Item("Cantidad Nueva"))
                        If Not IsDBNull(dtFilasSeleccionadas.Rows(i).Item("Cantidad")) Then
                            CantOriginal = CDbl(dtFilasSeleccionadas.Rows(i).Item("Cantidad"))
                        Else
                            CantOriginal = 0
                        End If
                    Else
                        ' No new quantity entered: both values come from Cantidad, so they are
                        ' equal and no quantity change is made further down.
                        If Not IsDBNull(dtFilasSeleccionadas.Rows(i).Item("Cantidad")) Then
                            CantOriginal = CDbl(dtFilasSeleccionadas.Rows(i).Item("Cantidad"))
                            CantNueva = CDbl(dtFilasSeleccionadas.Rows(i).Item("Cantidad"))
                        Else
                            CantOriginal = 0
                            CantNueva = 0
                        End If
                    End If

                    ' Real materials (id neither -1 nor 0) go through stock handling. Everything
                    ' else updates the line quantity directly, without a unit factor or stock.
                    If idMat <> -1 And idMat <> 0 Then
                        Dim dt As DataTable = New DataTable
                        ' The warehouse filter in WHERE means a material with no MatAlmacen row
                        ' for idAlm returns nothing, which leads to the warning further down.
                        dt = negficha.EjecutarSelect("SELECT * FROM MATERIAL LEFT OUTER JOIN MATALMACEN ON MATERIAL.IDMATERIAL=MATALMACEN.IDMATERIAL WHERE MATERIAL.IDMATERIAL=" & idMat & " AND MATALMACEN.IDALMACEN=" & idAlm, NEGGeneral.General.tipoAcceso.LecturaRemoto)

                        Dim GestionStock, StockNegativo As Boolean
                        Dim tipoStock As String
                        If dt.Rows.Count > 0 Then
                            ' Both flags come from the first joined row and decide how stock is
                            ' handled for this change.
                            GestionStock = dt.Rows(0).Item("GestionStock")
                            StockNegativo = dt.Rows(0).Item("StockNegativo")

                            ' GestionStock true with StockNegativo true gives StockNegativo, true
                            ' with false gives StockNoNegativo, and false gives NoStock whatever
                            ' StockNegativo says.
                            If GestionStock = True And StockNegativo = True Then
                                tipoStock = "StockNegativo"
                            ElseIf GestionStock = True And StockNegativo = False Then
                                tipoStock = "StockNoNegativo"
                            Else
                                tipoStock = "NoStock"
                            End If

                            'GestionStock = 1-> True
                            'StockNegativo = 1-> True
                            If CantOriginal <> CantNueva Then
                                ' Positive when the quantity grows, for example 10 to 12 gives 2.
                                ' comprobarStockConDesviacion and actualizarStock subtract it on
                                ' sales and add it on purchases.
                                Dim Desviacion As Double = CantNueva - CantOriginal
                                Select Case tipoStock
                                    ' Negative stock is allowed, so the line is always updated.
                                    ' The stock check runs only when the row asks for stock to be
                                    ' updated.
                                    Case "StockNegativo"
                                        'actualizar factura
                                        actualizarFactura(idFactLin, CantNueva, idMat)

                                        'actualizar almcen
                                        If CBool(dtFilasSeleccionadas.Rows(i).Item("Re-Actualizar Stock")) = True Then
                                            ' The result is ignored here. The call fills the Stock
                                            ' and StockNuevo fields that RegistrarHisMovMat writes
                                            ' next, so it must come before that call.
                                            comprobarStockConDesviacion(idMat, idAlm, Desviacion)

                                            'actualizar Stock
                                            actualizarStock(idMat, idAlm, Desviacion)

                                            'Registrar HisMovMat
                                            RegistrarHisMovMat(idFactLin, NumOficial, idMat, idAlm, Desviacion)
                                        End If

                                        'recalcular Linea y Cabecera(no se recalculan cantidades)
                                        recalcularLinea(idFactLin)
                                        ' Line totals are recomputed before the invoice header,
                                        ' because the header is rebuilt from the stored line
                                        ' totals.
                                        recalcularCabecera(idFact)

                                        ' registrar el cambio
                                        If CBool(dtFilasSeleccionadas.Rows(i).Item("Re-Actualizar Stock")) = True Then
                                            ' The flag tells registrarCambioCantidad whether stock
                                            ' was moved for this change.
                                            registrarCambioCantidad(idFact, idFactLin, CantOriginal, CantNueva, True)
                                        Else
                                            registrarCambioCantidad(idFact, idFactLin, CantOriginal, CantNueva, False)
                                        End If

                                    ' Negative stock is forbidden. The check runs first and, on
                                    ' success, has already set the Stock and StockNuevo fields
                                    ' used by the history record.
                                    Case "StockNoNegativo"
                                        ' Example on sales: stock 1 and a change from 10 to 12
                                        ' give 1 - 2 = -1, so nothing is written and a warning is
                                        ' added.
                                        Dim hayStock As Boolean = comprobarStockConDesviacion(idMat, idAlm, Desviacion)
                                        If hayStock = True Then
                                            'actualizar factura
                                            actualizarFactura(idFactLin, CantNueva, idMat)

                                            'actualizar almcen
                                            If CBool(dtFilasSeleccionadas.Rows(i).Item("Re-Actualizar Stock")) = True Then
                                                'actualizar Stock
                                                actualizarStock(idMat, idAlm, Desviacion)

                                                'Registrar HisMovMat
                                                RegistrarHisMovMat(idFactLin, NumOficial, idMat, idAlm, Desviacion)
                                            End If

                                            'recalcular Linea y Cabecera(no se recalculan cantidades)
                                            recalcularLinea(idFactLin)
                                            ' Same order as in the negative-stock case: line
                                            ' first, then header, then the change log.
                                            recalcularCabecera(idFact)

                                            ' registrar el cambio
                                            If CBool(dtFilasSeleccionadas.Rows(i).Item("Re-Actualizar Stock")) = True Then
                                                ' True is passed only when the row's Re-Actualizar
                                                ' Stock flag led to a stock move.
                                                registrarCambioCantidad(idFact, idFactLin, CantOriginal, CantNueva, True)
                                            Else
                                                registrarCambioCantidad(idFact, idFactLin, CantOriginal, CantNueva, False)
                                            End If
                                        Else
                                            ' Rejected rows leave the invoice line, stock and
                                            ' totals unchanged.
                                            StrError = StrError & "   - El resultado del stock después de la operación sería negativo para el material '" & dtFilasSeleccionadas.Rows(i).Item("DesLinea") & "', " & vbCrLf & "     de la factura '" & NumOficial & "', pero el material no permite el stock negativo."
                                        End If

                                    ' The material does not manage stock, so only the line and
                                    ' totals change, and the log always records no stock move.
                                    Case "NoStock"
                                        'actualizar factura
                                        actualizarFactura(idFactLin, CantNueva, idMat)

                                        'recalcular Linea y Cabecera(no se recalculan cantidades)
                                        recalcularLinea(idFactLin)
                                        ' The header is recomputed from all stored line totals of
                                        ' the invoice.
                                        recalcularCabecera(idFact)
                                        'Registrar el cambio
                                        registrarCambioCantidad(idFact, idFactLin, CantOriginal, CantNueva, False)
                                End Select
                            Else
                                'Nada Stock Original = Stock Nuevo

                            End If
                        Else
                            ' Reached when the material/warehouse join finds nothing, including
                            ' when idAlm is -1. The quantity change for this row is skipped.
                            StrError = StrError & "   - El material '" & dtFilasSeleccionadas.Rows(i).Item("DesLinea") & "', de la factura '" & NumOficial & "'" & vbCrLf & "     tiene definido en el albarán un almacén, no definido para el propio material.  " & vbCrLf
                        End If
                    Else
                        ' Without a material, CantidadInterna is set equal to the entered
                        ' quantity, with no unit factor applied.
                        actualizarFacturaNoMat(idFactLin, CantNueva)
                        'recalcular Linea y Cabecera(no se recalculan cantidades)
                        recalcularLinea(idFactLin)
                        ' Totals are recomputed even if the quantity did not change, because this
                        ' path has no equality check.
                        recalcularCabecera(idFact)
                        'Registrar el cambio
                        registrarCambioCantidad(idFact, idFactLin, CantOriginal, CantNueva, False)
                    End If
                Catch ex As Exception
                    ' An error in the quantity part is shown per row. The price part still runs
                    ' for the same row.
                    MessageBox.Show(ex.Message, "actualizarFacturas - Cambiar Cantidad", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try


                'Actualizar Precio Unitario
                '**************************
                Try
                    'Actualizar Precio unitario inicial y nuevo
                    If Not dtFilasSeleccionadas.Rows(i).Item("PreUni Nuevo").ToString = "" Then
                        ' The price uses the same empty-or-null rule as the quantity: a blank
                        ' PreUni Nuevo means keep PreUni.
                        PreUniNuevo = CDbl(dtFilasSeleccionadas.Rows(i).Item("PreUni Nuevo"))
                        If Not IsDBNull(dtFilasSeleccionadas.Rows(i).Item("PreUni")) Then
                            PreUniAnterior = CDbl(dtFilasSeleccionadas.Rows(i).Item("PreUni"))
                        Else
                            PreUniAnterior = 0
                        End If
                    Else
                        ' With no new price, both values equal the stored price, or 0, and the
                        ' update below is skipped.
                        If Not IsDBNull(dtFilasSeleccionadas.Rows(i).Item("PreUni")) Then
                            PreUniAnterior = CDbl(dtFilasSeleccionadas.Rows(i).Item("PreUni"))
                            PreUniNuevo = CDbl(dtFilasSeleccionadas.Rows(i).Item("PreUni"))
                        Else
                            PreUniAnterior = 0
                            PreUniNuevo = 0
                        End If
                    End If

                    ' Only a real difference writes the price, recomputes the totals and logs the
                    ' change.
                    If PreUniNuevo <> PreUniAnterior Then
                        'actualizar factura
                        actualizarPreUniFact(idFactLin, PreUniNuevo)
                        'recalcular Linea y Cabecera
                        recalcularLinea(idFactLin)
                        ' Line then header again, so the header reflects the new line total.
                        recalcularCabecera(idFact)

                        ' registrar el cambio
                        registrarCambioPrecio(idFact, idFactLin, PreUniAnterior, PreUniNuevo)
                    End If

                Catch ex As Exception
                    ' Price errors are reported separately from quantity errors for the same row.
                    MessageBox.Show(ex.Message, "actualizarFacturas - Cambiar Precio Unitario", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try

            Else
                ' This message has no line break, so several such rows run together in the final
                ' report.
                StrError = StrError & "   - Se han seleccionado líneas de factura sin identificador. "
            End If

        Next

        ' The heading is added only when at least one warning exists.
        Dim StrAviso As String
        StrAviso = "Detalle de incidencias encontradas en el proceso de actualización: " & vbCrLf & vbCrLf

        If StrError <> "" Then
            ' All warnings from the run appear in one dialog after every row has been processed.
            MessageBox.Show(StrAviso & StrError, "INCIDENCIAS ACTUALIZACION - OPERACIONES NO REALIZADAS", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        ' The grid is reloaded for the current circuit, so the displayed values reflect what was
        ' written.
        cargarGrid(Circuito)

    End Sub

    ''' <summary>
    ''' Logs a price change in FaVentaLinActualizada, one row per invoice line. It updates the
    ''' existing row or inserts a new one. Only the sales circuit writes anything.
    ''' </summary>
    Private Sub registrarCambioPrecio(ByVal idFact As Integer, ByVal idFactLin As Integer, ByVal PreUni As Double, ByVal PreUniNuevo As Double)
        Dim dtt As DataTable = New DataTable
        Dim Id As Integer
        Try
            Select Case Circuito
                Case "VENTAS"
                    ' Looks up an existing log row for this line and invoice to choose between
                    ' update and insert.
                    dtt = negficha.EjecutarSelect("SELECT * FROM FaVentaLinActualizada WHERE idFaVentaLin=" & idFactLin & " AND idFaVenta=" & idFact, NEGGeneral.General.tipoAcceso.LecturaRemoto)


                    If dtt.Rows.Count > 0 Then
                        ' The update sets the PreUni flag to 1 and overwrites the previous and new
                        ' prices, leaving the quantity fields as they are.
                        negficha.EjecutarSQL("UPDATE FaVentaLinActualizada SET PreUni=1, PreUniAnterior=" & negficha.FormatoSql(PreUni) & ", PreUniNuevo=" & negficha.FormatoSql(PreUniNuevo) & _
                        " WHERE idFaVentaLin=" & idFactLin & " AND idFaVenta=" & idFact, NEGGeneral.General.tipoAcceso.LecturaRemoto)
                    Else
                        ' The new row id comes from negficha.CalcularIdMaximo for this table.
                        Id = negficha.CalcularIdMaximo("FaVentaLinActualizada", NEGGeneral.General.tipoAcceso.LecturaRemoto)

                        ' A fresh row marks only the price as changed: Cantidad 0, quantities
                        ' NULL, Stock 0, PreUni 1.
                        negficha.EjecutarSQL("INSERT INTO FaVentaLinActualizada (idFaVentaLinActualizada, idFaVentaLin, idFaVenta, Cantidad, CantAnterior, CantNueva, Stock, PreUni, PreUniAnterior, PreUniNuevo) VALUES (" & _
                            Id & ", " & idFactLin & ", " & idFact & ", 0, NULL, NULL, 0, 1, " & negficha.FormatoSql(PreUni) & ", " & negficha.FormatoSql(PreUniNuevo) & ") ", NEGGeneral.General.tipoAcceso.LecturaRemoto)
                    End If

                ' Purchase lines, and any other circuit, leave no change record.
                Case "COMPRAS"
                Case Else

            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "registrarCambioPrecio", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Logs a quantity change in the same table and the same way as registrarCambioPrecio, again
    ''' only for sales. The Stock parameter shadows the class field of the same name.
    ''' </summary>
    Private Sub registrarCambioCantidad(ByVal idFact As Integer, ByVal idFactLin As Integer, ByVal Cant As Double, ByVal CantNueva As Double, ByVal Stock As Boolean)
        Dim dtt As DataTable = New DataTable
        Dim Id As Integer
        Try
            Select Case Circuito
                Case "VENTAS"
                    ' An existing row for this line is reused, so a line edited for price and then
                    ' quantity keeps one record.
                    dtt = negficha.EjecutarSelect("SELECT * FROM FaVentaLinActualizada WHERE idFaVentaLin=" & idFactLin & " AND idFaVenta=" & idFact, NEGGeneral.General.tipoAcceso.LecturaRemoto)

                    If dtt.Rows.Count > 0 Then
                        ' The update sets the Cantidad flag and both quantities but does not write
                        ' the Stock column, so the value from the first insert remains.
                        negficha.EjecutarSQL("UPDATE FaVentaLinActualizada SET Cantidad=1, CantAnterior=" & negficha.FormatoSql(Cant) & ", CantNueva=" & negficha.FormatoSql(CantNueva) & _
                        " WHERE idFaVentaLin=" & idFactLin & " AND idFaVenta=" & idFact, NEGGeneral.General.tipoAcceso.LecturaRemoto)
                    Else
                        ' The new id is computed just before the insert that uses it.
                        Id = negficha.CalcularIdMaximo("FaVentaLinActualizada", NEGGeneral.General.tipoAcceso.LecturaRemoto)

                        ' CInt of a Boolean in VB gives -1 for True and 0 for False, so Stock is
                        ' stored as -1 or 0. The price fields are left unset.
                        negficha.EjecutarSQL("INSERT INTO FaVentaLinActualizada (idFaVentaLinActualizada, idFaVentaLin, idFaVenta, Cantidad, CantAnterior, CantNueva, Stock, PreUni, PreUniAnterior, PreUniNuevo) VALUES (" & _
                            Id & ", " & idFactLin & ", " & idFact & ", 1, " & negficha.FormatoSql(Cant) & ", " & negficha.FormatoSql(CantNueva) & ", " & CInt(Stock) & ", 0, NULL, NULL) ", NEGGeneral.General.tipoAcceso.LecturaRemoto)
                    End If

                ' Purchase changes are not logged here.
                Case "COMPRAS"
                Case Else

            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "registrarCantidad", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Projects the stock after the change and reports whether it stays at zero or above. It also
    ''' stores the current and projected values in the class fields for RegistrarHisMovMat. Returns
    ''' an untyped value (Object holding a Boolean).
    ''' </summary>
    Private Function comprobarStockConDesviacion(ByVal idMat As Integer, ByVal idAlm As Integer, ByVal desviacion As Double)
        Dim dt As DataTable = New DataTable
        Stock = 0
        StockNuevo = 0
        Dim StockCorrecto As Boolean = False

        ' The pair of material and warehouse identifies one MatAlmacen row. Only the first
        ' returned row is read.
        dt = negficha.EjecutarSelect("SELECT * FROM MatAlmacen WHERE idMaterial=" & idMat & " AND idAlmacen=" & idAlm, NEGGeneral.General.tipoAcceso.LecturaRemoto)
        If dt.Rows.Count > 0 Then
            Stock = CDbl(dt.Rows(0).Item("Stock"))
        Else
            ' No stock row is treated as zero stock, so any sales increase then fails the check.
            Stock = 0
        End If
        Select Case Circuito
            Case "VENTAS"
                ' Selling more takes stock out: stock 5 with a change of +2 gives 3, and a change
                ' of -2 gives 7.
                StockNuevo = Stock - desviacion
            Case "COMPRAS"
                ' Buying more adds stock: stock 5 with +2 gives 7. With any other circuit
                ' StockNuevo stays 0 and the check passes.
                StockNuevo = Stock + desviacion
        End Select

        ' Exactly zero counts as valid. Only a negative result is rejected.
        If StockNuevo < 0 Then
            StockCorrecto = False
        Else
            StockCorrecto = True
        End If

        Return StockCorrecto
    End Function

    ''' <summary>
    ''' Writes the new quantity and its internal-unit equivalent to the line. comprobarCantidades
    ''' divides the quantity by the material's unit factor to get the internal value.
    ''' </summary>
    Private Sub actualizarFactura(ByVal idFactLin As Integer, ByVal CantNueva As Double, ByVal idMat As Integer)

        Try
            ' Example: quantity 24 with factor 12 gives CantidadInterna 2. With no factor defined,
            ' the factor is 1 and both values are equal.
            Dim CantReal As Double = comprobarCantidades(CantNueva, idMat)
            Dim SqlfacLin As String
            Select Case Circuito
                Case "VENTAS"
                    ' The values are converted to text before FormatoSql, unlike some other
                    ' updates in this form that pass the number itself.
                    SqlfacLin = "UPDATE FAVENTALIN SET CANTIDAD=" & negficha.FormatoSql(CStr(CantNueva)) & ", CantidadInterna=" & negficha.FormatoSql(CStr(CantReal)) & " WHERE IDFAVENTALIN=" & idFactLin

                Case "COMPRAS"
                    SqlfacLin = "UPDATE FACOMPRALIN SET CANTIDAD=" & negficha.FormatoSql(CStr(CantNueva)) & ", CantidadInterna=" & negficha.FormatoSql(CStr(CantReal)) & " WHERE IDFACOMPRALIN=" & idFactLin

            End Select


            ' Runs the statement built for the current circuit.
            negficha.EjecutarSQL(SqlfacLin, NEGGeneral.General.tipoAcceso.LecturaRemoto)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "actualizarFactura", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Variant of actualizarFactura for lines without a material: both quantity columns get the
    ''' same value, since no unit factor can be looked up.
    ''' </summary>
    Private Sub actualizarFacturaNoMat(ByVal idFactLin As Integer, ByVal CantNueva As Double)

        Try
            Dim SqlfacLin As String
            Select Case Circuito
                Case "VENTAS"
                    SqlfacLin = "UPDATE FAVENTALIN SET CANTIDAD=" & negficha.FormatoSql(CStr(CantNueva)) & ", CantidadInterna=" & negficha.FormatoSql(CStr(CantNueva)) & " WHERE IDFAVENTALIN=" & idFactLin

                Case "COMPRAS"
                    ' Purchase lines get the same equal-quantity update in FaCompraLin.
                    SqlfacLin = "UPDATE FACOMPRALIN SET CANTIDAD=" & negficha.FormatoSql(CStr(CantNueva)) & ", CantidadInterna=" & negficha.FormatoSql(CStr(CantNueva)) & " WHERE IDFACOMPRALIN=" & idFactLin

            End Select


            ' Errors are reported under the same caption as actualizarFactura.
            negficha.EjecutarSQL(SqlfacLin, NEGGeneral.General.tipoAcceso.LecturaRemoto)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "actualizarFactura", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Converts a quantity into internal units by dividing it by the factor from ObtenerFactor.
    ''' Returns an untyped value.
    ''' </summary>
    Private Function comprobarCantidades(ByVal Cant As Double, ByVal idMat As Integer)
        Dim Factor As Double
        Try

            Factor = ObtenerFactor(idMat)
            Dim CantidadCorrecta As Double
            ' Example: Cant 24 and factor 0.25, taken from a reverse conversion row of 4, gives
            ' 96.
            CantidadCorrecta = Cant / Factor

            Return CantidadCorrecta


        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarCantidades", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

    ''' <summary>
    ''' Looks up the conversion factor between the material's sale unit and its internal unit. It
    ''' tries a direct conversion row, then the reverse row inverted, and falls back to 1.
    ''' </summary>
    Private Function ObtenerFactor(ByVal idMat As Integer)
        Dim dt As DataTable = New DataTable
        Dim Factor As Double

        Try
            ' The first unit flagged Venta for the material is its sale unit. None found gives -1.
            dt = negficha.EjecutarSelect("SELECT * FROM RLMatUdMedida WHERE idMaterial=" & idMat & " AND Venta=1", NEGGeneral.General.tipoAcceso.LecturaRemoto)
            Dim idTipUniMedV, idTipUniMedI As Integer
            If dt.Rows.Count > 0 Then
                idTipUniMedV = CInt(dt.Rows(0).Item("idTipUnidadMedida"))
            Else
                idTipUniMedV = -1
            End If

            Dim dta As DataTable = New DataTable
            ' The first unit flagged Interna is the internal unit. None found gives -1.
            dta = negficha.EjecutarSelect("SELECT * FROM RLMatUdMedida WHERE idMaterial=" & idMat & " AND Interna=1", NEGGeneral.General.tipoAcceso.LecturaRemoto)
            If dta.Rows.Count > 0 Then
                idTipUniMedI = CInt(dta.Rows(0).Item("idTipUnidadMedida"))
            Else
                idTipUniMedI = -1
            End If


            ' With the internal unit missing, the factor is 1 and no conversion table is read.
            If idTipUniMedI = -1 Or idTipUniMedI = -1 Then
                Factor = 1
            Else
                Dim dtfact As DataTable = New DataTable
                ' Direct row from internal unit A to sale unit B: its Factor is used as is, for
                ' example 12.
                dtfact = negficha.EjecutarSelect("SELECT * FROM MatUdMedidaAB WHERE idMaterial=" & idMat & " AND idTipUniMedA=" & idTipUniMedI & " AND idTipUniMedB=" & idTipUniMedV, NEGGeneral.General.tipoAcceso.LecturaRemoto)
                If dtfact.Rows.Count > 0 Then
                    Factor = dtfact.Rows(0).Item("Factor")
                Else
                    Dim dtfactI As DataTable = New DataTable
                    ' Reverse row from sale unit to internal unit: its factor is inverted, so a
                    ' stored 4 becomes 0.25.
                    dtfactI = negficha.EjecutarSelect("SELECT * FROM MatUdMedidaAB WHERE idMaterial=" & idMat & " AND idTipUniMedA=" & idTipUniMedV & " AND idTipUniMedB=" & idTipUniMedI, NEGGeneral.General.tipoAcceso.LecturaRemoto)
                    If dtfactI.Rows.Count > 0 Then
                        Factor = 1 / CDbl(dtfactI.Rows(0).Item("Factor"))
                    Else
                        ' No conversion row in either direction leaves the quantity unscaled.
                        Factor = 1
                    End If
                End If
            End If
            Return Factor
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ObtenerFactor", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' On any lookup error the factor falls back to 1, so the quantity is passed through
            ' unchanged.
            Return 1
        End Try
    End Function

    ''' <summary>
    ''' Applies a quantity change to one warehouse's stock and then refreshes the material's total
    ''' stock. It does not check for negative stock; callers do that beforehand when needed.
    ''' </summary>
    Private Sub actualizarStock(ByVal idMat As Integer, ByVal idAlm As Integer, ByVal desviacion As Double)
        ' These locals hide the class fields, so the values computed here never reach
        ' RegistrarHisMovMat.
        Dim Stock As Double
        Dim StockNuevo As Double
        Dim dt As DataTable = New DataTable
        Stock = 0
        StockNuevo = 0
        Dim StockCorrecto As Boolean = False
        Dim SqlStock As String

        Try
            ' Current stock is re-read from MatAlmacen instead of reusing the value from the
            ' earlier check.
            dt = negficha.EjecutarSelect("SELECT * FROM MatAlmacen WHERE idMaterial=" & idMat & " AND idAlmacen=" & idAlm, NEGGeneral.General.tipoAcceso.LecturaRemoto)
            If dt.Rows.Count > 0 Then
                Stock = CDbl(dt.Rows(0).Item("Stock"))
            Else
                Stock = 0
            End If
            Select Case Circuito
                Case "VENTAS"
                    ' Same direction rule as comprobarStockConDesviacion: sales subtract the
                    ' change, purchases add it.
                    StockNuevo = Stock - desviacion
                Case "COMPRAS"
                    StockNuevo = Stock + desviacion
            End Select

            SqlStock = "UPDATE MatAlmacen SET Stock=" & negficha.FormatoSql(CStr(StockNuevo)) & " WHERE idMaterial=" & idMat & " AND idAlmacen=" & idAlm
            ' If the material/warehouse row does not exist, the update affects no rows.
            ' actualizarTotalStock still runs.
            negficha.EjecutarSQL(SqlStock, NEGGeneral.General.tipoAcceso.LecturaRemoto)

            ' The total is refreshed after the warehouse update, so the sum includes the new
            ' value.
            actualizarTotalStock(idMat)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "actualizarStock", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

    ''' <summary>
    ''' Recomputes a material's total stock as the sum of Stock over all its MatAlmacen rows and
    ''' writes it to MatAnexo.StockActual.
    ''' </summary>
    Private Sub actualizarTotalStock(ByVal idMat As Integer)
        Dim dt As DataTable = New DataTable
        Dim dM As DataTable = New DataTable
        Dim StockTotal As Double = 0
        Dim StockCorrecto As Boolean = False

        Try
            ' Every warehouse of the material is summed: stocks 3 and 7 give 10. No rows give 0.
            dt = negficha.EjecutarSelect("SELECT * FROM MatAlmacen WHERE idMaterial=" & idMat, NEGGeneral.General.tipoAcceso.LecturaRemoto)
            If dt.Rows.Count > 0 Then
                For i = 0 To dt.Rows.Count - 1
                    StockTotal = StockTotal + CDbl(dt.Rows(i).Item("Stock"))
                Next
            Else
                StockTotal = 0
            End If

            ' The total is overwritten, not incremented, so repeated calls are harmless.
            negficha.EjecutarSQL("UPDATE MatAnexo SET StockActual=" & negficha.FormatoSql(StockTotal) & " WHERE idMaterial=" & idMat, NEGGeneral.General.tipoAcceso.LecturaRemoto)


        Catch ex As Exception
            MessageBox.Show(ex.Message, "actualizarTotalStock", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

    ''' <summary>
    ''' Records a stock movement: one HisMovMat header linked to the delivery note of the invoice
    ''' line, and one HisMovMatLinea with the before and after stock. The before and after values
    ''' come from the class fields set by comprobarStockConDesviacion.
    ''' </summary>
    Private Sub RegistrarHisMovMat(ByVal idFactLin As Integer, ByVal NumOfi As String, ByVal idMat As Integer, ByVal idAlm As Integer, ByVal Desv As Double)
        Dim fecha As String
        Dim hora As String
        Dim idAlVent As Integer
        Dim idPer As Integer
        Dim dt As DataTable = New DataTable
        Try

            Dim Id As Integer
            ' The header id is taken first because the detail line below refers to it.
            Id = negficha.CalcularIdMaximo("HisMovMat", NEGGeneral.General.tipoAcceso.LecturaRemoto)
            ' The date is sent as yyyyMMdd; the time is a short string in the current culture.
            fecha = Now.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture)
            ' The time text depends on the current culture, unlike the date above it.
            hora = Now.ToShortTimeString


            Select Case Circuito
                Case "VENTAS"

                    ' The invoice line is joined to its delivery-note line to find the sales
                    ' delivery header. No linked delivery gives 0.
                    dt = negficha.EjecutarSelect("SELECT * FROM AlVentaLin INNER JOIN FaVentaLin ON AlVentaLin.idAlVentaLin=FaVentaLin.idAlVentaLin WHERE FaVentaLin.idFaVentaLin=" & idFactLin, NEGGeneral.General.tipoAcceso.LecturaRemoto)

                    If dt.Rows.Count > 0 Then
                        idAlVent = dt.Rows(0).Item("idAlVenta")
                    Else
                        idAlVent = 0
                    End If
                Case "COMPRAS"
                    ' For purchases the header id comes from the idAlCompraCab column and is
                    ' stored in the same variable.
                    dt = negficha.EjecutarSelect("SELECT * FROM AlCompraLin INNER JOIN FaCompraLin ON AlCompraLin.idAlCompraLin=FaCompraLin.idAlCompraLin WHERE FaCompraLin.idFaCompraLin=" & idFactLin, NEGGeneral.General.tipoAcceso.LecturaRemoto)

                    If dt.Rows.Count > 0 Then
                        idAlVent = dt.Rows(0).Item("idAlCompraCab")
                    Else
                        idAlVent = 0
                    End If
            End Select

            ' The staff member linked to the logged-in user is recorded. -1 when there is none.
            idPer = obtenerPersonal()

            ' Single quotes in the official number are doubled so it stays inside the SQL string
            ' literal.
            Dim NumOfiSql As String = Replace(NumOfi, "'", "''")

            Select Case Circuito
                Case "VENTAS"
                    ' Sales movements fill idAlVenta and put -1 in idAlCompra. idTipRegulacion is
                    ' always -1 here.
                    negficha.EjecutarSQL("INSERT INTO HisMovMat " & _
                "(idHisMovMat, Fecha, Hora, idTipRegulacion, idAlVenta, idAlCompra, idPersonal, Observaciones, NumOficial) " & _
                  "VALUES(" & Id & ", '" & fecha & "', '" & hora & "', " & -1 & ", " & idAlVent & ", " & -1 & ", " & idPer & ", 'Modificacion Linea Factura " & NumOfiSql & "', NULL)", NEGGeneral.General.tipoAcceso.LecturaRemoto)

                Case "COMPRAS"
                    ' Purchase movements fill idAlCompra and put -1 in idAlVenta.
                    negficha.EjecutarSQL("INSERT INTO HisMovMat " & _
                "(idHisMovMat, Fecha, Hora, idTipRegulacion, idAlVenta, idAlCompra, idPersonal, Observaciones, NumOficial) " & _
                  "VALUES(" & Id & ", '" & fecha & "', '" & hora & "', " & -1 & ", " & -1 & ", " & idAlVent & ", " & idPer & ", 'Modificacion Linea Factura " & NumOfiSql & "', NULL)", NEGGeneral.General.tipoAcceso.LecturaRemoto)
            End Select


            Dim Idlinea As Integer
            ' The detail id is computed after the header insert and is linked to it through Id.
            Idlinea = negficha.CalcularIdMaximo("HisMovMatLinea", NEGGeneral.General.tipoAcceso.LecturaRemoto)

            ' The deviation is the signed quantity change passed by the caller. The stock values
            ' are the ones from the last comprobarStockConDesviacion run.
            negficha.EjecutarSQL("INSERT INTO HisMovMatLinea " & _
            "(idHisMovMatLinea, idHisMovMat, idMaterial, idAlmacen, StockAnterior, StockActual, CantidadDesviacion, Observaciones) " & _
            "VALUES(" & Idlinea & ", " & Id & ", " & idMat & ", " & idAlm & ", '" & negficha.FormatoSql(Stock.ToString) & "', " & negficha.FormatoSql(StockNuevo.ToString) & ", " & negficha.FormatoSql(Desv.ToString) & ", 'Modificación Linea Factura') ", NEGGeneral.General.tipoAcceso.LecturaRemoto)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RegistrarHisMovMat", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Finds the staff id linked to the current user in CfgUsuario, read through local access
    ''' unlike the other queries. Returns -1 when the user or the link is missing, or on error.
    ''' </summary>
    Private Function obtenerPersonal()
        Dim dt As DataTable = New DataTable
        Dim idPerso As Integer
        Try
            dt = negficha.EjecutarSelect("SELECT * FROM CfgUsuario WHERE idCfgUsuario=" & idUsuario, NEGGeneral.General.tipoAcceso.LecturaLocal)

            If dt.Rows.Count > 0 Then
                ' A user row with a null idPersonal is treated the same as no user row.
                If Not IsDBNull(dt.Rows(0).Item("idPersonal")) Then
                    idPerso = CInt(dt.Rows(0).Item("idPersonal"))
                Else
                    idPerso = -1
                End If

            Else
                idPerso = -1
            End If
            Return idPerso

        Catch ex As Exception
            MessageBox.Show(ex.Message, "obtenerPersonal", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return -1
        End Try
    End Function

    ''' <summary>
    ''' Writes the new unit price to the sales or purchase line table. The table name also builds
    ''' the id column name.
    ''' </summary>
    Private Sub actualizarPreUniFact(ByVal idFactLin As Integer, ByVal PreUniNuevo As Double)
        Dim Circuit As String
        Try
            Select Case Circuito
                Case "VENTAS"
                    Circuit = "FaVentaLin"
                Case "COMPRAS"
                    Circuit = "FaCompraLin"
            End Select

            ' Example: with Circuit "FaCompraLin" the filter becomes WHERE idFaCompraLin=, with
            ' the price quoted as text.
            negficha.EjecutarSQL("UPDATE " & Circuit & " SET PreUni='" & negficha.FormatoSql(PreUniNuevo.ToString) & "' WHERE id" & Circuit & "=" & idFactLin, NEGGeneral.General.tipoAcceso.LecturaRemoto)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "actualizarPreUniFact", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Re-reads the stored line, runs the financial line calculation on quantity, price and
    ''' discount (plus the VAT rate on purchases), and writes the subtotal, discount amount and
    ''' total back, plus VAT amount on purchases. Callers run it after changing quantity or price.
    ''' </summary>
    Private Sub recalcularLinea(ByVal idFactLin As Integer)
        Dim dt As DataTable = New DataTable
        Dim Circuit, Sql As String

        Dim Cant, DescPor, Dto, IvaPor, PreUni, SubT, TotalLin, Ivas As Double
        Try
            'Define las tablas, sqlselect y campos que debe modificar en la BBDD
            Select Case Circuito

                Case "VENTAS"
                    Circuit = "FaVentaLin"
                    ' Sales lines are read on their own because the sales calculation uses no VAT
                    ' rate.
                    Sql = "SELECT * FROM FaVentaLin WHERE idFaVentaLin =" & idFactLin

                Case "COMPRAS"
                    Circuit = "FaCompraLin"
                    ' Purchase lines are joined to TipIVA so the rate arrives as IVAPor. The left
                    ' join keeps lines without a VAT type.
                    Sql = "SELECT FaCompraLin.*, TipIVA.ValorReal as IVAPor FROM FaCompraLin LEFT OUTER JOIN TipIVA ON FaCompraLin.idTipIVA=TipIVA.idTipIVA WHERE idFaCompraLin =" & idFactLin
            End Select

            ' Values are read from the database, so the update just made to quantity or price must
            ' come first.
            dt = negficha.EjecutarSelect(Sql, NEGGeneral.General.tipoAcceso.LecturaRemoto)

            'Si devuelve datos, recalcula la línea.
            If dt.Rows.Count > 0 Then
                ' Holds the single-row result of the financial calculation.
                Dim dtRecalculo As DataTable = New DataTable

                ' Obtiene valores actuales de la Base de Datos
                If Not IsDBNull(dt.Rows(0).Item("Cantidad")) Then Cant = dt.Rows(0).Item("Cantidad") _
                Else Cant = 0

                ' A null price or quantity counts as 0 in the calculation.
                If Not IsDBNull(dt.Rows(0).Item("PreUni")) Then PreUni = dt.Rows(0).Item("PreUni") _
                Else PreUni = 0

                ' A null discount percentage means no discount.
                If Not IsDBNull(dt.Rows(0).Item("DescPor")) Then DescPor = dt.Rows(0).Item("DescPor") _
                Else DescPor = 0

                'Recalcula con Finanzas

                Select Case Circuito
                    'recalculando sin Iva
                    Case "VENTAS"
                        ' Sales use the overload without a VAT rate. Only subtotal, discount
                        ' amount and line total are taken.
                        dtRecalculo = negFinan.CalcularLineaFinanciero(Cant, PreUni, DescPor, NEGFichas.Financiero.Entidad.VENTAS)
                        SubT = dtRecalculo.Rows(0).Item("SubTotal")
                        Dto = dtRecalculo.Rows(0).Item("DescEuros")
                        TotalLin = dtRecalculo.Rows(0).Item("TotalLinea")

                        'recalculando con Iva
                    Case "COMPRAS"
                        ' A missing VAT type counts as 0% for the purchase line.
                        If Not IsDBNull(dt.Rows(0).Item("IVAPor")) Then IvaPor = dt.Rows(0).Item("IVAPor") _
                        Else IvaPor = 0

                        ' Purchases pass the VAT rate as well and also take back the VAT amount.
                        dtRecalculo = negFinan.CalcularLineaFinanciero(Cant, PreUni, DescPor, IvaPor, NEGFichas.Financiero.Entidad.COMPRAS)
                        SubT = dtRecalculo.Rows(0).Item("SubTotal")
                        Dto = dtRecalculo.Rows(0).Item("DescEuros")
                        TotalLin = dtRecalculo.Rows(0).Item("TotalLinea")
                        Ivas = dtRecalculo.Rows(0).Item("IvaEuros")

                End Select
            Else
                ' If the line was not found, nothing is written for it.
                Exit Sub
            End If
            ' Actualiza la BBDD. Línea.

            Select Case Circuito
                'Actualización sin IVA
                Case "VENTAS"

                    ' Sales lines do not store a VAT amount, so only three columns are updated.
                    negficha.EjecutarSQL("UPDATE " & Circuit & " SET SUBTOTAL=" & negficha.FormatoSql(SubT) & _
                                    ", DESCEUR=" & negficha.FormatoSql(Dto) & _
                                    ", Total=" & negficha.FormatoSql(TotalLin) & " WHERE ID" & Circuit & "=" & idFactLin, NEGGeneral.General.tipoAcceso.LecturaRemoto)

                    'Actualización con IVA
                Case "COMPRAS"

                    ' Purchase lines also store IVAEuros from the recalculation.
                    negficha.EjecutarSQL("UPDATE " & Circuit & " SET SUBTOTAL=" & negficha.FormatoSql(SubT) & _
                                    ", DESCEUR=" & negficha.FormatoSql(Dto) & _
                                    ", IVAEuros=" & negficha.FormatoSql(Ivas) & _
                                    ", Total=" & negficha.FormatoSql(TotalLin) & " WHERE ID" & Circuit & "=" & idFactLin, NEGGeneral.General.tipoAcceso.LecturaRemoto)

            End Select

        Catch ex As Exception
            ' A failed recalculation leaves the line's previous totals in place. The header step
            ' still runs.
            MessageBox.Show(ex.Message, "recalcularLinea", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds an invoice header from its stored line totals and header percentages through the
    ''' financial calculator, then writes every header amount. Sales use the sum of line totals;
    ''' purchases use sums of line subtotal, total, discount and VAT. An invoice with no lines adds
    ''' a warning instead.
    ''' </summary>
    Private Sub recalcularCabecera(ByVal idFact As Integer)
        Dim dt As DataTable = New DataTable
        Dim dt1 As DataTable = New DataTable

        Dim Cant, DescPor, Dto, IvaPor, PreUni, SubT, TotalLin, SubTotLin, RecFinPor, RecEquPor, ProPagoPor, RecFinEur, RecEquEur, ProPagoEur, TotalCab, IvaTot, TotalSinRetTot, TotalSinBaseDto, Ivas, Rec, TotalLin2 As Double
        Dim i As Integer

        Try
            'Define las tablas, sqlselect y campos que debe modificar en la BBDD
            Select Case Circuito
                'RecalcularCab con Iva
                Case "VENTAS"


                    ' One row per invoice line, each carrying the same header percentages and VAT
                    ' rate, so the percentages can be read from the first row.
                    dt = negficha.EjecutarSelect("SELECT   " & _
                       " FaVentaLin.Total AS TotalLin, FaVenta.DescPor,   " & _
                       " TipIva.ValorReal AS IVAPor, FaVenta.RecargEquivPor,   " & _
                       " FaVenta.RecargFinanPor, FaVenta.DescProPagoPor " & _
                       "FROM    FaVenta INNER JOIN FaVentaLin   " & _
                       " ON FaVenta.idFaVenta = FaVentaLin.idFaVenta LEFT OUTER JOIN   " & _
                       " TipIva ON FaVenta.idTipIva = TipIva.idTipIva WHERE (FaVenta.idFaVenta =" & idFact & ") ", NEGGeneral.General.tipoAcceso.LecturaRemoto)

                    ' An invoice id of -1, or an invoice with no lines, returns no rows and goes
                    ' to the warning branch.
                    If dt.Rows.Count > 0 Then

                        'Calcula los totales de las lineas
                        For i = 0 To dt.Rows.Count - 1

                            ' Line totals are added up, with nulls as zero. Example: 100 + 50.5
                            ' gives 150.5. The local starts at 0 on each call.
                            If Not IsDBNull(dt.Rows(i).Item("TotalLin")) Then TotalLin2 = TotalLin2 + dt.Rows(i).Item("TotalLin") _
                            Else TotalLin2 = TotalLin2 + 0

                        Next
                        ' Obtiene valores actuales de la Base de Datos
                        If Not IsDBNull(dt.Rows(0).Item("DescPor")) Then DescPor = dt.Rows(0).Item("DescPor") _
                        Else DescPor = 0

                        ' The VAT rate comes from the header's VAT type. None counts as 0.
                        If Not IsDBNull(dt.Rows(0).Item("IVAPor")) Then IvaPor = dt.Rows(0).Item("IVAPor") _
                        Else IvaPor = 0

                        If Not IsDBNull(dt.Rows(0).Item("RecargEquivPor")) Then RecEquPor = dt.Rows(0).Item("RecargEquivPor") _
                        Else RecEquPor = 0

                        If Not IsDBNull(dt.Rows(0).Item("RecargFinanPor")) Then RecFinPor = dt.Rows(0).Item("RecargFinanPor") _
                        Else RecFinPor = 0

                        ' The prompt-payment discount percentage is the last input to the header
                        ' calculation.
                        If Not IsDBNull(dt.Rows(0).Item("DescProPagoPor")) Then ProPagoPor = dt.Rows(0).Item("DescProPagoPor") _
                        Else ProPagoPor = 0

                        'Recalcula con Financiero
                        dt1 = negFinan.CalcularCabeceraFinanciero(TotalLin2, DescPor, IvaPor, RecEquPor, RecFinPor, ProPagoPor)

                        ' Actualiza la BBDD. Cabecera.
                        negficha.EjecutarSQL("UPDATE FaVenta SET SubTotal=" & negficha.FormatoSql(dt1.Rows(0).Item("subtotal")) & _
                            ",     DescEur=" & negficha.FormatoSql(dt1.Rows(0).Item("DescEuros")) & _
                            ",     BaseImponible=" & negficha.FormatoSql(dt1.Rows(0).Item("BaseImponible")) & _
                            ",     IVAEuros=" & negficha.FormatoSql(dt1.Rows(0).Item("IVAEuros")) & _
                            ",     RecargEquivEur=" & negficha.FormatoSql(dt1.Rows(0).Item("REEuros")) & _
                            ",     RecargFinanEur=" & negficha.FormatoSql(dt1.Rows(0).Item("RFEuros")) & _
                            ",     DescProPagoEur=" & negficha.FormatoSql(dt1.Rows(0).Item("ProPagoEuros")) & _
                            ",     Total=" & negficha.FormatoSql(dt1.Rows(0).Item("TotalCab")) & _
                            " WHERE idFaVenta=" & idFact, NEGGeneral.General.tipoAcceso.LecturaRemoto)

                    Else

                        ' The message goes into StrError and appears in the final report of
                        ' actualizarFacturas.
                        StrError = StrError & "   - La factura de ID " & idFact & " no ha podido actualizar los datos de cabecera. " & vbCrLf

                        ' Nothing is written for an invoice without lines.
                        Exit Sub
                    End If

                    'RecalcularCab sin Iva
                Case "COMPRAS"

                    ' Purchase headers need the per-line subtotal, total, discount and VAT
                    ' amounts, plus the header's withholding rate from TipIRPF.
                    dt = negficha.EjecutarSelect("SELECT FaCompraLin.Subtotal AS SubTotalLin, FaCompraLin.total as TotalLin, FaCompraLin.DescEur AS DesEurLin, " & _
       "       FaCompraLin.IvaEuros AS IvaEurLin, FaCompra.DescPor, " & _
       "       TipIva.ValorReal AS IVAPor, FaCompra.RecargEquivPor, FaCompra.RecargFinanPor, FaCompra.DescProPagoPor, TipIRPF.ValorReal AS IRPFPor" & _
" FROM   FaCompra INNER JOIN " & _
       "       FaCompraLin ON FaCompra.idFaCompra = FaCompraLin.idFaCompra LEFT OUTER JOIN " & _
       "       TipIRPF ON FaCompra.idTipIRPF = TipIRPF.idTipIRPF LEFT OUTER JOIN" & _
       "        TipIva ON FaCompra.idTipIva = TipIva.idTipIva WHERE  FaCompra.idFaCompra=" & idFact, NEGGeneral.General.tipoAcceso.LecturaRemoto)


                    ' As for sales, no rows means no header update and a warning.
                    If dt.Rows.Count > 0 Then

                        ' Four line amounts are summed in one pass, each treating null as 0.
                        For i = 0 To dt.Rows.Count - 1

                            If Not IsDBNull(dt.Rows(i).Item("subtotalLin")) Then SubTotLin = SubTotLin + dt.Rows(i).Item("subtotalLin") _
                            Else SubTotLin = SubTotLin + 0

                            If Not IsDBNull(dt.Rows(i).Item("TotalLin")) Then TotalLin = TotalLin + dt.Rows(i).Item("TotalLin") _
                            Else TotalLin = TotalLin + 0

                            If Not IsDBNull(dt.Rows(i).Item("DesEurLin")) Then Dto = Dto + dt.Rows(i).Item("DesEurLin") _
                            Else Dto = Dto + 0

                            If Not IsDBNull(dt.Rows(i).Item("IvaEurLin")) Then Ivas = Ivas + dt.Rows(i).Item("IvaEurLin") _
                            Else Ivas = Ivas + 0

                        Next

                        ' Subtotal minus line discounts, computed from the sums above.
                        TotalSinBaseDto = SubTotLin - Dto

                        ' Obtiene valores actuales de la Base de Datos
                        If Not IsDBNull(dt.Rows(0).Item("DescPor")) Then DescPor = dt.Rows(0).Item("DescPor") _
                        Else DescPor = 0

                        ' Header VAT and surcharge percentages come from the first row, as they
                        ' are the same on every row.
                        If Not IsDBNull(dt.Rows(0).Item("IVAPor")) Then IvaPor = dt.Rows(0).Item("IVAPor") _
                        Else IvaPor = 0

                        If Not IsDBNull(dt.Rows(0).Item("RecargEquivPor")) Then RecEquPor = dt.Rows(0).Item("RecargEquivPor") _
                        Else RecEquPor = 0

                        If Not IsDBNull(dt.Rows(0).Item("RecargFinanPor")) Then RecFinPor = dt.Rows(0).Item("RecargFinanPor") _
                        Else RecFinPor = 0

                        If Not IsDBNull(dt.Rows(0).Item("DescProPagoPor")) Then ProPagoPor = dt.Rows(0).Item("DescProPagoPor") _
                        Else ProPagoPor = 0

                        ' The withholding percentage goes into Rec and is passed last to the
                        ' purchase calculation.
                        If Not IsDBNull(dt.Rows(0).Item("IRPFPor")) Then Rec = dt.Rows(0).Item("IRPFPor") _
                        Else Rec = 0

                        ' The purchase calculation takes the summed line amounts together with the
                        ' header percentages.
                        dt1 = negFinan.CalcularCabeceraFinancieroFacCompraActualizadorLineas(Ivas, SubTotLin, TotalLin, DescPor, IvaPor, RecEquPor, RecFinPor, ProPagoPor, Rec)

                        ' Actualiza la BBDD. Cabecera.

                        negficha.EjecutarSQL("UPDATE FaCompra SET SubTotal=" & negficha.FormatoSql(dt1.Rows(0).Item("subtotal")) & _
                               ",     DescEur=" & negficha.FormatoSql(dt1.Rows(0).Item("DescEuros")) & _
                               ",     BaseImponible=" & negficha.FormatoSql(dt1.Rows(0).Item("BaseImponible")) & _
                               ",     IVAEuros=" & negficha.FormatoSql(dt1.Rows(0).Item("IVAEuros")) & _
                               ",     RecargEquivEur=" & negficha.FormatoSql(dt1.Rows(0).Item("REEuros")) & _
                               ",     RecargFinanEur=" & negficha.FormatoSql(dt1.Rows(0).Item("RFEuros")) & _
                               ",     DescProPagoEur=" & negficha.FormatoSql(dt1.Rows(0).Item("ProPagoEuros")) & _
                               ",     Total=" & negficha.FormatoSql(dt1.Rows(0).Item("TotalCab")) & _
                               ",     IRPFEur=" & negficha.FormatoSql(dt1.Rows(0).Item("IRPFEuros")) & _
                               ",     TotalSinRetencion=" & negficha.FormatoSql(dt1.Rows(0).Item("TotalSinRetencion")) & _
                               " WHERE idFaCompra=" & idFact, NEGGeneral.General.tipoAcceso.LecturaRemoto)

                    Else

                        ' Same warning as for sales, using the purchase invoice id.
                        StrError = StrError & "   - La factura de ID " & idFact & " no ha podido actualizar los datos de cabecera. " & vbCrLf
                        Exit Sub
                    End If
            End Select


        Catch ex As Exception
            ' A failure here leaves the header with its old amounts.
            MessageBox.Show(ex.Message, "recalcularCabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Changing the start date reloads the grid for whichever circuit is checked. With neither
    ''' checked, nothing reloads and Circuito keeps its value.
    ''' </summary>
    Private Sub FIni_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FIni.ValueChanged
        ' Both checks are evaluated, but with radio buttons at most one reload should happen.
        If RB_FC.Checked = True Then
            Circuito = "COMPRAS"
            cargarGrid("COMPRAS")
        End If
        If RB_FV.Checked = True Then
            Circuito = "VENTAS"
            cargarGrid("VENTAS")
        End If
    End Sub

    ''' <summary>
    ''' The end date triggers the same reload as the start date, so either change refreshes the list
    ''' for the new range.
    ''' </summary>
    Private Sub FFin_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FFin.ValueChanged
        ' Circuito is set again before loading, matching the radio handlers.
        If RB_FC.Checked = True Then
            Circuito = "COMPRAS"
            cargarGrid("COMPRAS")
        End If
        If RB_FV.Checked = True Then
            Circuito = "VENTAS"
            cargarGrid("VENTAS")
        End If
    End Sub

#End Region

End Class
