' Lets the user attach selected delivery-note (albarán) lines to an existing sales or purchase
' invoice chosen from a grid. The constructor receives the selected lines and a circuit string,
' "VENTAS" or "COMPRAS", and later steps use it to build table and column names such as FaVentaLin
' or AlCompraLin. Load fills the grid with candidate invoices and builds the line summary that the
' double-click confirmation shows. Confirming calls asociarAFactura, which checks that all lines
' and the invoice share one customer or supplier, inserts one invoice line per delivery line,
' updates line and header states, and then recomputes the invoice header totals. Every database
' read and write is string-built SQL run through negficha.
Imports NEGGeneral
Imports System.Windows.Forms
Public Class FRMFacturas
    ''' <summary>
    ''' Rows the caller selected, one per delivery-note line. Depending on the circuit, the code
    ''' reads idAlVentaLin or idAlCompraLin, DesLinea, NumOficial and idCliente or idProveedor from
    ''' them.
    ''' </summary>
    Dim dtFilSel As New DataTable
    ''' <summary>
    ''' Circuit name. Most methods compare it upper-cased against "VENTAS" and "COMPRAS", and it
    ''' decides the Venta/Compra prefix in every table and column name used in the SQL.
    ''' </summary>
    Dim Circuito As String
    ''' <summary>
    ''' Text list of the selected lines, built once in Load and shown in the confirmation dialog
    ''' when an invoice is double-clicked.
    ''' </summary>
    Dim strLineas As String
    ''' <summary>
    ''' Data-access helper that runs every select and update in this form and also supplies new line
    ''' ids and numeric SQL formatting.
    ''' </summary>
    Dim negficha As New NEGFichas.General
    ''' <summary>
    ''' Supplies the header financial calculations that recalcularCabecera writes back to the
    ''' invoice.
    ''' </summary>
    Dim negfinan As New NEGFichas.Financiero 'Nuevo
    ''' <summary>
    ''' Gets one text line appended for each invoice whose header could not be recalculated because
    ''' the join returned no lines.
    ''' </summary>
    Dim strError As String

    ''' <summary>
    ''' InitializeComponent runs first so the grid controls exist before Load binds data to them.
    ''' Any exception is only shown in a message box, leaving the form built with whatever was
    ''' assigned before the failure.
    ''' </summary>
    Public Sub New(ByVal pdtFilSel As DataTable, ByVal pCircuito As String)
        MyBase.New()

        'Llamadas necesarias para el diseñador.
        Try
            InitializeComponent()
            dtFilSel = pdtFilSel
            Circuito = pCircuito

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CONSTRUCTOR FRMFacturas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Fills the invoice grid and prepares strLineas. The invoice query depends only on the
    ''' circuit, not on which lines were selected.
    ''' </summary>
    Private Sub FRMFacturas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dtFact As New DataTable
        Dim SQL, strIdLinAlb, strDesc, strAlbaran As String
        Try
            ' The stored procedure receives a document type per circuit plus two fixed date
            ' arguments that are identical for both circuits.
            Select Case Circuito.ToUpper
                Case "VENTAS"
                    SQL = "EXEC PEA_EA_AddAlbaranAFactura_T_General 'FACTURA_VENTAS', '01/01/2000', '01/01/2000'"
                Case "COMPRAS"
                    SQL = "EXEC PEA_EA_AddAlbaranAFactura_T_General 'FACTURA_COMPRAS', '01/01/2000', '01/01/2000'"
            End Select

            dtFact = negficha.EjecutarSelect(SQL)

            ' When no candidate invoice exists, the user is told which kind (charges or payments)
            ' is missing and the form is closed.
            If dtFact.Rows.Count > 0 Then
                GCFacturas.DataSource = dtFact
                GVFacturas.BestFitColumns()
            Else
                Select Case Circuito.ToUpper
                    Case "VENTAS"
                        MessageBox.Show("No existen facturas sin generar cobros.", "Asignar Factura - Operación cancelada")
                    Case "COMPRAS"
                        MessageBox.Show("No existen facturas sin generar pagos.", "Asignar Factura - Operación cancelada")
                End Select
                Me.Close()
            End If

            ' Builds one text row per selected line. For example, NumOficial A12, id 7 and
            ' description Tornillo give "  -  Albarán:A12 - ID Línea:7 - Tornillo" followed by
            ' padding and a line break. The compras text differs only in spacing.
            For i As Integer = 0 To dtFilSel.Rows.Count - 1
                Select Case Circuito.ToUpper
                    Case "VENTAS"
                        strIdLinAlb = dtFilSel.Rows(i).Item("idAlVentaLin").ToString
                        strDesc = dtFilSel.Rows(i).Item("DesLinea").ToString
                        strAlbaran = dtFilSel.Rows(i).Item("NumOficial").ToString
                        strLineas &= "  -  Albarán:" & strAlbaran & " - ID Línea:" & strIdLinAlb & " - " & strDesc & "      " & vbNewLine
                    Case "COMPRAS"
                        strIdLinAlb = dtFilSel.Rows(i).Item("idAlCompraLin").ToString
                        strDesc = dtFilSel.Rows(i).Item("DesLinea").ToString
                        strAlbaran = dtFilSel.Rows(i).Item("NumOficial").ToString
                        strLineas &= "  -  Albarán:" & strAlbaran & " -  ID Línea:" & strIdLinAlb & " - " & strDesc & "      " & vbNewLine
                End Select
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "FRMFacturas_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Double-clicking a grid row chooses that invoice as the target for all selected lines.
    ''' </summary>
    Private Sub GVFacturas_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GVFacturas.DoubleClick
        Dim idFactura As Integer
        Dim numOficial As String
        Try
            ' The focused row handle is read from sender through late binding, so sender must be
            ' the grid view whose columns include idFactura and NumOficial.
            idFactura = GVFacturas.GetRowCellValue((sender.FocusedRowHandle), "idFactura")
            numOficial = GVFacturas.GetRowCellValue((sender.FocusedRowHandle), "NumOficial").ToString
            ' The confirmation shows the invoice number and strLineas. Yes runs the association,
            ' and the form closes after either answer, so one dialog handles at most one attempt.
            If MessageBox.Show("Se va a asociar a la factura " & numOficial & ", a las líneas:" & vbNewLine & vbNewLine & strLineas & vbNewLine & " ¿Desea continuar? ", "Confirmación", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then
                asociarAFactura(idFactura)
                Me.Close()
            Else
                Me.Close()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "GVFacturas_DoubleClick", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Copies every selected delivery line into the chosen invoice as new invoice lines. Two checks
    ''' come first: comprobarCliente ensures all lines share one customer or supplier, then
    ''' comprobarClienteFactura ensures the invoice belongs to that same one. For each line it reads
    ''' the full delivery line, inserts the invoice line, marks the delivery line as state 1 and
    ''' re-derives its header state. Header totals are recalculated once after the loop so they
    ''' include every inserted line.
    ''' </summary>
    Private Sub asociarAFactura(ByVal idFactura As Integer)
        Try
            Dim Pref As String
            Dim pref2 As String
            Dim SQL As String
            Dim cliente As Boolean
            Dim clienteFactura As Boolean
            Dim orden As Integer
            cliente = comprobarCliente()
            If cliente = True Then
                clienteFactura = comprobarClienteFactura(idFactura)
                If clienteFactura = True Then
                    Dim cantidad As Double
                    Dim descPor As Double
                    Dim cantidadInt As Double 'nuevo
                    Dim DesLinea, Observaciones As String
                    Dim DescEur, IVAEuros As Double
                    Dim idPrefactura As Integer
                    Dim dt As DataTable
                    Dim idAlbaranLin, idMaterial, idCntFact, idTipIva, idColor, idTalla As Integer
                    Dim PreUni, Total, Subtotal As Double
                    Dim NombreTarifa, SeguimientoPrecio As String
                    ' Table names are chosen per row. For VENTAS, Pref "FaVenta" and pref2 "Venta"
                    ' lead to table FaVentaLin with columns idFaVentaLin, idFaVenta, idAlVentaLin
                    ' and idTipEstadoFaVentaLin. COMPRAS gives the FaCompra/AlCompra equivalents.
                    For i As Integer = 0 To dtFilSel.Rows.Count - 1
                        dt = New DataTable
                        Select Case Circuito.ToUpper
                            Case "VENTAS"
                                Pref = "FaVenta"
                                pref2 = "Venta"
                                ' The value from CalcularIdMaximo becomes the new invoice line's
                                ' primary key. It is requested again for each row, after the
                                ' previous row's insert has run.
                                idPrefactura = negficha.CalcularIdMaximo("FaVentaLin")
                                idAlbaranLin = dtFilSel.Rows(i).Item("idAlVentaLin")
                                dt = negficha.EjecutarSelect("SELECT * FROM AlVentaLin WHERE idAlVentaLin=" & idAlbaranLin)
                            Case "COMPRAS"
                                Pref = "FaCompra"
                                pref2 = "Compra"
                                idPrefactura = negficha.CalcularIdMaximo("FaCompraLin")
                                idAlbaranLin = dtFilSel.Rows(i).Item("idAlCompraLin")
                                dt = negficha.EjecutarSelect("SELECT * FROM AlCompraLin WHERE idAlCompraLin=" & idAlbaranLin)
                        End Select
                        ' Asked once per row after the previous insert, so lines added in this
                        ' loop get consecutive order numbers. For example, an invoice whose
                        ' highest Orden is 4 receives 5, 6 and 7 for three selected lines.
                        orden = obtenerSiguienteOrden(idFactura)
                        ' When the delivery line is not found, that row is skipped with no insert
                        ' and no state change, and the loop continues.
                        If dt.Rows.Count > 0 Then
                            ' Missing foreign keys are stored as -1 and missing amounts as 0, so
                            ' the INSERT below always has a literal for every column rather than
                            ' NULL.
                            If Not IsDBNull(dt.Rows(0).Item("idMaterial")) Then
                                idMaterial = dt.Rows(0).Item("idMaterial")
                            Else
                                idMaterial = -1
                            End If
                            'futurible--------
                            If Not IsDBNull(dt.Rows(0).Item("idCntfacturable")) Then
                                idCntFact = dt.Rows(0).Item("idCntfacturable")
                            Else
                                idCntFact = -1
                            End If
                            'futurible--------
                            If Not IsDBNull(dt.Rows(0).Item("idTipIva")) Then
                                idTipIva = dt.Rows(0).Item("idTipIva")
                            Else
                                idTipIva = -1
                            End If
                            If Not IsDBNull(dt.Rows(0).Item("idTipColor")) Then
                                idColor = dt.Rows(0).Item("idTipColor")
                            Else
                                idColor = -1
                            End If
                            If Not IsDBNull(dt.Rows(0).Item("idMtrTalla")) Then
                                idTalla = dt.Rows(0).Item("idMtrTalla")
                            Else
                                idTalla = -1
                            End If

                            If Not IsDBNull(dt.Rows(0).Item("Cantidad")) Then
                                cantidad = dt.Rows(0).Item("Cantidad")
                            Else
                                cantidad = 0
                            End If
                            If Not IsDBNull(dt.Rows(0).Item("PreUni")) Then
                                PreUni = dt.Rows(0).Item("PreUni")
                            Else
                                PreUni = 0
                            End If
                            If Not IsDBNull(dt.Rows(0).Item("SubTotal")) Then
                                Subtotal = dt.Rows(0).Item("SubTotal")
                            Else
                                Subtotal = 0
                            End If
                            If Not IsDBNull(dt.Rows(0).Item("DescPor")) Then
                                descPor = dt.Rows(0).Item("DescPor")
                            Else
                                descPor = 0
                            End If
                            If Not IsDBNull(dt.Rows(0).Item("DescEur")) Then
                                DescEur = dt.Rows(0).Item("DescEur")
                            Else
                                DescEur = 0
                            End If
                            If Not IsDBNull(dt.Rows(0).Item("IVAEuros")) Then
                                IVAEuros = dt.Rows(0).Item("IVAEuros")
                            Else
                                IVAEuros = 0
                            End If
                            If Not IsDBNull(dt.Rows(0).Item("Total")) Then
                                Total = dt.Rows(0).Item("Total")
                            Else
                                Total = 0
                            End If
                            If Not IsDBNull(dt.Rows(0).Item("CantidadInterna")) Then
                                cantidadInt = dt.Rows(0).Item("CantidadInterna")
                            Else
                                cantidadInt = 0
                            End If
                            ' Text columns go through ToString, so a null becomes an empty string
                            ' before its quotes are doubled for the SQL literal.
                            DesLinea = dt.Rows(0).Item("deslinea").ToString
                            Observaciones = dt.Rows(0).Item("Observaciones").ToString
                            NombreTarifa = dt.Rows(0).Item("NombreTarifa").ToString
                            SeguimientoPrecio = dt.Rows(0).Item("SeguimientoPrecio").ToString
                            ' The new invoice line copies quantity, price, subtotal, discounts,
                            ' VAT, total, rate name, colour, size and internal quantity unchanged
                            ' from the delivery line. It keeps a link back through idAl...Lin and
                            ' starts with state 0. Numbers are written through FormatoSql and
                            ' every single quote in text is doubled.
                            SQL = "INSERT INTO " & Pref & "Lin (id" & Pref & "Lin, id" & Pref & ", Orden, idMaterial, idCntFacturable, DesLinea, " & _
                                "Cantidad, PreUni, Subtotal, DescPor, DescEur, idTipIva, IvaEuros, Total, Observaciones, idAl" & pref2 & "Lin, idTipEstado" & _
                                Pref & "Lin, NombreTarifa, SeguimientoPrecio, idTipColor, idMtrTalla, CantidadInterna) " & _
                                "VALUES (" & idPrefactura & ", " & idFactura & ", " & orden & ", " & idMaterial & ", " & idCntFact & ", '" & DesLinea.Replace("'", "''") & "', " & negficha.FormatoSql(cantidad) & _
                                ", " & negficha.FormatoSql(PreUni) & ", " & negficha.FormatoSql(Subtotal) & ", " & negficha.FormatoSql(descPor) & ", " & negficha.FormatoSql(DescEur) & ", " & idTipIva & ", " & _
                                negficha.FormatoSql(IVAEuros) & ", " & negficha.FormatoSql(Total) & ", '" & Observaciones.Replace("'", "''") & "', " & idAlbaranLin & ", 0, '" & NombreTarifa.Replace("'", "''") & _
                                "', '" & SeguimientoPrecio.Replace("'", "''") & "', " & idColor & ", " & idTalla & ", " & negficha.FormatoSql(cantidadInt) & ") "

                            negficha.EjecutarSQL(SQL)
                            ' The line state must be updated before cambiarEstadoAlbaran counts
                            ' the states of the header's lines, so that count already sees this
                            ' line as state 1.
                            cambiarEstadoLineasAlbaran(idAlbaranLin)
                            cambiarEstadoAlbaran(idAlbaranLin)
                        End If
                    Next
                    ' Runs once after all rows, including when some rows were skipped, and only on
                    ' the path where both ownership checks passed.
                    recalcularCabecera(idFactura)
                Else
                    MessageBox.Show("La factura seleccionada tiene diferente cliente que las líneas de albarán." & vbNewLine & "El cliente de las líneas de albarán y de la factura que seleccionemos ha de ser el mismo.", "Operación Cancelada", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                MessageBox.Show("Las líneas de albarán seleccionadas son de diferentes clientes\proveedores. " & vbNewLine & "Todas las líneas han de ser de un mismo cliente\proveedor", "Operación Cancelada", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "asociarAFactura", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when every selected row has the same idCliente (ventas) or idProveedor
    ''' (compras) as the first row. The loop stops at the first mismatch. With no selected rows,
    ''' reading row 0 throws, the message is shown and the function returns its default False, so
    ''' nothing is inserted.
    ''' </summary>
    Private Function comprobarCliente() As Boolean
        Try
            Dim clientes As Integer = 0
            Dim id As Integer
            Dim col As String
            Select Case Circuito.ToUpper
                Case "VENTAS"
                    col = "Cliente"
                Case "COMPRAS"
                    col = "Proveedor"
            End Select
            ' Column name is "id" plus Cliente or Proveedor, e.g. idCliente, and each value is
            ' converted to Integer for the comparison.
            id = dtFilSel.Rows(0).Item("id" & col)
            For i As Integer = 0 To dtFilSel.Rows.Count - 1
                If id <> CInt(dtFilSel.Rows(i).Item("id" & col)) Then
                    clientes += 1
                    Exit For
                End If
            Next
            If clientes = 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarCliente", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

    ''' <summary>
    ''' Loads the invoice header from FaVenta or FaCompra and compares its customer or supplier with
    ''' the first selected row only, which is enough because comprobarCliente has already run.
    ''' Returns False when the ids differ, when the invoice is not found (default value), or after
    ''' an error.
    ''' </summary>
    Private Function comprobarClienteFactura(ByVal idFactura As Integer) As Boolean
        Try
            Dim dt As New DataTable
            Dim col, tabla As String
            Dim idCliente As Integer
            Dim idCliente2 As Integer
            Select Case Circuito.ToUpper
                Case "VENTAS"
                    tabla = "Venta"
                    col = "Cliente"
                Case "COMPRAS"
                    tabla = "Compra"
                    col = "Proveedor"
            End Select
            dt = negficha.EjecutarSelect("SELECT * FROM Fa" & tabla & " WHERE idFa" & tabla & "=" & idFactura)
            If dt.Rows.Count > 0 Then
                idCliente = dt.Rows(0).Item("id" & col)
                idCliente2 = dtFilSel.Rows(0).Item("id" & col)
                If idCliente = idCliente2 Then
                    Return True
                Else
                    Return False
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarClienteFactura", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

    ''' <summary>
    ''' Returns one more than the highest Orden among the invoice's existing lines, or 1 when it has
    ''' none. The descending sort puts the highest value in row 0.
    ''' </summary>
    Private Function obtenerSiguienteOrden(ByVal idFactura As Integer)
        Try
            Dim dt As New DataTable
            Dim col, tabla As String
            Select Case Circuito.ToUpper
                Case "VENTAS"
                    tabla = "Venta"
                    col = "Cliente"
                Case "COMPRAS"
                    tabla = "Compra"
                    col = "Proveedor"
            End Select

            dt = negficha.EjecutarSelect("SELECT * FROM Fa" & tabla & "Lin WHERE idFa" & tabla & "=" & idFactura & " ORDER BY Orden Desc")
            If dt.Rows.Count > 0 Then
                Dim valor As Integer
                Dim nuevoValor As Integer
                'la primera línea captura el resultado de la consulta.
                'luego si tenemos valor hacemos el incremento.
                If Not IsDBNull(dt.Rows(0).Item("Orden")) Then
                    If dt.Rows(0).Item("Orden").ToString <> "" Then
                        valor = dt.Rows(0).Item("Orden")
                    Else 'una fila exixte pero el valor es "" quiere decir que ha habido un fallo al cargar datos anteriormente.
                        nuevoValor = 1
                    End If
                Else 'Hay una fila pero no tiene orden
                    nuevoValor = 1
                End If
                nuevoValor = valor + 1
                Return nuevoValor
            Else
                Return 1
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "obtenerSiguienteOrden", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' On any error the caller still receives 1 and continues inserting.
            Return 1
        End Try
    End Function

    ''' <summary>
    ''' Sets the delivery line's state to 1, the value cambiarEstadoAlbaran counts in contProc.
    ''' </summary>
    Private Sub cambiarEstadoLineasAlbaran(ByVal idAlbaranLin As Integer)
        Try
            Dim tabla As String
            Select Case Circuito.ToUpper
                Case "VENTAS"
                    tabla = "Venta"
                Case "COMPRAS"
                    tabla = "Compra"
            End Select
            negficha.EjecutarSQL("UPDATE Al" & tabla & "Lin SET idTipEstadoAl" & tabla & "Lin = 1 WHERE idAl" & tabla & "Lin= " & idAlbaranLin)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cambiarEstadoLineasAlbaran", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes the state of the delivery header that owns the given line, from the states of all
    ''' its lines. pref differs by circuit: "Venta" targets AlVenta and idAlVenta, while "CompraCab"
    ''' targets AlCompraCab and idAlCompraCab. The lines table always uses tabla.
    ''' </summary>
    Private Sub cambiarEstadoAlbaran(ByVal idAlbaranLin As Integer)
        Try
            Dim tabla, pref As String
            Dim dtAl As New DataTable
            Dim dtAlL As New DataTable
            Dim SQL As String
            Dim idAlbaranCab As Integer 'Nuevo
            Dim idEstado As Integer 'Nuevo
            Dim contBorr, contProc, contFactu As Integer 'Nuevo
            Select Case Circuito.ToUpper
                Case "VENTAS"
                    tabla = "Venta"
                    pref = "Venta"
                Case "COMPRAS"
                    tabla = "Compra"
                    pref = "CompraCab"
            End Select

            SQL = "SELECT * FROM Al" & tabla & "Lin WHERE idAl" & tabla & "Lin=" & idAlbaranLin
            dtAl = negficha.EjecutarSelect(SQL)

            If dtAl.Rows.Count > 0 Then
                ' The header id is read from the line itself, then every line of that header is
                ' loaded to count states.
                idAlbaranCab = dtAl.Rows(0).Item("idAl" & pref)
                dtAlL = negficha.EjecutarSelect("SELECT * FROM Al" & tabla & "Lin WHERE idAl" & pref & "=" & idAlbaranCab)
                If dtAlL.Rows.Count > 0 Then
                    contBorr = 0
                    contProc = 0
                    contFactu = 0
                    ' Counts lines in states 0, 1 and 2. Any other value is counted by none of
                    ' them.
                    For i As Integer = 0 To dtAlL.Rows.Count - 1
                        Select Case CInt(dtAlL.Rows(i).Item("idTipEstadoAl" & tabla & "Lin"))
                            Case 0
                                contBorr += 1
                            Case 1
                                contProc += 1
                            Case 2
                                contFactu += 1
                        End Select
                    Next

                    ' The rules run in order and a later match overwrites an earlier one, so the
                    ' last matching rule wins. Example states 1,1,2: contProc 2, contFactu 1,
                    ' contBorr 0, so the rule on contProc with contFactu gives 2 and nothing after
                    ' changes it. States 0,1 give 1. When no line has state 1, the final rule
                    ' forces 0.
                    If contBorr = dtAlL.Rows.Count Then
                        idEstado = 0
                    End If
                    If contProc = dtAlL.Rows.Count Then
                        idEstado = 2
                    End If
                    If contFactu = dtAlL.Rows.Count Then
                        idEstado = 0
                    End If
                    If contProc > 0 And contBorr > 0 Then
                        idEstado = 1
                    End If
                    If contProc > 0 And contFactu > 0 And contBorr = 0 Then
                        idEstado = 2
                    End If
                    If contProc = 0 Then
                        idEstado = 0
                    End If
                    negficha.EjecutarSQL("UPDATE AL" & pref & " SET idTipEstadoAl" & pref & "=" & idEstado & "WHERE idAl" & pref & "=" & idAlbaranCab)

                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cambiarEstadoAlbaran", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Re-totals the invoice header from its lines after insertion. Ventas sums each line's Total.
    ''' Compras sums line subtotal, total, discount and VAT. Header percentages are read from row 0,
    ''' since the joined header repeats on every line. The LEFT OUTER JOINs mean a missing VAT or
    ''' IRPF type reads as null and becomes 0.
    ''' </summary>
    Private Sub recalcularCabecera(ByVal idFact As Integer)
        Try
            Dim dtFaL As New DataTable
            Dim dtLin As New DataTable
            Dim dtCab As New DataTable
            Dim dtCab2 As New DataTable
            Dim DescPor, IvaPor, REPor, RFPor, DESPPdesPor As Double
            Dim TotalLin As Double
            Dim IvaEur, subtotalLin, subTotalTot, TotalLin2, IRPFPor, DescEurLin As Double
            Select Case Circuito
                Case "VENTAS"
                    dtLin = negficha.EjecutarSelect("SELECT    FaVentaLin.Total AS TotalLin, FaVenta.DescPor,    TipIva.ValorReal AS IVAPor, FaVenta.RecargEquivPor,    FaVenta.RecargFinanPor, FaVenta.DescProPagoPor FROM    FaVenta INNER JOIN FaVentaLin    ON FaVenta.idFaVenta = FaVentaLin.idFaVenta LEFT OUTER JOIN    TipIva ON FaVenta.idTipIva = TipIva.idTipIva WHERE (FaVenta.idFaVenta =" & idFact & ") ")

                    If dtLin.Rows.Count > 0 Then
                        For i As Integer = 0 To dtLin.Rows.Count - 1
                            If Not IsDBNull(dtLin.Rows(i).Item("TotalLin")) Then
                                TotalLin += dtLin.Rows(i).Item("TotalLin")
                            Else
                                TotalLin += 0
                            End If
                        Next
                        ' Null header percentages become 0, so the calculator always receives
                        ' numbers.
                        If Not IsDBNull(dtLin.Rows(0).Item("DescPor")) Then
                            DescPor = dtLin.Rows(0).Item("DescPor")
                        Else
                            DescPor = 0
                        End If
                        If Not IsDBNull(dtLin.Rows(0).Item("IVAPor")) Then
                            IvaPor = dtLin.Rows(0).Item("IVAPor")
                        Else
                            IvaPor = 0
                        End If
                        If Not IsDBNull(dtLin.Rows(0).Item("RecargEquivPor")) Then
                            REPor = dtLin.Rows(0).Item("RecargEquivPor")
                        Else
                            REPor = 0
                        End If
                        If Not IsDBNull(dtLin.Rows(0).Item("RecargFinanPor")) Then
                            RFPor = dtLin.Rows(0).Item("RecargFinanPor")
                        Else
                            RFPor = 0
                        End If
                        If Not IsDBNull(dtLin.Rows(0).Item("DescProPagoPor")) Then
                            DESPPdesPor = dtLin.Rows(0).Item("DescProPagoPor")
                        Else
                            DESPPdesPor = 0
                        End If
                        ' The calculator receives the summed line totals and five header
                        ' percentages, and row 0 of the returned table supplies every amount
                        ' written back.
                        dtCab = negfinan.CalcularCabeceraFinanciero(TotalLin, DescPor, IvaPor, REPor, RFPor, DESPPdesPor)

                        negficha.EjecutarSQL("UPDATE FaVenta SET SubTotal=" & negficha.FormatoSql(dtCab.Rows(0).Item("subtotal")) & _
                                             ",     DescEur=" & negficha.FormatoSql(dtCab.Rows(0).Item("DescEuros")) & _
                                             ",     BaseImponible=" & negficha.FormatoSql(dtCab.Rows(0).Item("BaseImponible")) & _
                                             ",     IVAEuros=" & negficha.FormatoSql(dtCab.Rows(0).Item("IVAEuros")) & _
                                             ",     RecargEquivEur=" & negficha.FormatoSql(dtCab.Rows(0).Item("REEuros")) & _
                                             ",     RecargFinanEur=" & negficha.FormatoSql(dtCab.Rows(0).Item("RFEuros")) & _
                                             ",     DescProPagoEur=" & negficha.FormatoSql(dtCab.Rows(0).Item("ProPagoEuros")) & _
                                             ",     Total=" & negficha.FormatoSql(dtCab.Rows(0).Item("TotalCab")) & _
                                             " WHERE idFaVenta=" & idFact)
                    Else
                        ' With no lines the header is left unchanged and only a message is
                        ' appended to strError.
                        strError &= "   - La factura de ID " & idFact & " no ha podido actualizar los datos de cabecera. " & vbNewLine
                    End If
                Case "COMPRAS"
                    dtFaL = negficha.EjecutarSelect("SELECT FaCompraLin.Subtotal AS SubTotalLin, FaCompraLin.total as TotalLin, FaCompraLin.DescEur AS DesEurLin, " & _
                                                        "       FaCompraLin.IvaEuros AS IvaEurLin, FaCompra.DescPor, " & _
                                                        "       TipIva.ValorReal AS IVAPor, FaCompra.RecargEquivPor, FaCompra.RecargFinanPor, FaCompra.DescProPagoPor, TipIRPF.ValorReal AS IRPFPor " & _
                                                    "FROM   FaCompra INNER JOIN " & _
                                                        "       FaCompraLin ON FaCompra.idFaCompra = FaCompraLin.idFaCompra LEFT OUTER JOIN " & _
                                                        "       TipIRPF ON FaCompra.idTipIRPF = TipIRPF.idTipIRPF LEFT OUTER JOIN " & _
                                                        "       TipIva ON FaCompra.idTipIva = TipIva.idTipIva " & _
                                                     "WHERE  FaCompra.idFaCompra=" & idFact)
                    ' Each null line amount adds 0, so a line with missing amounts does not stop
                    ' the totals.
                    If dtFaL.Rows.Count > 0 Then
                        For i As Integer = 0 To dtFaL.Rows.Count - 1
                            If Not IsDBNull(dtFaL.Rows(i).Item("subtotalLin")) Then
                                subtotalLin += dtFaL.Rows(i).Item("subtotalLin")
                            Else
                                subtotalLin += 0
                            End If
                            If Not IsDBNull(dtFaL.Rows(i).Item("TotalLin")) Then
                                TotalLin2 += dtFaL.Rows(i).Item("TotalLin")
                            Else
                                TotalLin2 += 0
                            End If
                            If Not IsDBNull(dtFaL.Rows(i).Item("DesEurLin")) Then
                                DescEurLin += dtFaL.Rows(i).Item("DesEurLin")
                            Else
                                DescEurLin += 0
                            End If
                            If Not IsDBNull(dtFaL.Rows(i).Item("IvaEurLin")) Then
                                IvaEur += dtFaL.Rows(i).Item("IvaEurLin")
                            Else
                                IvaEur += 0
                            End If

                        Next
                        subTotalTot = subtotalLin - DescEurLin

                        If Not IsDBNull(dtFaL.Rows(0).Item("DescPor")) Then
                            DescPor = dtFaL.Rows(0).Item("DescPor")
                        Else
                            DescPor = 0
                        End If
                        If Not IsDBNull(dtFaL.Rows(0).Item("IVAPor")) Then
                            IvaPor = dtFaL.Rows(0).Item("IVAPor")
                        Else
                            IvaPor = 0
                        End If

                        If Not IsDBNull(dtFaL.Rows(0).Item("RecargEquivPor")) Then
                            REPor = dtFaL.Rows(0).Item("RecargEquivPor")
                        Else
                            REPor = 0
                        End If
                        If Not IsDBNull(dtFaL.Rows(0).Item("RecargFinanPor")) Then
                            RFPor = dtFaL.Rows(0).Item("RecargFinanPor")
                        Else
                            RFPor = 0
                        End If
                        If Not IsDBNull(dtFaL.Rows(0).Item("DescProPagoPor")) Then
                            DESPPdesPor = dtFaL.Rows(0).Item("DescProPagoPor")
                        Else
                            DESPPdesPor = 0
                        End If
                        If Not IsDBNull(dtFaL.Rows(0).Item("IRPFPor")) Then
                            IRPFPor = dtFaL.Rows(0).Item("IRPFPor")
                        Else
                            IRPFPor = 0
                        End If

                        ' The purchase calculator takes the summed VAT, subtotal and total of the
                        ' lines plus six percentages including IRPF. Its row 0 also provides the
                        ' IRPF amount and the total before retention, which the UPDATE writes in
                        ' addition to the sales columns.
                        dtCab2 = negfinan.CalcularCabeceraFinancieroFacCompraActualizadorLineas(IvaEur, subtotalLin, TotalLin2, DescPor, IvaPor, REPor, RFPor, DESPPdesPor, IRPFPor)

                        negficha.EjecutarSQL("UPDATE FaCompra SET SubTotal=" & negficha.FormatoSql(dtCab2.Rows(0).Item("subtotal")) & _
                                                 ",     DescEur=" & negficha.FormatoSql(dtCab2.Rows(0).Item("DescEuros")) & _
                                                 ",     BaseImponible=" & negficha.FormatoSql(dtCab2.Rows(0).Item("BaseImponible")) & _
                                                 ",     IVAEuros=" & negficha.FormatoSql(dtCab2.Rows(0).Item("IVAEuros")) & _
                                                 ",     RecargEquivEur=" & negficha.FormatoSql(dtCab2.Rows(0).Item("REEuros")) & _
                                                 ",     RecargFinanEur=" & negficha.FormatoSql(dtCab2.Rows(0).Item("RFEuros")) & _
                                                 ",     DescProPagoEur=" & negficha.FormatoSql(dtCab2.Rows(0).Item("ProPagoEuros")) & _
                                                 ",     Total=" & negficha.FormatoSql(dtCab2.Rows(0).Item("TotalCab")) & _
                                                 ",     IRPFEur=" & negficha.FormatoSql(dtCab2.Rows(0).Item("IRPFEuros")) & _
                                                 ",     TotalSinRetencion=" & negficha.FormatoSql(dtCab2.Rows(0).Item("TotalSinRetencion")) & _
                                                 " WHERE idFaCompra=" & idFact)
                    Else
                        strError &= "   - La factura de ID " & idFact & " no ha podido actualizar los datos de cabecera. " & vbNewLine
                    End If
            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "recalcularCabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class
