' Turns the purchase order lines ticked in the grid into purchase delivery notes, and then brings
' the order and line states up to date. Load reads two configuration values and fills the grid.
' EjecutarProceso validates the selection with comprobacionDatos, builds an NEGPrilaLin.Compras
' object for the chosen grouping and discount case, and runs it. It then updates line states
' before header states, reports stock incidents, recalculates annex stock and links pending serial
' numbers to the new delivery lines. The dtFilasSeleccionadas, CasoDto and dterror fields carry
' state between these steps. Ticking or unticking a row in the grid can open the serial-number
' dialogs before generation.
Imports DevExpress.XtraGrid.Columns
Imports NEGPrilaLin
Imports NEGFichas
Imports NEGGeneral
Imports PREAsignacionProyectos
Imports PRENSerie

''' <summary>
''' Runs in multi-generation mode on the base grid-action form. Selection, the grid (GV) and
''' RefrescarGrid/RefrescarDatos come from that base, and this class adds validation and
''' post-generation bookkeeping.
''' </summary>
Public Class EA_PedCompra_T_General
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid
#Region "Declaraciones"
    ''' <summary>
    ''' Runs every SQL read and write in this form. Statements are built by concatenating ids taken
    ''' from the grid or from earlier queries.
    ''' </summary>
    Dim NegFicha As New NEGFichas.General
    ''' <summary>
    ''' Used only to recalculate stock for annex materials after generation.
    ''' </summary>
    Dim nggeneral As New NEGGeneral.General
    Dim DtLinPed As New DataTable
    Dim DtPedLin As New DataTable
    Dim idPedVenta, idPedVentaLin As Integer
    Dim negAlmacen As New Almacen
    ''' <summary>
    ''' idCfgCampo of the CfgCampo row named opAlCompraCab_T_General. It is read once in Load and
    ''' passed to every Compras object.
    ''' </summary>
    Dim idCfgCampoDest As Integer
    ''' <summary>
    ''' Holds the UPDATE built in EstadoLineasPedido.
    ''' </summary>
    Dim cadenaSQL As String
    ''' <summary>
    ''' Rebuilt on each run of EjecutarProceso. EstadoLineasPedido reads its
    ''' cadenaidLineasInsertadas, so that method needs an earlier run.
    ''' </summary>
    Dim negFinanciero As Compras
    Dim dtAlmacen As New DataTable
    ''' <summary>
    ''' Value of configuration parameter SNEGCC, converted to Boolean in Load and passed to Compras.
    ''' </summary>
    Dim tipStock As Boolean
    ''' <summary>
    ''' Single-column ("Error") table of validation messages. comprobacionDatos clears and refills
    ''' it on each run, and it is handed to FrmCamposVacios when not empty.
    ''' </summary>
    Dim dterror As New DataTable
    Dim CasoDto As String
#End Region

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        Try
            InitializeComponent()
        Catch ex As Exception
            ' A failure in InitializeComponent is shown rather than rethrown, so the form object
            ' is still created.
            MessageBox.Show(ex.Message, "CONSTRUCTOR", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    ''' <summary>
    ''' Everything after a failing step is skipped, because one Try covers the whole load. The
    ''' failing step shows its message, and the grid may then stay empty and dterror may lack its
    ''' column.
    ''' </summary>
    Private Sub EA_PedCompra_T_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Switches the base form into its multiple-generation layout.
            Me.tipoPantalla = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.enumTipoPantalla.GeneracionMultiple
            Me.ControlAlmacen = True

            'Añadimos la/s operación/es que requiere
            CmBtnEjecutarProceso.Items.Add("Generar Albaranes")
            ' Names the only process entry added here. The next statement builds the stored
            ' procedure name from the form's Name, so renaming the form changes which procedure is
            ' used.
            CmBtnEjecutarProceso.Items(0).Name = "ActualizarDatos"

            'Añadimos, si procede, el nombre del procedimiento almacenado a ejecutar
            NombreProc = "EXEC PEA_" & Me.Name

            ' Rows(0)(0) throws when no CfgCampo row has that internal name, which ends the load
            ' at this point.
            idCfgCampoDest = NegFicha.EjecutarSelect("SELECT idCfgCampo " & _
                                                     " FROM  CfgCampo " & _
                                                     " WHERE NombreInterno='opAlCompraCab_T_General'", NEGGeneral.General.tipoAcceso.LECTURAESCRITURA).Rows(0)(0)

            ' The Valor text is converted implicitly to Boolean, so a value that is not a valid
            ' Boolean throws here.
            tipStock = NegFicha.EjecutarSelect("SELECT Valor " & _
                                               " FROM  CfgParametro " & _
                                               " WHERE RefParametro='SNEGCC'").Rows(0)(0)

            Me.RefrescarGrid()

            GV.BestFitColumns()

            ' The column must exist before comprobacionDatos adds message rows. It is added once
            ' per load.
            Me.dterror.Columns.Add("Error", GetType(String))
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EA_PedCompra_T_General_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Full generation pipeline. It does nothing when no line is selected or when validation fails,
    ''' and any exception in the chain stops the remaining steps and is only shown.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(ByVal Caso As String)
        ' The base implementation runs first, before any of the checks below.
        MyBase.EjecutarProceso(Caso)
        ' Stays -1 when the default grouping option is chosen, because only the financial and
        ' client options change it.
        Dim tipoAgrupacion As Integer = -1
        Try
            If Me.dtFilasSeleccionadas.Rows.Count > 0 Then
                ' On failure the error list is already on screen, and no data has been written.
                If comprobacionDatos() Then
                    '-1 Ninguno, 0 Financiero, 1 Cliente
                    If rbFinanciero.Checked = True Then
                        tipoAgrupacion = 0
                    ElseIf rbCliente.Checked = True Then
                        tipoAgrupacion = 1
                    End If

                    ' CasoDto is a field that is cleared at the start of comprobacionDatos and only
                    ' assigned in its client mode. When that check leaves it unset, NORMAL is used.
                    If Me.CasoDto Is Nothing Then
                        Me.CasoDto = "NORMAL"
                    End If

                    'Comprobación de fila
                    Me.dtFilasSeleccionadas = Me.comprobarFilasSel(Me.dtFilasSeleccionadas)

                    Select Case Me.CasoDto
                        Case Is = "NORMAL", "TODOSIGUAL"
                            ' The table names tell Compras which order tables to read from and
                            ' which delivery-note tables to write to. The grouping mode and stock
                            ' flag come from the form.
                            negFinanciero = New NEGPrilaLin.Compras("PedCompra", _
                                                        "PedCompraLinea", _
                                                        "PedCompraAnexo", _
                                                        "AlCompraCab", _
                                                        "AlCompraLin", _
                                                        "AlCompraAnexo", _
                                                        "TipAgruparPedPro", _
                                                        Me.dtFilasSeleccionadas, _
                                                        Me.idCfgCampoDest, _
                                                        tipoAgrupacion, _
                                                        Date.Now, _
                                                        Me.tipStock, _
                                                        "NORMAL")
                        Case Is = "DIFERENTE"
                            Me.negFinanciero = New NEGPrilaLin.Compras("PedCompra", _
                                                                            "PedCompraLinea", _
                                                                            "PedCompraAnexo", _
                                                                            "AlCompraCab", _
                                                                            "AlCompraLin", _
                                                                            "AlCompraAnexo", _
                                                                            "TipAgruparPedPro", _
                                                                            Me.dtFilasSeleccionadas, _
                                                                            Me.idCfgCampoDest, _
                                                                            tipoAgrupacion, _
                                                                            Date.Now, _
                                                                            Me.tipStock, _
                                                                            Me.CasoDto)
                    End Select
                    ' Every step below reads what this call has written, so it must come first.
                    Me.negFinanciero.EjecutarProceso()
                    ' Line states must be updated before header states, because EstadoCab derives
                    ' each order's state from its lines.
                    Me.EstadoLin()
                    Me.EstadoCab()

                    ' Shown after state updates so incidents from this run are reported before the
                    ' grid is refreshed.
                    Me.ComprobarErrores()

                    ' Only the constructor is called. It receives the processed lines and the
                    ' source and destination line tables.
                    Dim Herencia As New PREAsignacionProyectos.HerenciaPry(Me.dtFilasSeleccionadas, "PedCompraLinea", "AlCompraLin")

                    'Recalculamos el stock actual del material anexo.
                    Me.RecalcularStockMatAnexo(dtFilasSeleccionadas)
                    ' Needs the delivery lines created above to exist, so it runs after
                    ' generation.
                    Me.ComprobarAlCompraLinNSerie()
                    Me.RefrescarDatos()
                End If
            Else
                ' Reached only when nothing is ticked in the grid.
                MessageBox.Show("Seleccionar al menos línea.", "Ejecutar Proceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ' Any exception from validation or from the post-generation steps lands here.
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when no message was added to dterror. When there are messages, it shows
    ''' them and returns False. It has no handler of its own, so conversion errors on bad row values
    ''' go up to EjecutarProceso.
    ''' </summary>
    Private Function comprobacionDatos() As Boolean
        Dim comprueva As Boolean
        Dim i As Integer
        Dim tablaLineasSel As DataTable
        Dim j, nfilas As Integer
        Dim k As Integer
        Dim Nlineas As Integer
        Dim idPedidoCom As Integer
        Dim lineasPed As Integer
        Dim tablaLineasPed As DataTable
        Dim MostrarLineasPed As DataTable
        Dim MostrarCabecera As DataTable
        Dim idpedcom As Integer
        Dim Cabeceras As DataTable
        Dim idProveedor As Integer
        Dim NumOfi As String
        Dim tablaProAnexo As DataTable
        ' Both are reset so messages and the discount case from a previous run cannot leak into
        ' this one.
        Me.dterror.Rows.Clear()
        Me.CasoDto = Nothing
        ' Checks that apply to every grouping mode: a supplier must be set and the valid quantity
        ' must be present and non-zero.
        For i = 0 To Me.dtFilasSeleccionadas.Rows.Count - 1
            ' A null supplier makes CInt throw rather than adding a message.
            If CInt(Me.dtFilasSeleccionadas.Rows(i)("idProveedor")) = 0 Then
                Me.dterror.Rows.Add("El pedido de compra " & Me.dtFilasSeleccionadas.Rows(i)("NumOficial").ToString & " no tiene proveedor.")
            End If

            ' An empty value and a zero value give the same message, while text that is not
            ' numeric throws in CDbl.
            If Me.dtFilasSeleccionadas.Rows(i)("CantidadValida").ToString = "" Then
                Me.dterror.Rows.Add("Al pedido de compra " & Me.dtFilasSeleccionadas.Rows(i)("NumOficial").ToString & " se le ha asignado una 'cantidad valida' no valida")
            ElseIf CDbl(Me.dtFilasSeleccionadas.Rows(i)("CantidadValida")) = 0 Then
                Me.dterror.Rows.Add("Al pedido de compra " & Me.dtFilasSeleccionadas.Rows(i)("NumOficial").ToString & " se le ha asignado una 'cantidad valida' no valida")
            End If
        Next


        ' Client grouping. The selected lines are copied into the auxiliary table so they can be
        ' grouped by order and by header discount in SQL.
        If Me.rbCliente.Checked Then

            'comprobar cuantas veces aparece el idCompraCab en la consulta. Si aparece mas de una vez: crear una tabla temporal
            'Obtener el campo descPor de PedCompra de nInterno desCompraCab y de pedCompraLinea descPor
            'insertarlos en la tabla temporal a la par que el idPedidoCompra
            'Hacer un group by de idPedidoCompra y descPor: Si hay mas de un descPor y los dos son diferentes de cero: mensaje de error.
            'fin. 


            'Creacion de Tabla Temporal
            NegFicha.EjecutarSelect("EXEC PEA_EA_PedCompra_CrearTablaAuxiliar", NEGGeneral.General.tipoAcceso.SOLOLECTURA)
            ' One row per selected line. The discounts are written with the invariant culture so
            ' the SQL always gets a dot decimal (for example 12,5 becomes 12.5). descPor1 goes
            ' into the descPorLin column.
            For j = 0 To Me.dtFilasSeleccionadas.Rows.Count - 1
                NegFicha.EjecutarSQL("INSERT INTO TablaLineasSeleccionadas " & _
                                 "(idPedCompra, idPedCompraLinea, descPor, descPorLin, idProveedor) VALUES (" & _
                                 CInt(Me.dtFilasSeleccionadas.Rows(j)("idPedCompra")) & ", " & _
                                 CInt(Me.dtFilasSeleccionadas.Rows(j)("idPedCompraLinea")) & ", " & _
                                 CDbl(Me.dtFilasSeleccionadas.Rows(j)("descPor")).ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & _
                                 CDbl(Me.dtFilasSeleccionadas.Rows(j)("descPor1")).ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & _
                                 CInt(Me.dtFilasSeleccionadas.Rows(j)("idProveedor")) & ") ")
            Next

            tablaLineasSel = New DataTable
            ' Number of selected lines per order. For example, three lines from order 7 and one
            ' from order 9 give (3, 7) and (1, 9).
            tablaLineasSel = NegFicha.EjecutarSelect("SELECT COUNT(*) AS NLineas, idPedCompra FROM TablaLineasSeleccionadas GROUP BY idPedCompra", NEGGeneral.General.tipoAcceso.SOLOLECTURA)
            If tablaLineasSel.Rows.Count > 0 Then
                For k = 0 To tablaLineasSel.Rows.Count - 1
                    Nlineas = CInt(tablaLineasSel.Rows(k)("NLineas"))
                    idPedidoCom = CInt(tablaLineasSel.Rows(k)("idPedCompra"))
                    ' Discount checks run only for orders with more than one selected line.
                    ' CasoDto is set only on this path, so with single-line orders it stays
                    ' unset.
                    If Nlineas > 1 Then

                        tablaLineasPed = New DataTable
                        ' The selected lines of the current order, checked one at a time.
                        tablaLineasPed = NegFicha.EjecutarSelect("SELECT idPedCompraLinea FROM TablaLineasSeleccionadas WHERE idPedCompra=" & idPedidoCom, NEGGeneral.General.tipoAcceso.SOLOLECTURA)

                        For lineasPed = 0 To tablaLineasPed.Rows.Count - 1
                            idpedcom = CInt(tablaLineasPed.Rows(lineasPed)("idPedCompraLinea"))
                            MostrarLineasPed = New DataTable
                            ' The line discount is read from the stored line, not from the grid
                            ' value.
                            MostrarLineasPed = NegFicha.EjecutarSelect("SELECT DescPor FROM PedCompraLinea WHERE idPedCompraLinea=" & idpedcom, NEGGeneral.General.tipoAcceso.SOLOLECTURA)

                            If MostrarLineasPed.Rows.Count > 0 Then
                                ' A discounted line is an error only if its order header also has
                                ' a non-zero discount.
                                If CDbl(MostrarLineasPed.Rows(0)("DescPor")) > 0 Then
                                    MostrarCabecera = New DataTable
                                    MostrarCabecera = NegFicha.EjecutarSelect("SELECT NumOficial, DescPor FROM PedCompra WHERE idPedCompra=" & idPedidoCom, NEGGeneral.General.tipoAcceso.SOLOLECTURA)

                                    If MostrarCabecera.Rows.Count > 0 Then
                                        If CDbl(MostrarCabecera.Rows(0)("DescPor")) <> 0 Then
                                            ' Added once per discounted line, so an order with two
                                            ' such lines produces the message twice.
                                            Me.dterror.Rows.Add("El pedido de compra " & MostrarCabecera.Rows(0)("NumOficial").ToString & ", tiene descuento a nivel de línea y de cabecera. No válido para la agrupación por cliente.")
                                        End If
                                    End If
                                Else
                                    Cabeceras = New DataTable
                                    ' Groups the whole auxiliary table by header discount and
                                    ' supplier, not only the current order. The result is the same
                                    ' for every line that reaches here, so the last assignment
                                    ' decides nothing new.
                                    Cabeceras = NegFicha.EjecutarSelect("SELECT COUNT(*) AS QLineas, DescPor AS Descuento, idProveedor FROM TablaLineasSeleccionadas GROUP BY DescPor, idProveedor", NEGGeneral.General.tipoAcceso.SOLOLECTURA)

                                    If Cabeceras.Rows.Count = 1 And CDbl(Cabeceras.Rows(0)("Descuento")) = 0 Then
                                        Me.CasoDto = "NORMAL"

                                    ElseIf Cabeceras.Rows.Count = 1 And CDbl(Cabeceras.Rows(0)("Descuento")) > 0 Then
                                        Me.CasoDto = "TODOSIGUAL"

                                    ElseIf Cabeceras.Rows.Count > 1 Then
                                        Me.CasoDto = "DIFERENTE"

                                    End If


                                End If
                            End If
                        Next


                    End If
                Next

            End If

        ElseIf Me.rbDefecto.Checked Then


            ' Default grouping. The supplier of each selected line must have at least one ProAnexo
            ' row.
            For nfilas = 0 To Me.dtFilasSeleccionadas.Rows.Count - 1

                tablaProAnexo = New DataTable
                ' Implicit conversion, so a null supplier throws here.
                idProveedor = Me.dtFilasSeleccionadas.Rows(nfilas).Item("idProveedor")
                NumOfi = Me.dtFilasSeleccionadas.Rows(nfilas).Item("NumOficial").ToString
                tablaProAnexo = NegFicha.EjecutarSelect("SELECT * FROM ProAnexo WHERE idProveedor=" & idProveedor, NEGGeneral.General.tipoAcceso.SOLOLECTURA)

                If tablaProAnexo.Rows.Count < 1 Then
                    ' Checked per line, so an order with several selected lines can repeat this
                    ' message.
                    Me.dterror.Rows.Add("El pedido de compra " & NumOfi & ", no tiene definido el tipo de agrupación (Proveedor - Anexo). No válido para la agrupación por defecto.")
                End If

            Next

        End If

        If Me.dterror.Rows.Count > 0 Then
            comprueva = False
            ' Shown modeless with this form as owner, so the function returns False without
            ' waiting for the list to be closed.
            Dim error1 As New FrmCamposVacios(dterror)
            error1.Show(Me)
        Else
            comprueva = True
        End If


        Return comprueva
    End Function

    ''' <summary>
    ''' Marks the lines recorded by the last Compras run with state 1. It needs negFinanciero from
    ''' an earlier EjecutarProceso.
    ''' </summary>
    Private Sub EstadoLineasPedido()
        Try
            ' An empty id list means no lines were inserted, and no UPDATE is sent.
            If Not negFinanciero.cadenaidLineasInsertadas = "" Then
                ' cadenaidLineasInsertadas is placed directly inside IN ( ... ), so it must be a
                ' comma-separated list of ids.
                cadenaSQL = " UPDATE PedCompraLinea " & _
                            " SET idTipEstadoPedCompraLinea = 1 " & _
                            " WHERE (idPedcompraLinea IN( " & negFinanciero.cadenaidLineasInsertadas & " ) )"

                NegFicha.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.SOLOLECTURA)
            End If
        Catch ex As Exception
            'Si existe fallo en algún punto
            MessageBox.Show("LINEA NUMERO: " & vbCrLf & ex.Message, "EstadoLineasPedido", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Derives each selected line's state from its stored quantities after generation. It reads the
    ''' database rather than the grid because Compras has changed the pending quantity.
    ''' </summary>
    Private Sub EstadoLin()
        Dim dtLin As DataTable
        Dim i, idLin As Integer
        Dim Cant, CantPte, CantSer As Double
        If Me.dtFilasSeleccionadas.Rows.Count > 0 Then
            For i = 0 To Me.dtFilasSeleccionadas.Rows.Count - 1
                idLin = CInt(Me.dtFilasSeleccionadas.Rows(i)("idPedCompraLinea"))
                ' A line that no longer exists is skipped without error.
                dtLin = NegFicha.EjecutarSelect("SELECT * FROM PedCompraLinea WHERE idPedCompraLinea=" & idLin)
                If dtLin.Rows.Count > 0 Then
                    Cant = CDbl(dtLin.Rows(0)("Cantidad"))
                    CantPte = CDbl(dtLin.Rows(0)("CantPteServir"))
                    CantSer = CDbl(dtLin.Rows(0)("CantServida"))
                    ' Example: Cantidad 10 with 4 still pending gives state 1, and 0 pending gives
                    ' state 2. With 10 pending (nothing served yet) the state is left as it is.
                    If CantPte > 0 And CantPte < Cant Then
                        NegFicha.EjecutarSQL("UPDATE PedCompraLinea SET idTipEstadoPedCompraLinea=1 WHERE idPedCompraLinea=" & idLin)
                    ElseIf CantPte = 0 Then
                        NegFicha.EjecutarSQL("UPDATE PedCompraLinea SET idTipEstadoPedCompraLinea=2 WHERE idPedCompraLinea=" & idLin)
                    End If
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Recomputes each affected order's header state from all of its lines, not only the selected
    ''' ones. An order with several selected lines is recomputed once per line, with the same result
    ''' each time.
    ''' </summary>
    Private Sub EstadoCab()
        Dim dtLin As DataTable
        Dim i, idCab, j As Integer
        Dim NSin, NPar, NCom, NOtr As Integer
        Dim dig As String
        If Me.dtFilasSeleccionadas.Rows.Count > 0 Then
            For i = 0 To Me.dtFilasSeleccionadas.Rows.Count - 1
                idCab = CInt(Me.dtFilasSeleccionadas.Rows(i)("idPedCompra"))
                ' Reads the states written by EstadoLin, which is why EstadoCab must run after it.
                dtLin = NegFicha.EjecutarSelect("SELECT idTipEstadoPedCompraLinea FROM PedCompraLinea WHERE idPedCompra=" & idCab)
                If dtLin.Rows.Count > 0 Then
                    ' Counters are reset per order, so tallies from one order never carry into the
                    ' next.
                    NPar = 0
                    NSin = 0
                    NCom = 0
                    NOtr = 0
                    dig = ""
                    For j = 0 To dtLin.Rows.Count - 1
                        Select Case CInt(dtLin.Rows(j)("idTipEstadoPedCompraLinea"))
                            Case Is = 0
                                NSin = NSin + 1
                            Case Is = 1
                                NPar = NPar + 1
                            Case Is = 2
                                NCom = NCom + 1
                            Case Is = 3
                                NOtr = NOtr + 1
                        End Select
                    Next
                    ' Example: states {2,2} give TOTALMENTE SERVIDO, {0,0} give NO SERVIDO, {0,2}
                    ' and any set with a 1 give PARCIALMENTE SERVIDO. State 3 is counted but never
                    ' tested, so {2,3} counts as fully served and {3} alone leaves the header
                    ' unchanged.
                    If NSin = 0 And NPar = 0 And NCom > 0 Then
                        dig = "TOTALMENTE SERVIDO"
                    ElseIf NSin > 0 And NPar = 0 And NCom = 0 Then
                        dig = "NO SERVIDO"
                    ElseIf NSin > 0 And NPar = 0 And NCom > 0 Then
                        dig = "PARCIALMENTE SERVIDO"
                    ElseIf NSin >= 0 And NPar > 0 Then
                        dig = "PARCIALMENTE SERVIDO"
                    End If
                    Select Case dig
                        Case Is = "NO SERVIDO"
                            NegFicha.EjecutarSQL("UPDATE PedCompra SET idTipEstadoPedCompra=0 WHERE idPedCompra=" & idCab)
                        Case Is = "PARCIALMENTE SERVIDO"
                            NegFicha.EjecutarSQL("UPDATE PedCompra SET idTipEstadoPedCompra=1 WHERE idPedCompra=" & idCab)
                        Case Is = "TOTALMENTE SERVIDO"
                            NegFicha.EjecutarSQL("UPDATE PedCompra SET idTipEstadoPedCompra=2 WHERE idPedCompra=" & idCab)
                    End Select
                Else
                    ' An order with no lines at all gets header state 0.
                    NegFicha.EjecutarSQL("UPDATE PedCompra SET idTipEstadoPedCompra=0 WHERE idPedCompra=" & idCab)
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Reloads the grid on demand and refits the columns to the new data.
    ''' </summary>
    Private Sub btnActualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActualizar.Click

        Me.RefrescarGrid()
        Me.GV.BestFitColumns()

    End Sub

    ''' <summary>
    ''' Shows, then empties, the rows of TMPErrorActuStock. The table is looked up in SysObjects
    ''' first, so when it does not exist nothing is queried.
    ''' </summary>
    Private Sub ComprobarErrores()
        Dim dtComprobarTMP As New DataTable
        Dim dtErrores As New DataTable
        Dim mensaje As String

        Try
            dtComprobarTMP = NegFicha.EjecutarSelect("SELECT * FROM SysObjects WHERE name='TMPErrorActuStock'", NEGGeneral.General.tipoAcceso.SOLOLECTURA)
            If dtComprobarTMP.Rows.Count > 0 Then
                dtErrores = NegFicha.EjecutarSelect("SELECT * FROM TMPErrorActuStock ", NEGGeneral.General.tipoAcceso.SOLOLECTURA)
                If dtErrores.Rows.Count > 0 Then
                    mensaje = "En el proceso de generación de albaranes de compra, se han producido las siguientes incidencias: " & vbNewLine & vbNewLine
                    For i As Integer = 0 To dtErrores.Rows.Count - 1
                        ' Each incident is written as "<id>.- Material: <id> - <description>
                        ' Incidencia: <text>." on its own line.
                        mensaje += dtErrores.Rows(i).Item("idTMPErrorActuStock").ToString & ".- Material: " & dtErrores.Rows(i).Item("idMaterial").ToString & " - " & dtErrores.Rows(i).Item("desMaterial").ToString & " Incidencia: " & dtErrores.Rows(i).Item("desError").ToString & ". " & vbNewLine

                    Next
                    MessageBox.Show(mensaje, "Incidencias", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    ' Deleted after display so the same incidents are not reported on the next
                    ' run.
                    NegFicha.EjecutarSQL("DELETE FROM TMPErrorActuStock", NEGGeneral.General.tipoAcceso.SOLOLECTURA)

                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ComprobarErrores", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Changes the decimal point in each CantidadValida value to a comma, for example "2.5" becomes
    ''' "2,5". It edits the table passed in and returns that same table, so the caller's field is
    ''' changed in place.
    ''' </summary>
    Private Function comprobarFilasSel(ByVal dtFilasSeleccionadas As DataTable) As DataTable

        Dim CambioComa As String
        Dim fila As Integer

        Try

            If dtFilasSeleccionadas.Rows.Count > 0 Then
                For fila = 0 To dtFilasSeleccionadas.Rows.Count - 1
                    CambioComa = dtFilasSeleccionadas.Rows(fila)("CantidadValida").ToString

                    CambioComa = Replace(CambioComa, ".", ",")
                    dtFilasSeleccionadas.Rows(fila)("CantidadValida") = CambioComa

                Next
            End If

            ' The return value is set both here and in the handler, so a failure partway returns
            ' the table with only some rows converted.
            comprobarFilasSel = dtFilasSeleccionadas

        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarFilasSel", MessageBoxButtons.OK, MessageBoxIcon.Information)
            comprobarFilasSel = dtFilasSeleccionadas
        End Try

    End Function

    ''' <summary>
    ''' Recalculates stock once per selected line whose material id is not null, -1 or 0. A material
    ''' on several lines is recalculated several times. Errors stop the loop and are shown.
    ''' </summary>
    Private Sub RecalcularStockMatAnexo(ByVal dtFilasSeleccionadas As DataTable)
        'Recalcuar el Stock Actual del Material Anexo
        Dim i As Integer
        Dim idmatanexo As Integer

        Try
            If dtFilasSeleccionadas.Rows.Count > 0 Then
                For i = 0 To dtFilasSeleccionadas.Rows.Count - 1
                    If Not IsDBNull(dtFilasSeleccionadas.Rows(i)("idMaterial")) AndAlso _
                    Not dtFilasSeleccionadas.Rows(i)("idMaterial").ToString = "-1" AndAlso _
                    Not dtFilasSeleccionadas.Rows(i)("idMaterial").ToString = "0" Then
                        idmatanexo = CInt(dtFilasSeleccionadas.Rows(i)("idMaterial"))
                        nggeneral.recalcularStockActualMatAnexo(idmatanexo)
                    End If
                Next
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "RecalcularStockMatAnexo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Runs only for the selection column. Ticking a line whose material has serial numbers in its
    ''' warehouse opens the serial dialog and takes the valid quantity from it. Unticking offers to
    ''' retire serials when there are more of them than stock.
    ''' </summary>
    Private Sub GV_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GV.CellValueChanged
        Dim idMat As Integer
        Dim DesLin As String
        Dim idAlmacen As Integer
        Dim DesAlmacen As String
        Dim dtAlmacen As DataTable
        Dim CantPdtServ As Integer
        Dim CantValida, IdPedLin As Integer
        Dim FrmNewSerie As FrmNSerie
        Dim dtCantValidaTMP As DataTable
        Dim idMatMatAnexo As Integer
        Dim DesLinMatAnexo As String

        Dim dtMatAnexoNSerieSI As DataTable
        Dim dtMatNSerie As DataTable
        Dim dtSTOCK As DataTable
        Dim inSERIE, STOCK As Integer

        Try
            If e.Column.Name = "colSeleccion" Then
                ' sender is typed Object, so FocusedRowHandle is resolved at run time and acts on
                ' the focused row, not necessarily on e.RowHandle.
                If CBool(GV.GetRowCellValue(sender.FocusedRowHandle, "Seleccion")) Then
                    'Cuando se "marque" la casilla de selección:
                    '   comprobar si es Si en la propiedad gestión de números de serie,
                    '   en ese caso:
                    '       Abrir formulario de nSerie (con su correspondiente número de líneas), en el que se ruteará 
                    '       la funcionalidad de mostrar la pantalla de número de serie de albarán de compra "GENERARALCOMPRA"
                    idMat = CInt(GV.GetRowCellValue(sender.FocusedRowHandle, "idMaterial"))
                    DesLin = GV.GetRowCellValue(sender.FocusedRowHandle, "DesLinea").ToString
                    ' Material ids 0 and -1 mean no material, so no serial handling happens for
                    ' them.
                    If Not idMat = 0 And Not idMat = -1 Then
                        ' A null or empty warehouse becomes -1 with an empty name. The MATALMACEN
                        ' lookup then runs with IDALMACEN -1.
                        If IsDBNull(GV.GetRowCellValue(sender.FocusedRowHandle, "idAlmacen")) Then
                            idAlmacen = -1
                            DesAlmacen = ""
                        Else
                            If GV.GetRowCellValue(sender.FocusedRowHandle, "idAlmacen").ToString = "" Then
                                idAlmacen = -1
                                DesAlmacen = ""
                            Else
                                idAlmacen = CInt(GV.GetRowCellValue(sender.FocusedRowHandle, "idAlmacen"))
                                DesAlmacen = GV.GetRowCellValue(sender.FocusedRowHandle, "NomAlmacen").ToString
                            End If
                        End If

                        ' CInt rounds fractional quantities, for example 2.5 becomes 2 under
                        ' banker's rounding.
                        CantPdtServ = CInt(GV.GetRowCellValue(sender.FocusedRowHandle, "CantPteServir"))
                        IdPedLin = CInt(GV.GetRowCellValue(sender.FocusedRowHandle, "idPedCompraLinea"))
                        CantValida = CInt(GV.GetRowCellValue(sender.FocusedRowHandle, "CantidadValida"))

                        dtAlmacen = New DataTable
                        dtAlmacen = NegFicha.EjecutarSelect("SELECT * FROM MATALMACEN WHERE IDMATERIAL=" & idMat & " AND IDALMACEN=" & idAlmacen)
                        If dtAlmacen.Rows.Count > 0 Then
                            ' Only materials with serial management in this warehouse open the
                            ' dialog. For others the row stays ticked with its current quantity.
                            If CBool(dtAlmacen.Rows(0)("GestionNumSerie")) Then
                                ' Opened modally with the pending quantity and the order line, so
                                ' the lines below run only after the dialog is closed.
                                FrmNewSerie = New FrmNSerie(idMat, DesLin, idAlmacen, DesAlmacen, CantPdtServ, "GENERARALCOMPRA", IdPedLin)
                                FrmNewSerie.ShowDialog()
                                dtCantValidaTMP = New DataTable
                                ' The first row of TMPaddCAsignar is read once the dialog has
                                ' closed and is taken as the valid quantity.
                                dtCantValidaTMP = NegFicha.EjecutarSelect("SELECT * FROM TMPaddCAsignar", NEGGeneral.General.tipoAcceso.SOLOLECTURA)
                                If dtCantValidaTMP.Rows.Count > 0 Then
                                    CantValida = CInt(dtCantValidaTMP.Rows(0)("CantidadValida"))
                                    ' A zero quantity unticks the row and blanks CantidadValida.
                                    ' With no row at all, the quantity becomes 0 but the row stays
                                    ' ticked, which validation later reports.
                                    If CantValida = 0 Then
                                        GV.SetRowCellValue(sender.FocusedRowHandle, "Seleccion", False)
                                        GV.SetRowCellValue(sender.FocusedRowHandle, "CantidadValida", "")
                                    Else
                                        GV.SetRowCellValue(sender.FocusedRowHandle, "CantidadValida", CantValida)
                                    End If
                                Else
                                    CantValida = 0
                                    GV.SetRowCellValue(sender.FocusedRowHandle, "CantidadValida", CantValida)
                                End If
                            End If
                        End If

                    End If
                Else
                    'Cuando se "desmarque" la casilla de selección:
                    '   comprobar si el material es de nSerie, en caso de ser afirmativo:
                    '       directamente des-reservar en "null" los números de serie asociados a esa línea
                    idMatMatAnexo = CInt(GV.GetRowCellValue(sender.FocusedRowHandle, "idMaterial"))
                    DesLinMatAnexo = GV.GetRowCellValue(sender.FocusedRowHandle, "DesLinea").ToString

                    If Not idMatMatAnexo = 0 And Not idMatMatAnexo = -1 Then
                        IdPedLin = CInt(GV.GetRowCellValue(sender.FocusedRowHandle, "idPedCompraLinea"))

                        dtMatAnexoNSerieSI = New DataTable
                        ' Unlike the tick branch, this checks every warehouse of the material, not
                        ' just the row's own warehouse.
                        dtMatAnexoNSerieSI = NegFicha.EjecutarSelect("SELECT * FROM MATALMACEN WHERE IDMATERIAL=" & idMatMatAnexo & " AND GESTIONNUMSERIE=1", NEGGeneral.General.tipoAcceso.SOLOLECTURA)
                        If dtMatAnexoNSerieSI.Rows.Count > 0 Then
                            If CBool(dtMatAnexoNSerieSI.Rows(0)("GestionNumSerie")) Then

                                dtMatNSerie = New DataTable
                                ' Counts the material's serials in state 0, across all warehouses.
                                dtMatNSerie = NegFicha.EjecutarSelect("SELECT COUNT(*) AS NNSERIE FROM MATNSERIE WHERE IDMATERIAL=" & idMatMatAnexo & " AND IDTIPESTADONSERIE=0", NEGGeneral.General.tipoAcceso.SOLOLECTURA)

                                If dtMatNSerie.Rows.Count > 0 Then
                                    inSERIE = dtMatNSerie.Rows(0)("NNSERIE")

                                    dtSTOCK = New DataTable
                                    ' Total stock over the serial-managed warehouses, compared
                                    ' with the serial count below.
                                    dtSTOCK = NegFicha.EjecutarSelect("SELECT SUM(STOCK) AS STOCK FROM MATALMACEN WHERE IDMATERIAL=" & idMatMatAnexo & " AND GESTIONNUMSERIE=1", NEGGeneral.General.tipoAcceso.SOLOLECTURA)

                                    If dtSTOCK.Rows.Count > 0 Then
                                        STOCK = dtSTOCK.Rows(0)("STOCK")
                                    End If

                                    ' Example: 5 serials against a stock of 3 asks the user. On
                                    ' Yes, the retire dialog opens with both numbers and the order
                                    ' line.
                                    If inSERIE > STOCK Then
                                        If MessageBox.Show("El material que ha deseleccionado, tiene asignados más NSeries que stock existente en los almacenes. " & _
                                                           "A continuación de baja aquellos NSerie no disponibles.", "NSERIES", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then

                                            Dim FrmBajaSerie As New FrmNSerie(idMatMatAnexo, DesLinMatAnexo, IdPedLin, inSERIE, STOCK, "DAR_DE_BAJA")
                                            FrmBajaSerie.ShowDialog()

                                        End If

                                    End If

                                End If

                            End If

                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            ' Errors from reading cells or from the dialogs are shown here, and the cell change
            ' itself stays in place.
            MessageBox.Show(ex.Message, "GV_CellValueChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Attaches every serial-number row that has no delivery line to the newest delivery line
    ''' (highest idAlCompraLin) made from the same order line. It scans the whole table, not only
    ''' this run's lines.
    ''' </summary>
    Private Sub ComprobarAlCompraLinNSerie()
        Dim dtAlCompra As New DataTable
        Dim IdAlCompraLinNSerie As Integer
        Dim IdPedCompraLinea As Integer
        Dim Idx As Integer
        Dim dtPedCompra As DataTable
        Dim idAlCompraLin As Integer

        Try
            dtAlCompra = NegFicha.EjecutarSelect("SELECT * FROM AlCompraLinNSerie WHERE idAlCompraLin IS NULL", NEGGeneral.General.tipoAcceso.SOLOLECTURA)
            If dtAlCompra.Rows.Count > 0 Then
                For Idx = 0 To dtAlCompra.Rows.Count - 1
                    ' Rows with a null id or a null order line are skipped and stay unlinked.
                    If Not IsDBNull(dtAlCompra.Rows(Idx)("idAlCompraLinNSerie")) Then
                        IdAlCompraLinNSerie = CInt(dtAlCompra.Rows(Idx)("idAlCompraLinNSerie"))
                        If Not IsDBNull(dtAlCompra.Rows(Idx)("idPedCompraLin")) Then
                            IdPedCompraLinea = CInt(dtAlCompra.Rows(Idx)("idPedCompraLin"))

                            dtPedCompra = New DataTable
                            dtPedCompra = NegFicha.EjecutarSelect("SELECT * FROM AlCompraLin WHERE idPedCompraLinea=" & IdPedCompraLinea & " ORDER BY idAlCompraLin DESC", NEGGeneral.General.tipoAcceso.SOLOLECTURA)
                            If dtPedCompra.Rows.Count > 0 Then
                                idAlCompraLin = CInt(dtPedCompra.Rows(0)("idAlCompraLin"))

                                ' Rows with no matching delivery line are left unlinked and are
                                ' tried again on the next run.
                                NegFicha.EjecutarSQL("UPDATE AlCompraLinNSerie SET idAlCompraLin=" & idAlCompraLin & " WHERE IDAlCompraLinNSerie=" & IdAlCompraLinNSerie, NEGGeneral.General.tipoAcceso.SOLOLECTURA)

                            End If

                        End If
                    End If
                Next
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ComprobarAlCompraLinNSerie", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub


End Class
