' Builds and saves delivery notes (an AlVenta header plus AlVentaLin lines) from the rows of grid
' GV, keeps the on-screen totals in step with the grid, and loads, shows and saves the CfgTPV
' configuration row. CargarConfiguracionTPV fills the shared TPV* fields (customer, VAT type and
' rate, counter, shop name), which CrearAlbaran, ActualizarTotal and GuardarConfiguracionTPV later
' read, so it has to run before them. RellenarConfiguracionTpv only copies those values and
' dtCfgTpv into the configuration controls, and BuscarCliente replaces the customer fields in
' place. MovimientoCaja and the voucher button move the user to another tab or form. Each method
' catches its own errors and shows them in a message box instead of passing them on.
Imports System.Data.SqlClient
Imports NEGGeneral.General
Imports System.Data
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base

Imports DevExpress.Utils

Partial Public Class AlVenta_F_TPV
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ActualizarTotal multiplies the VAT-inclusive total by this fixed factor to fill txtTotalPta,
    ''' so 10.00 gives 1,663.86.
    ''' </summary>
    Private Const euro As Double = 166.386

#Region "Crear , Actualizar , Eliminar"

    ''' <summary>
    ''' This builds the delivery note from the grid. It creates the header and takes its number,
    ''' adds one line per row with its stock update, then sets the header totals. An error on one
    ''' line is shown, and the loop moves on to the next row.
    ''' </summary>
    Public Function CrearAlbaran() As String
        ' This is assigned only at the end of the header block, so the function returns Nothing if
        ' that block throws before reaching the assignment.
        Dim NumeroAlbaran As String

        Dim dt As New DataTable
        ' This is set for a row only when the material has stock management and a default
        ' warehouse. The Finally at the end of each row resets it.
        Dim conActStock As Boolean = False

        'Crear Cabecera Alventas
        oAlventa = New AlVenta()
        ' The header is created first so that its id exists. idAlventa is the form-level field
        ' that insertLineas writes into every new line.
        mensage = oAlventa.Crear()
        idAlventa = oAlventa.idAlVenta

        Try
            ' The number is taken before the lines, so their stock history (AddHisMovMat) carries it.
            oAlventa.NumOficial = ngficha.Contador(TPVidCfgContador, "AlVenta")
            ' Rows are read by view index from 0 to RowCount - 1. An empty grid still produces a
            ' header with no lines.
            For i As Integer = 0 To GV.RowCount - 1

                Dim subtotal As Double
                Dim descEu As Double


                'Crear Lineas
                oAlventaLin = New AlVentaLin(oAlventa.idAlVenta)
                oAlventaLin.idMaterial = GV.GetRowCellValue(i, "idMaterial")
                Dim idMaterial As Integer = GV.GetRowCellValue(i, "idMaterial")

                oAlventaLin.DesLinea = GV.GetRowCellValue(i, "DesLinea")
                Dim desLin As String = GV.GetRowCellValue(i, "DesLinea")

                oAlventaLin.PreUni = GV.GetRowCellValue(i, "PreUni")
                Dim preUnid As Double = GV.GetRowCellValue(i, "PreUni")


                ' Format returns a two-decimal string with group separators, which is converted
                ' back to Double on assignment. The stored values are therefore rounded to two
                ' decimals.
                oAlventaLin.DescPor = Format(GV.GetRowCellValue(i, "DescPor"), "##,##0.00")
                Dim descPorc As Double = Format(GV.GetRowCellValue(i, "DescPor"), "##,##0.00")


                ' The euro discount is the gross amount minus the discounted total. For example,
                ' Cantidad 3 and PreUni 10 with Total 27 give 30 - 27 = 3.00.
                oAlventaLin.DescEur = Format(GV.GetRowCellValue(i, "Cantidad") * GV.GetRowCellValue(i, "PreUni") - GV.GetRowCellValue(i, "Total"), "##,##0.00")

                descEu = Format(GV.GetRowCellValue(i, "Cantidad") * GV.GetRowCellValue(i, "PreUni") - GV.GetRowCellValue(i, "Total"), "##,##0.00")

                oAlventaLin.Cantidad = CDbl(GV.GetRowCellValue(i, "Cantidad"))
                Dim cantidad As Double = CDbl(GV.GetRowCellValue(i, "Cantidad"))


                oAlventaLin.Total = Format(GV.GetRowCellValue(i, "Total"), "##,##0.00")
                Dim total As Double = Format(GV.GetRowCellValue(i, "Total"), "##,##0.00")


                oAlventaLin.Subtotal = Format(GV.GetRowCellValue(i, "Cantidad") * GV.GetRowCellValue(i, "PreUni"), "##,##0.00")

                subtotal = Format(GV.GetRowCellValue(i, "Cantidad") * GV.GetRowCellValue(i, "PreUni"), "##,##0.00")



                ' Only materials under stock management get a warehouse. If no default warehouse
                ' exists, the line is still saved and only the stock steps are skipped.
                If ngAlmacen.GestionStock(oAlventaLin.idMaterial) Then
                    Dim dtAlmacen As New DataTable
                    dtAlmacen = ngAlmacen.AlmacenPredeterminado(oAlventaLin.idMaterial)
                    If dtAlmacen.Rows.Count > 0 Then
                        oAlventaLin.idAlmacen = dtAlmacen.Rows(0).Item("idAlmacen")
                        conActStock = True
                    Else
                        MessageBox.Show("No se actualizará el stock para el artículo " & oAlventaLin.DesLinea & " porque no tiene un almacen predeterminado", "Actualizar Stock", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                    End If
                End If

                'Inserto Lineas
                Try
                    ' A failed insert is reported here, and the row still goes on to the
                    ' Actualizar step below.
                    insertLineas(idMaterial, desLin, preUnid, descPorc, descEu, cantidad, total, subtotal)
                Catch ex As Exception
                    MessageBox.Show(ex.Message & vbNewLine & mensage, "Crear Linea Albarán", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                End Try

                Try
                    ' This runs after insertLineas. The stock steps then run in a fixed order:
                    ' warehouse data is taken before the update, the line's stock change is
                    ' applied, and the annex and movement history follow.
                    mensage = oAlventaLin.Actualizar()

                    'Actualizo Stock
                    If conActStock Then
                        DatosAlmacenAntesActualizar(oAlventaLin.idAlmacen, idMaterial)
                        ngAlmacen.ActualizarStockVentaLinea(oAlventaLin.idAlVentaLin)
                        actualizarMatAnexo(idMaterial)
                        AddHisMovMat(idAlventa, oAlventa.NumOficial, idMaterial, cantidad, oAlventaLin.idAlmacen)
                    End If

                Catch ex As Exception
                    MessageBox.Show(ex.Message & vbNewLine & mensage, "Actualizar Linea Albarán", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Finally
                    conActStock = False
                End Try

            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Crear Albaran Líneas ", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try

        'ACTUALIZAR CABECERA
        Try

            ' The subtotal comes from CalcularSubTotalFactura for this header's lines in
            ' AlVentaLin, not from the grid.
            oAlventa.SubTotal = ngfichaFinanciero.CalcularSubTotalFactura("AlVenta", "AlVentaLin", oAlventa.idAlVenta)
            ' Only the subtotal and the TPV VAT rate are passed, and the remaining discount and
            ' surcharge arguments are zero. Row 0 of the result supplies the header money fields
            ' below.
            dt = ngfichaFinanciero.CalcularCabeceraFinanciero(oAlventa.SubTotal, 0, TPVIVA, 0, 0, 0)

            oAlventa.idCliente = TPVidCliente
            oAlventa.Nombre = TPVnomCliente
            oAlventa.RazonSocial = TPVrsCliente
            oAlventa.idCfgContador = TPVidCfgContador
            oAlventa.idTipIva = TPVidTipIVA

            oAlventa.IvaEuros = Format(CDbl(dt.Rows(0).Item("IVAEUROS")), "##,##0.00")
            oAlventa.Total = Format(CDbl(dt.Rows(0).Item("TOTALCAB")), "##,##0.00")
            oAlventa.DescEur = Format(CDbl(dt.Rows(0).Item("DESCEUROS")), "##,##0.00")
            oAlventa.DescProPagoEur = Format(CDbl(dt.Rows(0).Item("PROPAGOEUROS")), "##,##0.00")
            oAlventa.BaseImponible = Format(CDbl(dt.Rows(0).Item("BASEIMPONIBLE")), "##,##0.00")

            oAlventa.RecargEquivEur = Format(CDbl(dt.Rows(0).Item("REEUROS")), "##,##0.00")
            oAlventa.RecargFinanEur = Format(CDbl(dt.Rows(0).Item("RFEUROS")), "##,##0.00")

            Try
                ' The header is saved through a query that selects its own row by id.
                mensage = oAlventa.Actualizar("SELECT * FROM ALVENTA WHERE IDALVENTA=" & oAlventa.idAlVenta & "")
            Catch ex As Exception
                MessageBox.Show(ex.Message & vbNewLine & mensage, "Actualizar Cabecera Albaran", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End Try

            NumeroAlbaran = oAlventa.NumOficial

        Catch ex As Exception
            MessageBox.Show(ex.Message, mensage & "Crear Albaran Cabecera", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try

        Return NumeroAlbaran

    End Function
    ''' <summary>
    ''' Writes one AlVentaLin row for the current header idAlventa using SQL built as a string. Each
    ''' Double is concatenated as its current-culture text with any comma turned into a dot, so 2,5
    ''' becomes 2.5 in the statement, and apostrophes in the description are doubled. Errors are
    ''' shown here and not rethrown, so the Catch around the call in CrearAlbaran does not receive
    ''' them.
    ''' </summary>
    Private Sub insertLineas(ByVal idMat As Integer, ByVal desLin As String, ByVal preunit As Double, ByVal descpoc As Double, ByVal descEu As Double, ByVal cant As Double, ByVal tot As Double, ByVal subtot As Double)
        Try


            Dim dtaux As DataTable

            ' Rows come back ordered by id descending, so row 0 holds the highest id.
            dtaux = ngficha.EjecutarSelect("SELECT * FROM ALVENTALIN ORDER BY IDALVENTALIN DESC", 0)

            ' The new line id is the highest existing id plus one. On an empty AlVentaLin the
            ' first id is 1.
            Dim idLinea As Integer = 1
            If dtaux.Rows.Count > 0 Then idLinea = dtaux.Rows(0)("idAlVentaLin") + 1


            ngficha.EjecutarSQL("INSERT INTO AlVentaLin (idAlVentaLin, idAlVenta, idMaterial, desLinea, cantidad, preuni, subtotal, descpor, desceur, total) " & _
                                        "VALUES(" & idLinea & ", " & idAlventa & ", " & idMat & ", '" & Replace(desLin, "'", "''") & "', " & _
                                        Replace(cant, ",", ".") & ", " & Replace(preunit, ",", ".") & ", " & Replace(subtot, ",", ".") & ", " & _
                                        Replace(descpoc, ",", ".") & ", " & Replace(descEu, ",", ".") & ", " & Replace(tot, ",", ".") & " )", 0)


        Catch ex As Exception
            MessageBox.Show(ex.Message, mensage & "InsertLineaMio", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Sets the row's Total to price times quantity less the percent discount, then refreshes the
    ''' form totals. If any of the three inputs is DBNull, Total is left unchanged. For example,
    ''' PreUni 10, Cantidad 3 and DescPor 10 give 30 * 90 / 100 = 27.
    ''' </summary>
    Private Sub CalcularTotal(ByVal pFila As Integer)
        Try

            If IsDBNull(GV.GetRowCellValue(pFila, "Cantidad")) Then Exit Sub
            If IsDBNull(GV.GetRowCellValue(pFila, "PreUni")) Then Exit Sub
            If IsDBNull(GV.GetRowCellValue(pFila, "DescPor")) Then Exit Sub

            GV.SetRowCellValue(pFila, "Total", ((GV.GetRowCellValue(pFila, "PreUni") * GV.GetRowCellValue(pFila, "Cantidad")) * (100 - GV.GetRowCellValue(pFila, "DescPor"))) / 100)

            ActualizarTotal()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CalcularTotal", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub


    Private Sub ActualizarTotal()
        Try
            ' The footer summaries are refreshed first so that SummaryText reflects the current
            ' cell values.
            GV.UpdateTotalSummary()

            ' The Total column summary is the net sum, and VAT at TPVIVA percent is added to it. A
            ' summary of 100 with TPVIVA 21 gives 121.00.
            txtTotal.Text = Format((CDbl(GV.Columns("Total").SummaryText) + CDbl(GV.Columns("Total").SummaryText) * (TPVIVA / 100)), "##,##0.00")
            txtTotalPta.Text = Format(CDbl(txtTotal.Text) * euro, "##,##0.00")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ActualizarTotal", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the search dialog over Cliente. When a row is picked, it replaces the TPV customer
    ''' fields that CrearAlbaran and GuardarConfiguracionTPV use. The name comes from column 1 of
    ''' the returned row, while the business name is read again from the database by id.
    ''' </summary>
    Private Sub BuscarCliente()
        Try
            Dim sCampoNombre As String = "CLIENTE"

            Dim sCampoMatricula As String = "CLIENTE"


            Dim bus As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Directo, "SELECT idCliente, Nombre , RazonSocial FROM Cliente", "Cliente del Albarán", "Cliente")

            bus.ShowDialog(Me)

            ' A DBNull result means nothing was picked, and the TPV customer fields then keep
            ' their previous values.
            If bus.FilaADevolver IsNot DBNull.Value Then

                TPVidCliente = bus.FilaADevolver(0).ToString
                TPVnomCliente = bus.FilaADevolver(1).ToString
                TPVrsCliente = ngficha.EjecutarSelect("SELECT  RAZONSOCIAL FROM CLIENTE WHERE IDCLIENTE=" & TPVidCliente & "", 0).Rows(0)(0)

                txtNombre.Text = TPVnomCliente
                txtRazonSocial.Text = TPVrsCliente
            Else
                MessageBox.Show("Seleccione un cliente por defecto.", "Cliente por defecto", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Busqueda_Click", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try

    End Sub

#Region "Configuracion TPV"
    Private Sub CargarConfiguracionTPV()
        Try

            ' The inner joins drop a CfgTPV row whose customer, counter or VAT type has no match,
            ' and such a row ends up in the configuration branch below.
            cadenaSQL = " SELECT CfgTPV.*, Cliente.Nombre, Cliente.RazonSocial, CfgContador.Descripcion, TipIva.ValorReal " & _
                    " FROM CfgTPV INNER JOIN " & _
                   " CfgContador ON CfgTPV.idCfgContador = CfgContador.idCfgContador INNER JOIN " & _
                   " Cliente ON CfgTPV.idCliente = Cliente.idCliente INNER JOIN " & _
                   " TipIva ON CfgTPV.idTipIva = TipIva.idTipIva "

            dtCfgTpv = ngficha.EjecutarSelect(cadenaSQL, 0)

            ' Exactly one row is expected. Zero rows or several rows both send the user to the
            ' configuration tab and leave the TPV* fields unchanged.
            If dtCfgTpv.Rows.Count = 1 Then
                TPVidCliente = dtCfgTpv.Rows(0).Item("idCliente")
                TPVnomCliente = dtCfgTpv.Rows(0).Item("Nombre").ToString
                TPVrsCliente = dtCfgTpv.Rows(0).Item("RazonSocial").ToString
                TPVidTipIVA = dtCfgTpv.Rows(0).Item("idTipIVA")
                TPVidCfgContador = dtCfgTpv.Rows(0).Item("idCfgContador")
                ' ValorReal is the VAT percentage that ActualizarTotal and the header calculation
                ' use.
                TPVIVA = dtCfgTpv.Rows(0).Item("ValorReal")
                TPVNombreTienda = dtCfgTpv.Rows(0).Item("NombreTienda").ToString
            Else
                MessageBox.Show("Es necesario configurar el TPV para empezar a usarlo ", "Configuración", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                JTab.TabPages.Item("CONFIGURACION").TabVisible = True
                JTab.TabPages.Item("TPV").TabVisible = False
                JTab.SelectedTab = JTab.TabPages("CONFIGURACION")
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarConfiguracionTPV", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    ''' <summary>
    ''' Does nothing unless dtCfgTpv holds exactly one row, so CargarConfiguracionTPV has to have
    ''' run first.
    ''' </summary>
    Private Sub RellenarConfiguracionTpv()
        Try
            If dtCfgTpv.Rows.Count = 1 Then

                txtContador.Text = dtCfgTpv.Rows(0).Item("Descripcion").ToString()
                txtCaducidad.Text = dtCfgTpv.Rows(0).Item("CaducidadVale").ToString

                txtNombre.Text = TPVnomCliente
                txtRazonSocial.Text = TPVrsCliente
                cmbTipIva.SelectedValue = TPVidTipIVA
                txtNombreTienda.Text = TPVNombreTienda

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "RellenarConfiguracionTpv", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try

    End Sub

    ''' <summary>
    ''' Replaces the configuration by deleting every CFGTPV row and inserting one, which keeps the
    ''' table at the single row that CargarConfiguracionTPV expects. The customer and counter come
    ''' from the TPV* fields, and the VAT type comes from the combo box. The insert names no
    ''' columns, so the value order, beginning with 0, has to match the table's column order.
    ''' </summary>
    Private Sub GuardarConfiguracionTPV()

        Try

            ngficha.EjecutarSQL("DELETE FROM CFGTPV", 0)

            cadenaSQL = " INSERT INTO CFGTPV  VALUES(0," & TPVidCliente & ", " & _
                         cmbTipIva.SelectedValue & ", " & _
                          " " & TPVidCfgContador & ",'" & Replace(txtCaducidad.Text, "'", "''") & "','" & Replace(txtNombreTienda.Text, "'", "''") & "' )"

            ngficha.EjecutarSQL(cadenaSQL, 0)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "GuardarConfiguracionTPV", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try

    End Sub

#End Region


    ''' <summary>
    ''' Switches the form to the MOVIMIENTO tab for a cash entry or exit. Only the concept combo
    ''' that fits the kind is shown: collection concepts for ENTRADA and payment concepts for
    ''' SALIDA. Any other value leaves the radio buttons and combos as they were, but the tab is
    ''' still shown and TPV is still hidden.
    ''' </summary>
    Private Sub MovimientoCaja(ByVal pTipoMovimiento As String)
        Try

            Select Case pTipoMovimiento
                Case "ENTRADA"
                    JTab.TabPages.Item("MOVIMIENTO").Text = "ENTRADA EN CAJA"
                    Me.rbEntrada.Checked = True
                    Me.cmbTipConceptoCobro.Visible = True
                    Me.lblConceptoCobro.Visible = True
                    Me.cmbTipConceptoPago.Visible = False
                    Me.lblConceptoPago.Visible = False

                Case "SALIDA"
                    JTab.TabPages.Item("MOVIMIENTO").Text = "SALIDA DE CAJA"
                    Me.rbSalida.Checked = True
                    Me.cmbTipConceptoCobro.Visible = False
                    Me.lblConceptoCobro.Visible = False
                    Me.cmbTipConceptoPago.Visible = True
                    Me.lblConceptoPago.Visible = True
            End Select

            JTab.TabPages.Item("MOVIMIENTO").TabVisible = True
            JTab.SelectedTab = JTab.TabPages("MOVIMIENTO")
            JTab.TabPages.Item("TPV").TabVisible = False

        Catch ex As Exception
            MessageBox.Show(ex.Message, "MovimientoCaja", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Private Sub btnVerVales_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVerVales.Click
        Try
            ' The voucher form receives this form as its constructor argument and is shown
            ' modeless, with this form as its owner.
            Dim fr As New frmTPVVale(Me)
            fr.Show(Me)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnVerVales_Click", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

End Class
