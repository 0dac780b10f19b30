' Resets the status of the upstream sales documents when a sales document is removed. borrado
' takes an invoice, delivery note or order and sends it one step back up the chain: invoice to
' delivery note, delivery note to order, order to budget. Each of these finds the parent documents
' through line links, counts how many child documents of this kind still point at each parent, and
' picks either a "none yet" state or a "partial" state for the parent and its lines. Removing a
' delivery note also puts the quantities back on the order lines and writes a stock movement
' history record. All SQL goes through the shared ngFicha helper as concatenated text. Each method
' catches its own exceptions and shows them in a message box without rethrowing.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Math

Public Class General
    ''' <summary>
    ''' Shared helper that runs every SELECT, UPDATE, INSERT and id lookup in this class, always
    ''' against the SqlServer access type.
    ''' </summary>
    Dim ngFicha As New NEGFichas.General
    '----------------------------------------------------------------------
    '----------------------------------------------------------------------
    '----------------------------------------------------------------------
    Public Sub borrado(ByVal pidTabla As Integer, ByVal pTabla As String)
        Dim t As New DataTable
        Try

            ' The table name is matched case-insensitively. Each case resets the documents one
            ' level above the one being removed. GSTCOBRO and any name not listed do nothing.
            Select Case pTabla.ToUpper
                Case "GSTCOBRO"

                Case "FAVENTA"
                    cambiarEstadoAlVenta(pidTabla)
                Case "ALVENTA" : cambiarEstadoPedVenta(pidTabla)
                Case "PEDVENTA" : cambiarEstadoPresupuesto(pidTabla)
            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "borrado", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
    ''' <summary>
    ''' Called with an invoice id. It must run while the invoice's FaVentaLin rows still exist,
    ''' because every query here reaches the delivery notes through them. If the lines are already
    ''' gone, nothing changes.
    ''' </summary>
    Private Sub cambiarEstadoAlVenta(ByVal pidTabla As Integer)
        Dim t As New DataTable
        Try


            ' Lists each distinct delivery note that has at least one line billed on this invoice.
            ' Grouping gives one row per delivery note.
            t = ngFicha.EjecutarSelect("SELECT AlVentaLin.idAlVenta " & _
                                   "FROM FaVentaLin INNER JOIN AlVentaLin ON FaVentaLin.idAlVentaLin = AlVentaLin.idAlVentaLin " & _
                                   "WHERE FaVentaLin.idFaVenta =" & pidTabla & " " & _
                                   "GROUP BY AlVentaLin.idAlVenta, FaVentaLin.idFaVenta ", NEGGeneral.General.tipoAcceso.SqlServer)

            Dim i, pidAlVenta, pidTipEstadoAlVenta As Integer
            Dim t1 As DataTable

            If t.Rows.Count > 0 Then

                For i = 0 To t.Rows.Count - 1
                    pidAlVenta = t.Rows(i).Item("idAlVenta")

                    t1 = New DataTable
                    ' Counts how many distinct invoices reference any line of this delivery note.
                    ' The count includes the invoice being removed.
                    t1 = ngFicha.EjecutarSelect("SELECT FaVentaLin.idFaVenta " & _
                                           "FROM FaVentaLin INNER JOIN AlVentaLin ON FaVentaLin.idAlVentaLin = AlVentaLin.idAlVentaLin " & _
                                           "WHERE AlVentaLin.idAlVenta=" & pidAlVenta & " " & _
                                           "GROUP BY FaVentaLin.idFaVenta, AlVentaLin.idAlVenta ", NEGGeneral.General.tipoAcceso.SqlServer)

                    If t1.Rows.Count > 0 Then

                        ' Example: delivery note 3 is billed only on this invoice, so t1 has 1 row
                        ' and becomes NO FACTURADO. If invoice 9 also bills some of its lines, t1
                        ' has 2 rows and it becomes PARCIALMENTE FACTURADO.
                        Select Case t1.Rows.Count
                            Case 1 : pidTipEstadoAlVenta = idestadoAlVenta("NO FACTURADO")
                            Case Else : pidTipEstadoAlVenta = idestadoAlVenta("PARCIALMENTE FACTURADO")
                        End Select

                        ngFicha.EjecutarSQL("UPDATE alVenta SET idTipEstadoAlVenta=" & pidTipEstadoAlVenta & " WHERE idAlVenta=" & pidAlVenta, NEGGeneral.General.tipoAcceso.SqlServer)

                        Select Case t1.Rows.Count
                            Case 1
                                ' When this invoice was the only one, every line of the delivery
                                ' note goes back to PENDIENTE in a single UPDATE.
                                pidTipEstadoAlVenta = idestadoAlVentaLin("PENDIENTE")
                                ngFicha.EjecutarSQL("UPDATE alVentaLin SET idTipEstadoAlVentaLin=" & pidTipEstadoAlVenta & "  WHERE IDALVENTA=" & pidAlVenta, NEGGeneral.General.tipoAcceso.SqlServer)
                            Case Else
                                pidTipEstadoAlVenta = idestadoAlVentaLin("PENDIENTE")
                                Dim t2 As DataTable
                                Dim pidAlVentaLin As Integer

                                ' The filter is on the invoice id alone, so this resets every
                                ' delivery-note line the invoice covers, not only the lines of
                                ' pidAlVenta. The WHERE on a faVentaLin column keeps only lines
                                ' that have a matching invoice line.
                                t2 = ngFicha.EjecutarSelect("SELECT alVentaLin.idAlVentaLin " & _
                                                "FROM alVentaLin LEFT OUTER JOIN faVentaLin on alVentaLin.idAlVentaLin=faVentaLin.idAlVentaLin " & _
                                                "WHERE idfaventa=" & pidTabla, NEGGeneral.General.tipoAcceso.SqlServer)

                                If t2.Rows.Count > 0 Then
                                    For pidAlVentaLin = 0 To t2.Rows.Count - 1
                                        ngFicha.EjecutarSQL("UPDATE alVentaLin SET idTipEstadoAlVentaLin=" & pidTipEstadoAlVenta & _
                                                       " WHERE idAlVentaLin=" & t2.Rows(pidAlVentaLin).Item("idAlVentaLin"), NEGGeneral.General.tipoAcceso.SqlServer)
                                    Next pidAlVentaLin
                                End If

                        End Select


                    End If

                Next i

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "cambiarEstadoAlVenta", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
    '-------------------------------------------
    Private Function idestadoAlVenta(ByVal estado As String) As Integer
        Dim t As New DataTable
        Try


            ' Looks up a delivery-note status id by its exact description and returns the first
            ' match. If there is no match, it shows a message and Exit Function returns 0, the
            ' Integer default. A caught exception also returns 0.
            t = ngFicha.EjecutarSelect("SELECT idtipEstadoAlVenta FROM tipEstadoAlVenta WHERE destipEstadoAlVenta='" & estado & "'", NEGGeneral.General.tipoAcceso.SqlServer)
            If t.Rows.Count > 0 Then
                Return t.Rows(0).Item("idtipEstadoAlVenta")
            Else
                MessageBox.Show("No existe ningún estado de albarán de venta con esa descripción: " & vbNewLine & vbNewLine & estado, "ESTADO NO VALIDO", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Exit Function
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "idestadoAlVenta", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Function
    ''' <summary>
    ''' Same lookup as idestadoAlVenta but against the delivery-note line status table, with the
    ''' same result of 0 when nothing matches or on error.
    ''' </summary>
    Private Function idestadoAlVentaLin(ByVal estado As String) As Integer
        Dim t As New DataTable
        Try


            t = ngFicha.EjecutarSelect("SELECT idtipEstadoAlVentaLin FROM tipEstadoAlVentaLin WHERE destipEstadoAlVentaLin='" & estado & "'", NEGGeneral.General.tipoAcceso.SqlServer)
            If t.Rows.Count > 0 Then
                Return t.Rows(0).Item("idtipEstadoAlVentaLin")
            Else
                MessageBox.Show("No existe ningún estado de línea de albarán de venta con esa descripción: " & vbNewLine & vbNewLine & estado, "ESTADO NO VALIDO", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Exit Function
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "idestadoAlVentaLin", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Function
    '-------------------------------------------
    Private Sub cambiarEstadoPedVenta(ByVal pidTabla As Integer)
        Dim t As New DataTable
        Try

            ' Called with a delivery-note id. Lists each distinct order that has at least one line
            ' served by this delivery note. It needs the delivery-note lines to still exist.
            t = ngFicha.EjecutarSelect("SELECT PedVentaLinea.idPedVenta " & _
                                       "FROM AlVentaLin INNER JOIN PedVentaLinea ON AlVentaLin.idPedVentaLinea = PedVentaLinea.idPedVentaLinea " & _
                                       "WHERE AlVentaLin.idAlVenta =" & pidTabla & " " & _
                                       "GROUP BY PedVentaLinea.idPedVenta, AlVentaLin.idAlVenta ", NEGGeneral.General.tipoAcceso.SqlServer)

            Dim i, pidPedVenta, pidEstadoPedVenta As Integer
            Dim t1 As DataTable

            If t.Rows.Count > 0 Then

                For i = 0 To t.Rows.Count - 1
                    pidPedVenta = t.Rows(i).Item("idPedVenta")

                    t1 = New DataTable
                    ' Counts the distinct delivery notes that serve any line of this order,
                    ' including the one being removed.
                    t1 = ngFicha.EjecutarSelect("SELECT AlVentaLin.idAlVenta " & _
                                           "FROM AlVentaLin INNER JOIN PedVentaLinea ON AlVentaLin.idPedVentaLinea = PedVentaLinea.idPedVentaLinea " & _
                                           "WHERE PedVentaLinea.idPedVenta=" & pidPedVenta & " " & _
                                           "GROUP BY AlVentaLin.idAlVenta, PedVentaLinea.idPedVenta ", NEGGeneral.General.tipoAcceso.SqlServer)

                    If t1.Rows.Count > 0 Then

                        ' One delivery note means the order returns to the state paired with NO
                        ' PEDIDO. More than one means it takes the partial state. The exact
                        ' descriptions are resolved in idestadoPedVenta.
                        Select Case t1.Rows.Count
                            Case 1 : pidEstadoPedVenta = idestadoPedVenta("NO PEDIDO")
                            Case Else : pidEstadoPedVenta = idestadoPedVenta("PARCIALMENTE PEDIDO")
                        End Select

                        ngFicha.EjecutarSQL("UPDATE PedVenta SET idTipEstadoPedVenta=" & pidEstadoPedVenta & " WHERE idPedVenta=" & pidPedVenta, NEGGeneral.General.tipoAcceso.SqlServer)

                        Select Case t1.Rows.Count
                            Case 1
                                pidEstadoPedVenta = idestadoPedVentaLinea("PENDIENTE")
                                ' With a single delivery note, every line of the order is reset to
                                ' PENDIENTE.
                                ngFicha.EjecutarSQL("UPDATE PedVentaLinea SET idTipEstadoPedVentaLinea=" & pidEstadoPedVenta & "  WHERE IDPedVENTA=" & pidPedVenta, NEGGeneral.General.tipoAcceso.SqlServer)
                            Case Else
                                pidEstadoPedVenta = idestadoPedVentaLinea("PENDIENTE")
                                Dim t2 As DataTable
                                Dim pidPedVentaLin As Integer

                                ' Picks only the order lines served by this delivery note. The
                                ' quantity columns are read but only the ids are used here. The
                                ' quantities themselves are restored by recalculoCantidades.
                                t2 = ngFicha.EjecutarSelect("SELECT PedVentaLinea.idPedVentaLinea, PedVentaLinea.CantPteServir, PedVentaLinea.CantServida " & _
                                                "FROM PedVentaLinea LEFT OUTER JOIN AlVentaLin on PedVentaLinea.idPedVentaLinea=AlVentaLin.idPedVentaLinea " & _
                                                "WHERE idAlventa=" & pidTabla, NEGGeneral.General.tipoAcceso.SqlServer)

                                If t2.Rows.Count > 0 Then
                                    For pidPedVentaLin = 0 To t2.Rows.Count - 1
                                        ngFicha.EjecutarSQL("UPDATE PedVentaLinea SET idTipEstadoPedVentaLinea=" & pidEstadoPedVenta & _
                                                       " WHERE idPedVentaLinea=" & t2.Rows(pidPedVentaLin).Item("idPedVentaLinea"), NEGGeneral.General.tipoAcceso.SqlServer)
                                    Next pidPedVentaLin
                                End If

                        End Select


                    End If

                Next i

                ' Runs once, after all orders are updated, and only when the delivery note had
                ' order-linked lines.
                recalculoCantidades(pidTabla)


            End If

            ' Runs whether or not any order was found, so a delivery note with no order links
            ' still gets its stock history written.
            RegistroHisMovMat(pidTabla)


        Catch ex As Exception
            MessageBox.Show(ex.Message, "cambiarEstadoPedVenta", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    '-------------------------------------------------------------------------------

    Private Sub RegistroHisMovMat(ByVal idAlVenta As Integer)
        Dim t As New DataTable

        Try


            ' The id for the history header comes from the helper before any row is read. It is
            ' used only if the SELECT below returns rows.
            Dim idHisMovMat As Integer = ngFicha.CalcularIdMaximo("HisMovMat", NEGGeneral.General.tipoAcceso.SqlServer)
            ' FormatDateTime returns text, so Fecha holds today's date with no time part. When
            ' concatenated into the INSERT it turns into text in the current culture's format, as
            ' does Hora.
            Dim Fecha As Date = FormatDateTime(Now(), DateFormat.ShortDate)
            Dim Hora As String = FormatDateTime(Now(), DateFormat.ShortTime)
            Dim idTipRegulacion As Integer = 0
            Dim idAlCompra As Integer = -1
            Dim idPersonal As Integer = -1
            Dim Observaciones As String = "ELIMINACIÓN DE ALBARÁN"
            Dim NumOficial As String


            ' Keeps only delivery-note lines whose IDTIPESTADOSTOCK is 1. The WHERE on a line
            ' column also drops a delivery note with no lines, so a note with no such lines
            ' produces no history at all.
            t = ngFicha.EjecutarSelect("SELECT * FROM ALVENTA LEFT OUTER JOIN ALVENTALIN ON " & _
                 "ALVENTA.IDALVENTA=ALVENTALIN.IDALVENTA WHERE ALVENTALIN.IDTIPESTADOSTOCK=1 AND ALVENTA.IDALVENTA=" & idAlVenta, NEGGeneral.General.tipoAcceso.SqlServer)

            ' NumOficial is taken from the first row. The header records the value 0 for
            ' idTipRegulacion and -1 for idAlCompra and idPersonal.
            If t.Rows.Count > 0 Then
                For i As Integer = 0 To t.Rows.Count - 1
                    NumOficial = t.Rows(i).Item("NumOficial").ToString
                    ngFicha.EjecutarSQL("INSERT INTO HisMovMat " & _
                        "(idHisMovMat, " & _
                        "Fecha, " & _
                        "Hora, " & _
                        "idTipRegulacion, " & _
                        "idAlVenta, " & _
                        "idAlCompra, " & _
                        "idPersonal, " & _
                        "Observaciones, " & _
                        "NumOficial) " & _
                        "VALUES(" & idHisMovMat & ", '" & _
                         Fecha & "', '" & _
                         Hora & "', " & _
                         "0, " & _
                         idAlVenta & ", " & _
                         idAlCompra & ", " & _
                         idPersonal & ", '" & _
                         Observaciones & "', '" & _
                         NumOficial & "') ", NEGGeneral.General.tipoAcceso.SqlServer)

                    Dim idHisMovMatLinea As Integer
                    Dim idMaterial As Integer
                    Dim stockAnterior As Double

                    Dim stockActual As Double
                    Dim CantidadDesviacion As Double

                    Dim ObservacionesLin As String

                    Dim t1 As DataTable

                    ' Writes one history line per selected delivery-note line, all under the
                    ' single header inserted above.
                    For j As Integer = 0 To t.Rows.Count - 1
                        ' A fresh id is fetched for each line, so each INSERT must finish before
                        ' the next id is requested.
                        idHisMovMatLinea = ngFicha.CalcularIdMaximo("HisMovMatLinea", NEGGeneral.General.tipoAcceso.SqlServer)
                        idMaterial = t.Rows(j).Item("idMaterial")

                        ' Lines whose material is -1 or 0 get no history line. Their id is fetched
                        ' but left unused.
                        If idMaterial = -1 Or idMaterial = 0 Then
                        Else

                            t1 = New DataTable
                            ' Sums the material's stock across every MatAlmacen row. If the
                            ' material has no rows, the previous stock counts as 0.
                            t1 = ngFicha.EjecutarSelect("SELECT SUM(Stock) as Stock FROM MatAlmacen GROUP BY idMaterial HAVING (idMaterial =" & idMaterial & ") ", NEGGeneral.General.tipoAcceso.SqlServer)
                            If t1.Rows.Count > 0 Then
                                stockAnterior = t1.Rows(0).Item("Stock")
                            Else
                                stockAnterior = 0
                            End If


                            ' A null quantity counts as 0, which makes StockActual equal
                            ' StockAnterior.
                            If Not IsDBNull(t.Rows(j).Item("Cantidad")) Then
                                CantidadDesviacion = t.Rows(j).Item("Cantidad")
                            Else
                                CantidadDesviacion = 0
                            End If

                            ' The removed line's quantity is added back. Example: a summed stock
                            ' of 10 and a line quantity of 4 give StockActual 14 and a deviation
                            ' of 4.
                            stockActual = stockAnterior + CantidadDesviacion

                            ObservacionesLin = "Línea Eliminada"
                            ' The three numbers pass through ngFicha.FormatoSql and are written as
                            ' quoted text.
                            ngFicha.EjecutarSQL("INSERT INTO HisMovMatLinea " & _
                                            "(idHisMovMatLinea, " & _
                                            "idHisMovMat, " & _
                                            "idMaterial, " & _
                                            "StockAnterior, " & _
                                            "StockActual, " & _
                                            "CantidadDesviacion, " & _
                                            "Observaciones) " & _
                                            "VALUES(" & idHisMovMatLinea & ", " & _
                                            idHisMovMat & ", " & _
                                            idMaterial & ", '" & _
                                            ngFicha.FormatoSql(stockAnterior.ToString) & "', '" & _
                                            ngFicha.FormatoSql(stockActual.ToString) & "', '" & _
                                            ngFicha.FormatoSql(CantidadDesviacion) & "', '" & _
                                            ObservacionesLin & "') ", NEGGeneral.General.tipoAcceso.SqlServer)
                        End If
                    Next j

                    ' Exit For ends the outer loop after its first pass. So exactly one header is
                    ' inserted per call, while the inner j loop covers every selected row.
                    Exit For
                Next i

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "RegistroHisMovMat", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Private Sub recalculoCantidades(ByVal pidTabla As Integer)
        Try

            Dim t As New DataTable
            ' Pairs each line of the delivery note with the order line it served. Lines without an
            ' order link drop out of the inner join.
            t = ngFicha.EjecutarSelect("SELECT AlVentaLin.idAlVentaLin, AlVentaLin.Cantidad, PedVentaLinea.idPedVentaLinea, " & _
                "PedVentaLinea.CantPteServir, PedVentaLinea.CantServida " & _
                "FROM AlVentaLin INNER JOIN PedVentaLinea ON AlVentaLin.idPedVentaLinea = PedVentaLinea.idPedVentaLinea " & _
                "WHERE AlVentaLin.idAlVenta =" & pidTabla, NEGGeneral.General.tipoAcceso.SqlServer)

            Dim lCantidad As Double
            Dim lCantPteServir As Double
            Dim lCantServida As Double

            Dim lNewCantPteServir As Double
            Dim lNewCantServida As Double

            If t.Rows.Count > 0 Then
                For i As Integer = 0 To t.Rows.Count - 1

                    lCantidad = t.Rows(i).Item("Cantidad")
                    lCantPteServir = t.Rows(i).Item("CantPteServir")
                    lCantServida = t.Rows(i).Item("CantServida")

                    ' The delivered quantity goes back to pending and comes off served. Example:
                    ' pending 2, served 8, line quantity 5 gives pending 7 and served 3. Two
                    ' delivery-note lines against the same order line each apply their own
                    ' quantity. A null in any of the three columns fails the conversion, ends the
                    ' loop at the catch, and keeps the earlier updates.
                    lNewCantPteServir = lCantPteServir + lCantidad
                    lNewCantServida = lCantServida - lCantidad
                    ' InvariantCulture makes the decimal separator a dot whatever the machine's
                    ' culture, so the numbers stay valid in the SQL text.
                    ngFicha.EjecutarSQL("UPDATE PedVentaLinea SET CantPteServir=" & lNewCantPteServir.ToString(System.Globalization.CultureInfo.InvariantCulture) & _
                                        ", CantServida=" & lNewCantServida.ToString(System.Globalization.CultureInfo.InvariantCulture) & _
                                        " WHERE idPedVentaLinea=" & t.Rows(i).Item("idPedVentaLinea"), NEGGeneral.General.tipoAcceso.SqlServer)

                Next i
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "recalculoCantidades", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
    '-------------------------------------------
    Private Function idestadoPedVenta(ByVal estado As String) As Integer
        Dim t As New DataTable
        Dim lAux As String
        Try

            ' Each requested status is paired with a second description. NO PEDIDO pairs with
            ' PREPARADO, and anything else pairs with PARCIALMENTE SERVIDO.
            If estado = "NO PEDIDO" Then
                lAux = "PREPARADO"
            Else
                lAux = "PARCIALMENTE SERVIDO"
            End If


            ' Matches either description and returns whichever matching row comes first. So one of
            ' the two existing in tipEstadoPedVenta is enough.
            t = ngFicha.EjecutarSelect("SELECT idtipEstadoPedVenta FROM tipEstadoPedVenta WHERE destipEstadoPedVenta='" & estado & "'" & _
                                       " OR destipEstadoPedVenta='" & lAux & "'", NEGGeneral.General.tipoAcceso.SqlServer)

            If t.Rows.Count > 0 Then
                Return t.Rows(0).Item("idtipEstadoPedVenta")
            Else
                ' If neither description exists, it reports both and returns 0. A caught exception
                ' also returns 0.
                MessageBox.Show("No existe ningun estado de pedido de venta con esa descripción: " & estado & " o " & lAux, "Estado no valido", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Exit Function
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "idestadoPedVenta", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Function
    Private Function idestadoPedVentaLinea(ByVal estado As String) As Integer
        Dim t As New DataTable
        Try


            ' Looks up the order-line status id by its exact description. It returns the first
            ' match, or 0 after a message if none exists or on error.
            t = ngFicha.EjecutarSelect("SELECT idTipEstadoPedVentaLinea FROM tipEstadoPedVentaLinea WHERE destipEstadoPedVentaLinea='" & estado & "'", NEGGeneral.General.tipoAcceso.SqlServer)

            If t.Rows.Count > 0 Then
                Return t.Rows(0).Item("idTipEstadoPedVentaLinea")
            Else
                MessageBox.Show("No existe ningun estado de linea de pedido de venta con esa descripción: " & estado, "ESTADO NO VALIDO", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Exit Function
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "idEstadoPedVentaLinea", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Function
    '-------------------------------------------
    '----------------------------------------------------------------------
    '----------------------------------------------------------------------
    '----------------------------------------------------------------------
    Private Sub cambiarEstadoPresupuesto(ByVal pidTabla As Integer)
        Dim t As New DataTable
        Try

            ' Called with an order id. Lists each distinct budget that has at least one line taken
            ' into this order. It needs the order lines to still exist.
            t = ngFicha.EjecutarSelect("SELECT PreLinea.idPresupuesto " & _
                                       "FROM PedVentaLinea INNER JOIN PreLinea ON PedVentaLinea.idPreLinea = PreLinea.idPreLinea " & _
                                       "WHERE PedVentaLinea.idPedVenta =" & pidTabla & " " & _
                                       "GROUP BY PreLinea.idPresupuesto, PedVentaLinea.idPedVenta ", NEGGeneral.General.tipoAcceso.SqlServer)

            Dim i, pidPresupuesto, pidEstadoPresupuesto As Integer
            Dim t1 As DataTable

            If t.Rows.Count > 0 Then

                For i = 0 To t.Rows.Count - 1
                    pidPresupuesto = t.Rows(i).Item("idPresupuesto")

                    t1 = New DataTable
                    ' Counts the distinct orders built from any line of this budget, including the
                    ' order being removed.
                    t1 = ngFicha.EjecutarSelect("SELECT PedVentaLinea.idPedVenta " & _
                                           "FROM PedVentaLinea INNER JOIN PreLinea ON PedVentaLinea.idPreLinea = PreLinea.idPreLinea " & _
                                           "WHERE PreLinea.idPresupuesto=" & pidPresupuesto & " " & _
                                           "GROUP BY PedVentaLinea.idPedVenta, PreLinea.idPresupuesto ", NEGGeneral.General.tipoAcceso.SqlServer)

                    If t1.Rows.Count > 0 Then

                        Select Case t1.Rows.Count
                            ' A budget referenced by this order alone goes back to ACEPTADO. A
                            ' budget also used by other orders becomes PARCIALMENTE FACTURADO.
                            Case 1 : pidEstadoPresupuesto = idestadoPresupuesto("ACEPTADO")
                            Case Else : pidEstadoPresupuesto = idestadoPresupuesto("PARCIALMENTE FACTURADO")
                        End Select

                        ngFicha.EjecutarSQL("UPDATE Presupuesto SET idTipEstadoPresupuesto=" & pidEstadoPresupuesto & " WHERE idPresupuesto=" & pidPresupuesto, NEGGeneral.General.tipoAcceso.SqlServer)

                        Select Case t1.Rows.Count
                            Case 1
                                pidEstadoPresupuesto = idestadoPreLinea("PENDIENTE")
                                ' With a single order, every line of the budget goes back to
                                ' PENDIENTE in one UPDATE.
                                ngFicha.EjecutarSQL("UPDATE PreLinea SET idTipEstadoPreLinea=" & pidEstadoPresupuesto & "  WHERE IDPresupuesto=" & pidPresupuesto, NEGGeneral.General.tipoAcceso.SqlServer)
                            Case Else
                                pidEstadoPresupuesto = idestadoPreLinea("PENDIENTE")
                                Dim t2 As DataTable
                                Dim pidPresupuestoLinea As Integer

                                ' Filtered by the order id alone, so this resets every budget line
                                ' the order took, across all of its budgets. The WHERE on a
                                ' PedVentaLinea column keeps only budget lines that have an order
                                ' line.
                                t2 = ngFicha.EjecutarSelect("SELECT PreLinea.idPreLinea FROM PreLinea LEFT OUTER JOIN PedVentaLinea on PreLinea.idPreLinea=PedVentaLinea.idPreLinea WHERE PedVentaLinea.idPedVenta=" & pidTabla, NEGGeneral.General.tipoAcceso.SqlServer)

                                If t2.Rows.Count > 0 Then
                                    For pidPresupuestoLinea = 0 To t2.Rows.Count - 1
                                        ngFicha.EjecutarSQL("UPDATE PreLinea SET idTipEstadoPreLinea=" & pidEstadoPresupuesto & _
                                                       " WHERE idPreLinea=" & t2.Rows(pidPresupuestoLinea).Item("idPreLinea"), NEGGeneral.General.tipoAcceso.SqlServer)
                                    Next pidPresupuestoLinea
                                End If

                        End Select


                    End If

                Next i
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "cambiarEstadoPresupuesto", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub


    '-------------------------------------------
    Private Function idestadoPresupuesto(ByVal estado As String) As Integer
        Dim t As New DataTable
        Try


            ' Looks up a budget status id by its exact description and returns the first match. If
            ' there is no match it shows a message, and on a caught error likewise, and in both
            ' cases it returns 0.
            t = ngFicha.EjecutarSelect("SELECT idtipEstadoPresupuesto FROM tipEstadoPresupuesto WHERE destipEstadoPresupuesto='" & estado & "'", NEGGeneral.General.tipoAcceso.SqlServer)
            If t.Rows.Count > 0 Then
                Return t.Rows(0).Item("idtipEstadoPresupuesto")
            Else
                MessageBox.Show("No existe ningun estado de presupuesto de venta con esa descripción: " & estado, "ESTADO NO VALIDO", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Exit Function
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "idestadoPresupuesto", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Function
    Private Function idestadoPreLinea(ByVal estado As String) As Integer
        Dim t As New DataTable
        Try


            ' Looks up a budget line status id by its exact description. It returns the first
            ' match, or 0 after a message when none exists or on error.
            t = ngFicha.EjecutarSelect("SELECT idTipEstadoPreLinea FROM TipEstadoPreLinea WHERE desTipEstadoPreLinea='" & estado & "'", NEGGeneral.General.tipoAcceso.SqlServer)

            If t.Rows.Count > 0 Then
                Return t.Rows(0).Item("idTipEstadoPreLinea")
            Else
                MessageBox.Show("No existe ningun estado de linea de presupuesto de venta con esa descripción: " & estado, "ESTADO NO VALIDO", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Exit Function
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "idestadoAlVentaLin", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Function
    '-------------------------------------------

End Class
