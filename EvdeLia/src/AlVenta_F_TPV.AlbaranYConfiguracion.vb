' Builds a sales delivery note (albarán) from the rows of the TPV grid GV, and handles the
' point-of-sale totals, client choice and TPV configuration. CrearAlbaran first creates the
' header, so that its id exists for the lines. For each grid row it fills an AlVentaLin object,
' inserts the row through insertLineas, calls the line's Actualizar and updates stock when needed,
' and then computes the header totals and the official number. The fields TPVidCliente, TPVIVA,
' TPVidCfgContador and TPVidTipIVA are shared by these methods. CargarConfiguracionTPV loads them
' from CfgTPV, BuscarCliente can change the client, and GuardarConfiguracionTPV writes the
' configuration back. Each step catches its own errors and shows them in a message box rather than
' passing them on.
Imports DevExpress.XtraGrid.Columns
Partial Public Class AlVenta_F_TPV
    Inherits System.Windows.Forms.Form



    ''' <summary>
    '''   Crea el albaran
    ''' </summary>
    ''' <returns>numeroAlbaran</returns>
    Function CrearAlbaran() As String
        ' Receives the header totals from CalcularCabeceraFinanciero; its row 0 supplies the euro
        ' amounts set on the header further down.
        Dim dtTotal As New DataTable
        ' Set only when the current row's stock must be updated; the Finally further down resets
        ' it so the value never carries over to the next row.
        Dim añadido As Boolean = False
        ' The header is created before any line so that its idAlVenta can be given to each
        ' AlVentaLin. The id is also kept in idAlventa because insertLineas reads that field.
        oAlventa = New AlVenta
        mensage = oAlventa.Crear()
        idAlventa = oAlventa.idAlVenta

        Try
            ' Loops over grid rows 0 to RowCount − 1. With an empty grid no lines are made, but
            ' the header block below still runs.
            For f = 0 To GV.RowCount - 1
                oAlventaLin = New AlVentaLin(oAlventa.idAlVenta)
                ' Each cell is read twice: once into the line object and once into a typed local
                ' for insertLineas. A conversion failure here (for example a DBNull cell) jumps to
                ' the outer Catch, so the remaining rows are skipped.
                oAlventaLin.idMaterial = GV.GetRowCellValue(f, "idMaterial")
                Dim idMat As Integer = GV.GetRowCellValue(f, "idMaterial")
                oAlventaLin.DesLinea = GV.GetRowCellValue(f, "DesLinea")
                Dim desLin As String = GV.GetRowCellValue(f, "DesLinea")
                oAlventaLin.PreUni = GV.GetRowCellValue(f, "PreUni")
                Dim preunit As Double = GV.GetRowCellValue(f, "PreUni")
                ' Format rounds to two decimals as a string, and the string is converted back to
                ' the numeric value when assigned.
                oAlventaLin.DescPor = Format(GV.GetRowCellValue(f, "DescPor"), "##,##0.00")
                Dim descpoc As Double = Format(GV.GetRowCellValue(f, "DescPor"), "##,##0.00")
                ' The discount in euros is taken back from the grid as Cantidad × PreUni − Total,
                ' e.g. 3 × 10 − 28,50 = 1,50.
                oAlventaLin.DescEur = Format((GV.GetRowCellValue(f, "Cantidad") * GV.GetRowCellValue(f, "PreUni")) - GV.GetRowCellValue(f, "Total"), "##,##0.00")
                Dim descEu As Double = Format((GV.GetRowCellValue(f, "Cantidad") * GV.GetRowCellValue(f, "PreUni")) - GV.GetRowCellValue(f, "Total"), "##,##0.00")
                oAlventaLin.Cantidad = GV.GetRowCellValue(f, "Cantidad")
                Dim cant As Double = GV.GetRowCellValue(f, "Cantidad")
                oAlventaLin.Total = Format(GV.GetRowCellValue(f, "Total"), "##,##0.00")
                Dim tot As Double = Format(GV.GetRowCellValue(f, "Total"), "##,##0.00")
                ' Subtotal is the gross amount before discount, e.g. 3 × 10 = 30,00, while Total
                ' keeps the discounted 28,50.
                oAlventaLin.Subtotal = Format(GV.GetRowCellValue(f, "Cantidad") * GV.GetRowCellValue(f, "PreUni"), "##,##0.00")
                Dim subtot As Double = Format(GV.GetRowCellValue(f, "Cantidad") * GV.GetRowCellValue(f, "PreUni"), "##,##0.00")

                ' Stock is touched only for materials with stock management, and only the first
                ' row of the default-warehouse table is used.
                If ngAlmacen.GestionStock(oAlventaLin.idMaterial) Then
                    Dim AlmacenPredeterminado As New DataTable
                    AlmacenPredeterminado = ngAlmacen.AlmacenPredeterminado(oAlventaLin.idMaterial)
                    If AlmacenPredeterminado.Rows.Count > 0 Then
                        oAlventaLin.idAlmacen = AlmacenPredeterminado.Rows(0)("idAlmacen")
                        añadido = True
                    Else
                        ' Without a default warehouse the line is still saved; only the stock
                        ' update is skipped, because añadido stays False.
                        MessageBox.Show("No se actualizará el stock para el artículo " & oAlventaLin.DesLinea & " porque no tiene un almacen predeterminado", "Actualizar Stock", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                End If

                ' A failure here is reported and the loop goes on to save the line object anyway.
                Try
                    insertLineas(idMat, desLin, preunit, descpoc, descEu, cant, tot, subtot)
                Catch exCrearAlb As Exception
                    MessageBox.Show(exCrearAlb.Message + vbCrLf + mensage, "Crear Linea Albarán", MessageBoxButtons.OK, MessageBoxIcon.Information)

                End Try

                Try
                    ' The returned message is kept in mensage so that later error boxes can show
                    ' it.
                    mensage = oAlventaLin.Actualizar
                    If añadido Then
                        ' Runs after Actualizar so that oAlventaLin.idAlVentaLin is set when the
                        ' stock is updated.
                        ngAlmacen.ActualizarStockVentaLinea(oAlventaLin.idAlVentaLin)
                    End If
                Catch exc As Exception
                    MessageBox.Show(exc.Message + vbCrLf + mensage, "Actualizar Linea Albarán", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Finally
                    añadido = False
                End Try
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CrearAlbaran lineas ", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        Try
            ' The subtotal is summed from the lines stored for this header id, so the lines must
            ' be saved before this call.
            oAlventa.SubTotal = ngfichaFinanciero.CalcularSubTotalFactura("AlVenta", "AlVentaLin", oAlventa.idAlVenta)
            ' The other amounts are passed as zeros, so only the subtotal and the TPV VAT
            ' percentage TPVIVA affect the resulting totals.
            dtTotal = ngfichaFinanciero.CalcularCabeceraFinanciero(oAlventa.SubTotal, 0, TPVIVA, 0, 0, 0)
            oAlventa.idCliente = TPVidCliente
            oAlventa.Nombre = TPVnomCliente
            oAlventa.RazonSocial = TPVrsCliente
            oAlventa.idCfgContador = TPVidCfgContador
            oAlventa.idTipIva = TPVidTipIVA
            ' The official number is drawn from the configured counter; it becomes the function's
            ' return value.
            oAlventa.NumOficial = ngficha.Contador(TPVidCfgContador, "AlVenta")
            oAlventa.IvaEuros = Format(CDbl(dtTotal.Rows(0)("IVAEUROS")), "##,##0.00")
            oAlventa.Total = Format(CDbl(dtTotal.Rows(0)("TOTALCAB")), "##,##0.00")
            oAlventa.DescEur = Format(CDbl(dtTotal.Rows(0)("DESCEUROS")), "##,##0.00")
            oAlventa.DescProPagoEur = Format(CDbl(dtTotal.Rows(0)("PROPAGOEUROS")), "##,##0.00")
            oAlventa.BaseImponible = Format(CDbl(dtTotal.Rows(0)("BASEIMPONIBLE")), "##,##0.00")
            oAlventa.RecargEquivEur = Format(CDbl(dtTotal.Rows(0)("REEUROS")), "##,##0.00")
            oAlventa.RecargFinanEur = Format(CDbl(dtTotal.Rows(0)("RFEUROS")), "##,##0.00")

            Try
                ' The header is saved through a select on its own row. A failure is reported here,
                ' and the number is still returned.
                mensage = oAlventa.Actualizar("SELECT * FROM ALVENTA WHERE IDALVENTA=" & oAlventa.idAlVenta & "")

            Catch exCrePre As Exception
                MessageBox.Show(exCrePre.Message + vbCrLf + mensage, "Actualizar Cabecera Albaran", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End Try
            ' Reached only when the header block up to here does not throw; otherwise the function
            ' returns Nothing.
            CrearAlbaran = oAlventa.NumOficial
        Catch ex As Exception
            MessageBox.Show(ex.Message, mensage + "CrearAlbaran Cabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Function

    ''' <summary>
    ''' Se encarga de hacer el select y recibe parametros necesarios para hacer el insert
    ''' </summary>
    Private Sub insertLineas(ByVal idMat As Integer, ByVal desLin As String, ByVal preunit As Double, ByVal descpoc As Double, ByVal descEu As Double, ByVal cant As Double, ByVal tot As Double, ByVal subtot As Double)
        Try

            ' The whole line table is read, sorted descending, so that row 0 holds the highest id.
            Dim dtSelect As DataTable = ngficha.EjecutarSelect("SELECT * FROM ALVENTALIN ORDER BY IDALVENTALIN DESC")

            ' The new line id is the highest existing idAlVentaLin plus one, since the select
            ' sorts descending. With an empty AlVentaLin table the first id is 1.
            Dim idAlventalin As Integer = 1
            If dtSelect.Rows.Count > 0 Then idAlventalin = dtSelect.Rows(0)("idAlVentaLin") + 1

            ' Decimal commas are turned into dots so the numbers form valid SQL literals, e.g.
            ' 28,5 becomes 28.5. Single quotes in the description are doubled. idAlventa must
            ' already have been set by CrearAlbaran.
            ngficha.EjecutarSQL("INSERT INTO AlVentaLin (idAlVentaLin, idAlVenta, idMaterial, desLinea, cantidad, preuni, subtotal, descpor, desceur, total) VALUES(" & idAlventalin & ", " & idAlventa & ", " & idMat & ", '" & Replace(desLin, "'", "''") & "', " & Replace(CStr(cant), ",", ".") & ", " & Replace(CStr(preunit), ",", ".") & ", " & Replace(CStr(subtot), ",", ".") & ", " & Replace(CStr(descpoc), ",", ".") & ", " & Replace(CStr(descEu), ",", ".") & ", " & Replace(CStr(tot), ",", ".") & " )")
        Catch exSelectIn As Exception
            ' Errors are shown here and not rethrown, so the Catch around the call in CrearAlbaran
            ' does not see them.
            MessageBox.Show(exSelectIn.Message, mensage + "InsertLineaMio", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub
    ''' <summary>
    ''' pFila is a grid row handle. If Cantidad, PreUni or DescPor is DBNull the method exits
    ''' quietly, leaving Total and the displayed totals unchanged.
    ''' </summary>
    Private Sub CalcularTotal(ByVal pFila As Integer)

        Try
            If IsDBNull(GV.GetRowCellValue(pFila, "Cantidad")) Then Exit Sub
            If IsDBNull(GV.GetRowCellValue(pFila, "PreUni")) Then Exit Sub
            If IsDBNull(GV.GetRowCellValue(pFila, "DescPor")) Then Exit Sub
            ' Total = PreUni × Cantidad − DescPor% of PreUni × Cantidad. For example, PreUni 10,
            ' Cantidad 3 and DescPor 5 give 30 − 1,50 = 28,50.
            GV.SetRowCellValue(pFila, "Total", (GV.GetRowCellValue(pFila, "PreUni") * GV.GetRowCellValue(pFila, "Cantidad")) - ((GV.GetRowCellValue(pFila, "DescPor") * GV.GetRowCellValue(pFila, "PreUni") * GV.GetRowCellValue(pFila, "Cantidad")) * 0.01))
            ' Refreshes the footer total after this row's Total changes.
            ActualizarTotal()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CalcularTotal", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub ActualizarTotal()
        Try
            ' The summary must be refreshed before SummaryText is read, or the figure would miss
            ' the latest edits.
            GV.UpdateTotalSummary()
            ' Adds VAT to the summed line totals, which are already net of line discounts. For
            ' example, a sum of 100 with TPVIVA 21 gives 121,00.
            txtTotal.Text = Format(CDbl(GV.Columns("Total").SummaryText) + (CDbl(GV.Columns("Total").SummaryText) * (TPVIVA / 100)), "##,##0.00")
            ' The VAT-inclusive total is multiplied by the euro field for the second display.
            txtTotalPta.Text = Format(CDbl(txtTotal.Text) * euro, "##,##0.00")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ActualizarTotal", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub BuscarCliente()
        Try
            Dim tabla As String
            tabla = "CLIENTE"

            Dim campoBuscado As String = "CLIENTE"
            ' Opens the client search over the Cliente table, modally, with this form as owner.
            Dim bus As New PREHerramientaBuscar.FRMBuscar("id" + tabla, campoBuscado, "SELECT idCliente, Nombre , RazonSocial FROM Cliente")
            bus.ShowDialog(Me)

            ' If the returned id is not numeric, for example after an empty choice, CInt throws.
            ' The Catch then leaves the earlier client values and text boxes untouched.
            TPVidCliente = CInt(bus.DevolverColID)
            TPVnomCliente = bus.DevolverColDesc
            ' Reads RazonSocial again by id; Rows(0) throws when no client matches.
            TPVrsCliente = ngficha.EjecutarSelect("SELECT  RAZONSOCIAL FROM CLIENTE WHERE IDCLIENTE=" & TPVidCliente & "").Rows(0)(0)

            txtNombre.Text = TPVnomCliente
            txtRazonSocial.Text = TPVrsCliente
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Busqueda_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    Private Sub CargarConfiguracionTPV()
        Try
            ' Inner joins mean a CfgTPV row whose client, counter or VAT type has no match returns
            ' no row at all.
            cadenaSQL = " SELECT CfgTPV.*, Cliente.Nombre, Cliente.RazonSocial, CfgContador.Descripcion, TipIva.ValorReal  " & _
                         "FROM CfgTPV INNER JOIN  CfgContador ON CfgTPV.idCfgContador = CfgContador.idCfgContador INNER JOIN " & _
                         " Cliente ON CfgTPV.idCliente = Cliente.idCliente INNER JOIN " & _
                         " TipIva ON CfgTPV.idTipIva = TipIva.idTipIva "
            dtCfgTpv = ngficha.EjecutarSelect(cadenaSQL)

            ' Exactly one row is required. Zero or several rows send the user to the configuration
            ' tab and hide the TPV tab.
            If dtCfgTpv.Rows.Count = 1 Then
                TPVidCliente = dtCfgTpv.Rows(0)("idCliente")
                TPVnomCliente = dtCfgTpv.Rows(0)("Nombre").ToString
                TPVrsCliente = dtCfgTpv.Rows(0)("RazonSocial").ToString

                TPVidTipIVA = dtCfgTpv.Rows(0)("idTipIVA")
                TPVidCfgContador = dtCfgTpv.Rows(0)("idCfgContador")
                ' TPVIVA is the VAT percentage used by ActualizarTotal and by the header totals in
                ' CrearAlbaran.
                TPVIVA = dtCfgTpv.Rows(0)("ValorReal")
                TPVNombreTienda = dtCfgTpv.Rows(0)("NombreTienda").ToString
            Else
                MessageBox.Show("Es necesario configurar el TPV para empezar a usarlo ", "Configuración", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                JTab.TabPages("CONFIGURACION").TabVisible = True
                JTab.TabPages("TPV").TabVisible = False
                JTab.SelectedTab = JTab.TabPages("CONFIGURACION")
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarConfiguracionTPV", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub RellenarConfiguracionTpv()
        Try
            ' Depends on dtCfgTpv having been loaded by CargarConfiguracionTPV; unless it has
            ' exactly one row, no field is filled.
            If dtCfgTpv.Rows.Count = 1 Then
                txtContador.Text = dtCfgTpv.Rows(0)("Descripcion").ToString
                txtCaducidad.Text = dtCfgTpv.Rows(0)("CaducidadVale").ToString
                txtNombre.Text = TPVnomCliente
                txtRazonSocial.Text = TPVrsCliente
                cmbTipIva.SelectedValue = TPVidTipIVA
                txtNombreTienda.Text = TPVNombreTienda
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RellenarConfiguracionTpv", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub GuardarConfiguracionTPV()
        Try
            ' CfgTPV keeps a single row, which the delete followed by an insert preserves. The two
            ' statements run separately, so if the insert fails the table is left empty, and the
            ' next load asks for configuration again.
            ngficha.EjecutarSQL("DELETE FROM CFGTPV")
            ' The values rely on CFGTPV's column order: 0, client, VAT type, counter, voucher
            ' expiry, shop name. The VAT type comes from the combo box rather than TPVidTipIVA,
            ' and TPVIVA is not reloaded here.
            cadenaSQL = " INSERT INTO CFGTPV  VALUES(0," & TPVidCliente & ", " & cmbTipIva.SelectedValue & ", " & " " & TPVidCfgContador & ",'" & Replace(txtCaducidad.Text, "'", "''") & "','" & Replace(txtNombreTienda.Text, "'", "''") & "' )"
            ngficha.EjecutarSQL(cadenaSQL)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "GuardarConfiguracionTPV", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub MovimientoCaja(ByVal pTipoMovimiento As String)
        Try
            ' Only "ENTRADA" and "SALIDA" change the caption and controls. Any other value still
            ' shows the MOVIMIENTO tab with its previous settings.
            Select Case pTipoMovimiento
                Case "ENTRADA"
                    JTab.TabPages("MOVIMIENTO").Text = "ENTRADA EN CAJA"
                    rbEntrada.Checked = True
                    cmbTipConceptoCobro.Visible = True
                    lblConceptoCobro.Visible = True
                    cmbTipConceptoPago.Visible = False
                    lblConceptoPago.Visible = False
                Case "SALIDA"
                    JTab.TabPages("MOVIMIENTO").Text = "SALIDA DE CAJA"
                    rbSalida.Checked = True
                    cmbTipConceptoCobro.Visible = False
                    lblConceptoCobro.Visible = False
                    cmbTipConceptoPago.Visible = True
                    lblConceptoPago.Visible = True
            End Select
            ' The movement tab is shown and selected before the TPV tab is hidden.
            JTab.TabPages("MOVIMIENTO").TabVisible = True
            JTab.SelectedTab = JTab.TabPages("MOVIMIENTO")
            JTab.TabPages("TPV").TabVisible = False

        Catch ex As Exception
            MessageBox.Show(ex.Message, "MovimientoCaja", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' The search buttons run their searches; the voucher button opens the voucher form, with this form passed as its owner.
    ''' </summary>
    Private Sub Busqueda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarClientes.Click, btnBuscarArticulos.Click, btnVerVales.Click
        If sender Is btnBuscarClientes Then
            BuscarCliente()
        ElseIf sender Is btnBuscarArticulos Then
            Buscar()
        Else
            Dim frm As New frmTPVVale(Me)
            frm.Show(Me)
        End If
    End Sub
    Private Sub Buscar()
        Try
            Dim campoBuscado As String
            Dim tabla As String
            ' tabla is fixed here, so only the MATERIAL case runs in both Select Case blocks.
            tabla = "MATERIAL"
            Dim bus As PREHerramientaBuscar.FRMBuscar
            Select Case tabla.ToUpper
                Case "MATERIAL"
                    campoBuscado = "DESCRIPCION"
                    cadenaSQL = " SELECT Material.idMaterial, Material.Descripcion, MatAnexo.PrecioVentaIva, " & _
                                "        Material.CodigoBarra, Material.Referencia  " & _
                                "FROM Material INNER JOIN " & _
                                "       MatAnexo ON Material.idMaterial = MatAnexo.idMaterial INNER JOIN " & _
                                "       TipEstadoMaterial ON Material.idTipEstadoMaterial = TipEstadoMaterial.idTipEstadoMaterial " & _
                                "WHERE  (TipEstadoMaterial.Activo = 1)"
                    ' The fourth argument names an extra column, which the search returns through
                    ' DevolverColOpcional1.
                    bus = New PREHerramientaBuscar.FRMBuscar("id" + tabla, campoBuscado, cadenaSQL, "CodigoBarra")
                Case "CLIENTE"
                    campoBuscado = "RAZONSOCIAL"
                    cadenaSQL = "SELECT IDCLIENTE,NOMBRE,RAZONSOCIAL"
                    bus = New PREHerramientaBuscar.FRMBuscar("id" + tabla, campoBuscado, cadenaSQL)

            End Select

            bus.ShowDialog(Me)
            ' An empty id means nothing was chosen, and the grid is left untouched.
            If bus.DevolverColID <> "" Then
                Select Case tabla.ToUpper
                    Case "MATERIAL"
                        ' Writes into the focused row. The barcode is written only when the search
                        ' returned a non-empty value.
                        GV.SetRowCellValue(GV.FocusedRowHandle, "idMaterial", bus.DevolverColID)
                        GV.SetRowCellValue(GV.FocusedRowHandle, "DesLinea", bus.DevolverColDesc)
                        If bus.DevolverColOpcional1.Length >= 1 Then
                            GV.SetRowCellValue(GV.FocusedRowHandle, "CodigoBarra", bus.DevolverColOpcional1)
                        End If

                    Case "CLIENTE"
                        campoBuscado = "RAZONSOCIAL"
                        TPVidCliente = CInt(bus.DevolverColID)
                        oAlventa.RazonSocial = bus.DevolverColDesc

                End Select

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Busqueda_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub


End Class
