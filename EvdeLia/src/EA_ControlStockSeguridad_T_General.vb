' Shows a grid of material-per-warehouse rows, loaded from a stored procedure named after the
' form, and turns the selected rows into one purchase order for a chosen supplier. The user fills
' the supplier and counter boxes through Busqueda_Click, types quantities in the grid and runs the
' process, which reaches CrearPedido through EjecutarProceso. CrearPedido inserts the PedCompra
' header via CrearPedCompra, then one PedCompraLinea per row with a quantity, and finally
' ActualizarPedCompra sums the lines into the header totals, reloads the grid and empties the
' order boxes. Every amount taken from a percentage goes through CadenaPorcentApli, and most
' lookups share DtInformacion.
Imports NEGGeneralAdvGrid

Public Class EA_ControlStockSeguridad_T_General
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid

    ''' <summary>
    ''' Runs every SELECT and INSERT/UPDATE of this form against the company database
    ''' (tipoAcceso.Empresa), always with SQL built by string concatenation.
    ''' </summary>
    Dim NGSQL As New NEGGeneralAdvGrid.SQL
    ''' <summary>
    ''' Supplies the next ids (CalcularIdMaximo), the document number from the chosen counter
    ''' (Contador) and the SQL form of the formatted numbers (FormatoSql).
    ''' </summary>
    Dim NGFicha As New NEGFichas.General
    Dim NGGeneral As New NEGGeneral.General

#Region "NUEVO CODIGO"
    ''' <summary>
    ''' Sets the list mode and registers the single process item "CrearPedido" before loading the
    ''' grid, so that the base form can offer it when rows are selected.
    ''' </summary>
    Private Sub EA_ControlStockSeguridad_T_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            Me.tipoPantalla = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.enumTipoPantalla.Lista
            ControlAlmacen = False
            CmBtnEjecutarProceso.Items.Add("Crear Pedido")
            CmBtnEjecutarProceso.Items(0).Name = "CrearPedido"

            Me.CargarAdvancedGrid()

            'Caso para que me separe la pestaña de cabecera.
            Me.CbAjustarSplitTabPage = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.TipoEspacio.PestañaCabecera


        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Re-enables the krBotonesMDI buttons of MenuMdi each time this form gets the focus.
    ''' </summary>
    Private Sub EA_ControlStockSeguridad_T_General_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        MenuMdi.krBotonesMDI.Enabled = True
    End Sub

    ''' <summary>
    ''' The stored procedure name is built from the form name, e.g. "EXEC
    ''' PEA_EA_ControlStockSeguridad_T_General", so renaming the form changes the procedure that is
    ''' run.
    ''' </summary>
    Private Sub CargarAdvancedGrid()
        Try

            NombreProc = "EXEC PEA_" + Me.Name

            ' The refresh must come first: DiseñoAdvancedGrid looks columns up by name and would
            ' throw on a grid that has not been filled yet.
            Me.RefrescarGrid()

            Me.DiseñoAdvancedGrid()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarAdvancedGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

    ''' <summary>
    ''' Hides the id and flag columns the procedure returns, then widens the quantity and
    ''' safety-stock columns. Any column missing from the procedure's result makes the lookup throw
    ''' and the remaining steps are skipped, with only a message shown.
    ''' </summary>
    Private Sub DiseñoAdvancedGrid()

        Try
            Me.GV.Columns("idMatAlmacen").Visible = False

            Me.GV.Columns("idMaterial").Visible = False

            Me.GV.Columns("idAlmacen").Visible = False

            Me.GV.Columns("LoteMin").Visible = False

            Me.GV.Columns("Predeterminado").Visible = False

            Me.GV.Columns("Inventariado").Visible = False

            Me.GV.Columns("GestionNumSerie").Visible = False

            Me.GV.Columns("StockNegativo").Visible = False

            Me.GV.Columns("GestionPtoPedido").Visible = False

            Me.GV.BestFitColumns()
            ' BestFitColumns runs first so that only these two columns get a fixed width of 120
            ' afterwards.
            Me.GV.Columns("Cantidad a Pedir").Resize(120)
            Me.GV.Columns("StockSeguridad").Resize(120)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "DiseñoAdvancedGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try


    End Sub

    ''' <summary>
    ''' Clears only TextBoxEx controls placed directly inside GBDatosPedido; boxes nested in other
    ''' containers and other control types keep their values.
    ''' </summary>
    Private Sub VaciarCajas()
        Try
            Dim o As Object
            For Each o In Me.GBDatosPedido.Controls
                If TypeOf o Is CLPTextBox.TextBoxEx Then
                    o.Text = ""
                End If

            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "VaciarCajas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Picks one fixed query by the Consulta key and returns its rows. An unknown key leaves the
    ''' table empty, and on an exception the current table is returned, so callers that read Rows(0)
    ''' then fail with their own error. For "DESCUENTO", idTabla is the supplier and idTabla1 the
    ''' material; all other keys use only idTabla.
    ''' </summary>
    Private Function DtInformacion(ByVal idTabla As Integer, Optional ByVal Consulta As String = "", Optional ByVal idTabla1 As Integer = 0) As DataTable
        Dim dt As New DataTable
        Try

            If Consulta = "PROVEEDOR" Then
                dt = NGSQL.EjecutarSelect(" SELECT NOMBRE  " & _
                                            "FROM PROVEEDOR  " & _
                                            "WHERE (PROVEEDOR.IDPROVEEDOR = " & idTabla & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.Empresa)
            ElseIf Consulta = "ANEXO" Then
                dt = NGSQL.EjecutarSelect("SELECT      	ProAnexo.idTipIva, TipIva.DesTipIva,  	" & _
                                             "TipIva.RE, ProAnexo.idTipFormaPago, " & _
                                             " 	TipFormaPago.DesTipFormaPago, ProAnexo.idCnPago, " & _
                                             "         CnPago.Descripcion, CnPago.DtoProntoPago, " & _
                                             " 	CnPago.RecargoFinanciero, ProAnexo.idTipDiaPago, " & _
                                             " 	TipDiaPago.DesTipDiaPago,ProAnexo.Descuento" & _
                                               " FROM    ProAnexo " & _
                                               "    LEFT OUTER JOIN TipIva ON ProAnexo.idTipIva = TipIva.idTipIva " & _
                                               " 	LEFT OUTER JOIN TipFormaPago ON ProAnexo.idTipFormaPago = TipFormaPago.idTipFormaPago " & _
                                               " 	LEFT OUTER JOIN TipDiaPago ON ProAnexo.idTipDiaPago = TipDiaPago.idTipDiaPago " & _
                                               " 	LEFT OUTER JOIN CnPago ON ProAnexo.idCnPago = CnPago.idCnPago" & _
                                               " WHERE      	(ProAnexo.idProveedor = " & idTabla & ") ", NEGGeneralAdvGrid.Grid.tipoAcceso.Empresa)
            ElseIf Consulta = "TIPO" Then
                dt = NGSQL.EjecutarSelect("SELECT      	Proveedor.idTipProveedor, TipProveedor.DesTipProveedor" & _
                                            " FROM    Proveedor  " & _
                                            "	 LEFT OUTER JOIN TipProveedor ON Proveedor.idTipProveedor = TipProveedor.idTipProveedor" & _
                                            " WHERE      	(Proveedor.idProveedor = " & idTabla & ") ", NEGGeneralAdvGrid.Grid.tipoAcceso.Empresa)
            ElseIf Consulta = "DESCUENTO" Then

                dt = NGSQL.EjecutarSelect(" SELECT Precio, Descuento  " & _
                                                               "FROM RlMatPro  " & _
                                                               "WHERE (idMaterial = " & idTabla1 & ")  " & _
                                                               "AND (idProveedor = " & idTabla & ") ", NEGGeneralAdvGrid.Grid.tipoAcceso.Empresa)

            ElseIf Consulta = "PRECIOCOSTEMATERIAL" Then

                dt = NGSQL.EjecutarSelect("SELECT PRECIOCOSTE FROM MATANEXO WHERE IDMATERIAL = " & idTabla & "", NEGGeneralAdvGrid.Grid.tipoAcceso.Empresa)


            ElseIf Consulta = "DATOSPEDCOMPRA" Then

                dt = NGSQL.EjecutarSelect("SELECT     DescPor, idTipIva, RecargEquivPor, RecargFinanPor, DescProPagoPor " & _
                               "FROM         PedCompra " & _
                               "WHERE     (idPedCompra = " & idTabla & ") ", NEGGeneralAdvGrid.Grid.tipoAcceso.Empresa)
            ElseIf Consulta = "IVAPORCENTAJE" Then

                dt = NGSQL.EjecutarSelect("SELECT VALORREAL FROM TipIva WHERE (idTipIva =" & idTabla & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.Empresa)

            End If

            Return dt

        Catch ex As Exception
            Return dt
        End Try
    End Function

    ''' <summary>
    ''' Tells whether the supplier has its own price for the material in RlMatPro. If the query
    ''' throws, a message is shown and the function returns the Boolean default, False, so the
    ''' caller falls back to the generic material cost.
    ''' </summary>
    Private Function ComprobarPrecioProvedor(ByVal idMaterial As Integer, ByVal idProveedor As Integer) As Boolean
        Dim dt As New DataTable
        Try

            dt = NGSQL.EjecutarSelect(" SELECT Precio, Descuento  " & _
                                                               "FROM RlMatPro  " & _
                                                               "WHERE (idMaterial = " & idMaterial & ")  " & _
                                                               "AND (idProveedor = " & idProveedor & ") ", NEGGeneralAdvGrid.Grid.tipoAcceso.Empresa)


            If dt.Rows.Count > 0 Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ComprobarPrecioProvedor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

    ''' <summary>
    ''' Turns a percentage into the fraction that remains after it, e.g. 15 gives (100 - 15) / 100 =
    ''' 0.85. Callers compute X - X * 0.85, which is X * 15 / 100, the amount of the percentage
    ''' itself.
    ''' </summary>
    Private Function CadenaPorcentApli(ByVal Descuento As Double) As Double
        Dim Porcentaje As Double
        Try
            Porcentaje = (100 - Descuento) / 100

            Return Porcentaje
        Catch ex As Exception
            Return Porcentaje
        End Try
    End Function

    ''' <summary>
    ''' Inserts the order header with positional values, so their order must match the PedCompra
    ''' columns. The discount, payment terms, VAT type, surcharges and prompt-payment discount all
    ''' come from the supplier's ProAnexo row.
    ''' </summary>
    Private Sub CrearPedCompra(ByVal idPedCompra As Integer)

        Dim dt As New DataTable
        Dim Descuento As Double = 0
        Try

            ' The supplier needs a ProAnexo row; without one Rows(0) throws here, and the Throw
            ' below stops CrearPedido before any line is written.
            dt = DtInformacion(ProId.Text, "ANEXO")

            ' A null annex discount stays at 0, while the other annex values are concatenated as
            ' they come.
            If dt.Rows(0)("Descuento") IsNot DBNull.Value Then
                Descuento = dt.Rows(0)("Descuento")
            End If


            ' The whole SQL string is built before EjecutarSQL runs, so an empty counter box makes
            ' CInt(CfgId.Text) throw and nothing is inserted. Commas in the decimal values are
            ' replaced by dots so that the number is not split into two SQL values, and quotes in
            ' names are doubled.
            NGSQL.EjecutarSQL("INSERT INTO PedCompra VALUES( " & idPedCompra & "," & _
                                               "'" & NGFicha.Contador(CfgId.Text, "PedCompra") & "'," & _
                                               "'" & FechaPedido.Value & "'," & _
                                               "'" & Date.Now.ToShortDateString & "'," & _
                                               "" & CInt(ProId.Text) & "," & _
                                               "'" & Replace(DtInformacion(ProId.Text, "PROVEEDOR").Rows(0)(0).ToString, "'", "''") & "'," & _
                                               "'" & Replace(ProNom.Text, "'", "''") & "'," & _
                                               "" & CInt(DtInformacion(ProId.Text, "TIPO").Rows(0)(0)) & ",0," & _
                                               "" & dt.Rows(0)("idCnPago") & "," & _
                                               "" & dt.Rows(0)("idTipFormaPago") & ",0," & _
                                               "" & Replace(Descuento, ",", ".") & ",0,0," & _
                                               "" & dt.Rows(0)("idTipIva") & ",0," & _
                                               "" & dt.Rows(0)("RE") & ",0," & _
                                               "" & Replace(dt.Rows(0)("RecargoFinanciero"), ",", ".") & ",0,0," & _
                                               "" & CInt(CfgId.Text) & "," & _
                                               "" & Replace(dt.Rows(0)("DtoProntoPago"), ",", ".") & ",0) ", NEGGeneralAdvGrid.Grid.tipoAcceso.Empresa)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CrearPedCompra", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Rethrows after the message so that CrearPedido's own handler ends the process
            ' without creating lines for a header that was not saved.
            Throw
        End Try


    End Sub


    ''' <summary>
    ''' Creates the header, then one line per selected row with a quantity, then totals the order.
    ''' Rows with an empty quantity only produce a message and are skipped, so the header is kept
    ''' even when no line is written; in that case ActualizarPedCompra finds no total and changes
    ''' nothing.
    ''' </summary>
    Private Sub CrearPedido()

        Dim dt As New DataTable
        Try
            Dim idPedCompra As Integer

            idPedCompra = NGFicha.CalcularIdMaximo("PedCompra", NEGGeneral.General.tipoAcceso.Empresa)

            CrearPedCompra(idPedCompra)

            Dim idPedCompraLinea As Integer
            Dim Descuento As Double
            Dim PrecioCosteMaterial As Double
            Dim Total_sDto As Double
            Dim Descripcion As String
            Dim NetoParaCalcular As Double
            For n = 0 To dtFilasSeleccionadas.Rows.Count - 1

                If dtFilasSeleccionadas.Rows(n)("Cantidad a Pedir") <> "" Then
                    ' Each line takes its id from the current maximum just before its own INSERT,
                    ' so the ids rise one by one as lines are added.
                    idPedCompraLinea = NGFicha.CalcularIdMaximo("PedCompraLinea", NEGGeneral.General.tipoAcceso.Empresa)

                    If ComprobarPrecioProvedor(dtFilasSeleccionadas.Rows(n)("idMaterial"), ProId.Text) = True Then

                        dt = DtInformacion(ProId.Text, "DESCUENTO", dtFilasSeleccionadas.Rows(n)("idMaterial"))

                        Descuento = dt.Rows(0)("Descuento")

                        ' Unit discount amount, e.g. Precio 10 and Descuento 20 gives 10 - 10 *
                        ' 0.8 = 2.
                        PrecioCosteMaterial = dt.Rows(0)("Precio") - (dt.Rows(0)("Precio") * CadenaPorcentApli(Descuento))

                        Descripcion = "PRECIO MATERIAL PROVEEDOR"
                    Else
                        ' Without a supplier price the line uses MATANEXO's PRECIOCOSTE with no
                        ' discount, so Total_sDto and NetoParaCalcular end up equal.
                        dt = DtInformacion(dtFilasSeleccionadas.Rows(n)("idMaterial"), "PRECIOCOSTEMATERIAL")
                        'El precio del Material habria que sacarlo del material.
                        Descuento = 0
                        PrecioCosteMaterial = 0
                        Descripcion = "PRECIO MATERIAL GENÉRICO"

                    End If

                    ' Column 0 is Precio in the supplier branch and PRECIOCOSTE in the generic
                    ' branch, so both branches share this line. Example: price 10 and quantity 5
                    ' give 50, and with the 2 discount above the net is 50 - 2 * 5 = 40.
                    Total_sDto = CDbl(dt.Rows(0)(0)) * dtFilasSeleccionadas.Rows(n)("Cantidad a Pedir")

                    ' Takes PrecioCosteMaterial off the line total once per unit ordered, so it
                    ' is multiplied by the quantity.
                    NetoParaCalcular = Total_sDto - PrecioCosteMaterial * CDbl(dtFilasSeleccionadas.Rows(n)("Cantidad a Pedir"))

                    ' Values are again positional for PedCompraLinea. Every amount is rounded to
                    ' two decimals with digit grouping by FormatNumber and then passed through
                    ' NGFicha.FormatoSql, and the quantity is written twice, in two different
                    ' positions.
                    NGSQL.EjecutarSQL("INSERT INTO PedCompraLinea VALUES( " & idPedCompraLinea & "," & _
                                      "" & idPedCompra & ",0," & _
                                      "" & dtFilasSeleccionadas.Rows(n)("idMaterial") & ",-1," & _
                                      "'" & Replace(dtFilasSeleccionadas.Rows(n)("Material").ToString, "'", "''") & "'," & _
                                      "" & NGFicha.FormatoSql(FormatNumber(dtFilasSeleccionadas.Rows(n)("Cantidad a Pedir"), 2, , , TriState.True)) & "," & _
                                      "" & NGFicha.FormatoSql(FormatNumber(CDbl(dt.Rows(0)(0)), 2, , , TriState.True)) & "," & _
                                      "" & NGFicha.FormatoSql(FormatNumber(Total_sDto, 2, , , TriState.True)) & "," & _
                                      "" & NGFicha.FormatoSql(FormatNumber(Descuento, 2, , , TriState.True)) & "," & _
                                      "" & NGFicha.FormatoSql(FormatNumber(PrecioCosteMaterial, 2, , , TriState.True)) & ",0,0," & _
                                      "" & NGFicha.FormatoSql(FormatNumber(NetoParaCalcular, 2, , , TriState.True)) & ",'',0,-1,''," & _
                                      "'" & Descripcion & "'," & _
                                      "" & NGFicha.FormatoSql(FormatNumber(dtFilasSeleccionadas.Rows(n)("Cantidad a Pedir"), 2, , , TriState.True)) & ",0)", NEGGeneralAdvGrid.Grid.tipoAcceso.Empresa)
                Else
                    MessageBox.Show("Por favor,debe de introducir una cantidad a pedir.", "Comprobación Cantidad a Pedir", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            Next
            ' Runs after the loop even if some rows were skipped, so the header totals cover only
            ' the lines actually inserted.
            ActualizarPedCompra(idPedCompra)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CrearPedido", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub ActualizarPedCompra(ByVal idPedCompra As Integer)

        Dim dt, dtIdPediCompraLinea As New DataTable
        Dim dtPedCompra As New DataTable
        Dim DescEur, DescProPagoEur, BaseImponible, IvaEuros, RecargEquivEur, RecargFinanEur, Total, TotalPedido As Double
        Try
            dtPedCompra = DtInformacion(idPedCompra, "DATOSPEDCOMPRA", 0)

            ' SUM always returns one row, which holds null when the order has no lines; the null
            ' check below then skips the update, the grid reload and the clearing of the boxes.
            dtIdPediCompraLinea = NGSQL.EjecutarSelect(" SELECT SUM(Total) AS Total  " & _
                                                               "FROM PedCompraLinea  " & _
                                                               "WHERE (idPedCompra = " & idPedCompra & ") ", NEGGeneralAdvGrid.Grid.tipoAcceso.Empresa)

            If dtIdPediCompraLinea.Rows.Count > 0 Then

                If dtIdPediCompraLinea.Rows(0)(0) IsNot DBNull.Value Then

                    Total = dtIdPediCompraLinea.Rows(0)("Total")

                    If dtPedCompra.Rows(0)("DescPor") = 0 Then
                        DescEur = 0
                    ElseIf dtPedCompra.Rows(0)("DescPor") <> 0 Then
                        DescEur = Total - (Total * CadenaPorcentApli(dtPedCompra.Rows(0)("DescPor")))
                    End If

                    If dtPedCompra.Rows(0)("DescProPagoPor") = 0 Then
                        DescProPagoEur = 0
                    ElseIf dtPedCompra.Rows(0)("DescProPagoPor") <> 0 Then
                        ' The prompt-payment discount is taken from the full line total, not from
                        ' what is left after the general discount.
                        DescProPagoEur = Total - (Total * CadenaPorcentApli(dtPedCompra.Rows(0)("DescProPagoPor")))
                    End If

                    BaseImponible = Total - DescEur - DescProPagoEur

                    If dtPedCompra.Rows(0)("idTipIva") = 0 Then
                        IvaEuros = 0
                    ElseIf dtPedCompra.Rows(0)("idTipIva") <> 0 Then
                        ' The VAT percentage is looked up in TipIva's VALORREAL for the header's
                        ' VAT type; type 0 means no VAT.
                        IvaEuros = BaseImponible - (BaseImponible * CadenaPorcentApli(DtInformacion(dtPedCompra.Rows(0)("idTipIva"), "IVAPORCENTAJE", 0).Rows(0)(0)))
                    End If

                    If dtPedCompra.Rows(0)("RecargEquivPor") = 0 Then
                        RecargEquivEur = 0
                    ElseIf dtPedCompra.Rows(0)("RecargEquivPor") <> 0 Then
                        ' Both surcharges are worked out on the taxable base, like the VAT, not on
                        ' the gross line total.
                        RecargEquivEur = BaseImponible - (BaseImponible * CadenaPorcentApli(dtPedCompra.Rows(0)("RecargEquivPor")))
                    End If

                    If dtPedCompra.Rows(0)("RecargFinanPor") = 0 Then
                        RecargFinanEur = 0
                    ElseIf dtPedCompra.Rows(0)("RecargFinanPor") <> 0 Then
                        RecargFinanEur = BaseImponible - (BaseImponible * CadenaPorcentApli(dtPedCompra.Rows(0)("RecargFinanPor")))
                    End If

                    ' The sum goes through Format with the "#.##0,00" pattern and is stored back
                    ' in a Double before being formatted again for the UPDATE.
                    TotalPedido = Format(BaseImponible + IvaEuros + RecargEquivEur + RecargFinanEur, "#.##0,00")

                    NGSQL.EjecutarSQL("UPDATE PedCompra SET " & _
                                      "  SubTotal= " & NGFicha.FormatoSql(FormatNumber(Total, 2, , , TriState.True)) & ", " & _
                                      " DescEur= " & NGFicha.FormatoSql(FormatNumber(DescEur, 2, , , TriState.True)) & ", " & _
                                      " BaseImponible = " & NGFicha.FormatoSql(FormatNumber(BaseImponible, 2, , , TriState.True)) & ", " & _
                                      " IvaEuros=  " & NGFicha.FormatoSql(FormatNumber(IvaEuros, 2, , , TriState.True)) & ", " & _
                                      " RecargEquivEur= " & NGFicha.FormatoSql(FormatNumber(RecargEquivEur, 2, , , TriState.True)) & ", " & _
                                      " RecargFinanEur =  " & NGFicha.FormatoSql(FormatNumber(RecargFinanEur, 2, , , TriState.True)) & ", " & _
                                      " Total= " & NGFicha.FormatoSql(FormatNumber(TotalPedido, 2, , , TriState.True)) & ", " & _
                                      " DescProPagoEur= " & NGFicha.FormatoSql(FormatNumber(DescProPagoEur, 2, , , TriState.True)) & _
                                       " WHERE idPedCompra= " & idPedCompra & "", NEGGeneralAdvGrid.Grid.tipoAcceso.Empresa)

                    ' Reloading the grid reruns the procedure and the column layout, so the rows
                    ' now ordered show up with their new figures.
                    Me.CargarAdvancedGrid()

                    Me.VaciarCajas()

                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ActualizarPedCompra", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the CfgCampo row whose NombreInterno matches the given name, with quotes doubled.
    ''' Access type 1 is passed as a bare number, unlike the Empresa access used elsewhere. On an
    ''' error the table comes back empty.
    ''' </summary>
    Private Function DevolverIdCfgCampo(ByVal NombreForm As String) As DataTable

        Dim dt As New DataTable
        Try

            dt = NGSQL.EjecutarSelect(" SELECT idCfgCampo  " & _
                                       "FROM CfgCampo  " & _
                                       "WHERE  (NombreInterno = '" & Replace(NombreForm, "'", "''") & "')", 1)

            Return dt
        Catch ex As Exception
            Return dt
        End Try
    End Function

    ''' <summary>
    ''' One handler serves both lookup buttons; each button's Tag, in upper case, chooses the table
    ''' to search and the pair of boxes that receives the id and description.
    ''' </summary>
    Private Sub Busqueda_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscarProveedor.Click, BtnBuscarCfgContador.Click
        Try

            Dim Entidad As String = DirectCast(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString.ToUpper
            Dim ClaveForanea As String
            Dim Consulta As String
            Dim Campo As String


            Select Case Entidad


                Case "PROVEEDOR"
                    ClaveForanea = "PROVEEDOR"
                    Campo = "RAZONSOCIAL"
                    Consulta = "" & _
                    "SELECT IDPROVEEDOR,RAZONSOCIAL FROM PROVEEDOR "


                Case "CFGCONTADOR"
                    ClaveForanea = "CFGCONTADOR"
                    Campo = "DESCRIPCION"


                    Consulta = "SELECT      " & _
                                "	CfgContador.idCfgContador, " & _
                                " 	CfgContador.Descripcion FROM          " & _
                                "	CfgContador " & _
                                "	INNER JOIN CfgContCampo ON CfgContador.idCfgContador = CfgContCampo.idCfgContador " & _
                                " WHERE      	(CfgContCampo.idCfgCampo = " & DevolverIdCfgCampo("opPedCompra_T_General").Rows(0)("idCfgCampo") & ") "

            End Select

            ' The id column is "id" plus the key, e.g. "idPROVEEDOR", matching the first column of
            ' the query built above.
            Dim FrmBuscar As New PREHerramientaBuscar.FRMBuscar("id" & ClaveForanea, Campo, Consulta, "", "", Nothing)
            FrmBuscar.ShowDialog(Me)

            ' An empty id means nothing was chosen, so the boxes keep their previous values.
            If FrmBuscar.DevolverColID <> "" Then

                Select Case ClaveForanea.ToUpper
                    Case "PROVEEDOR"
                        ProId.Text = FrmBuscar.DevolverColID
                        ProNom.Text = FrmBuscar.DevolverColDesc


                    Case "CFGCONTADOR"
                        CfgId.Text = FrmBuscar.DevolverColID
                        CfgNom.Text = FrmBuscar.DevolverColDesc

                End Select
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Busqueda_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

    ''' <summary>
    ''' Caso is not checked here; the Load handler adds only the CrearPedido item. The base handler
    ''' runs first, and then an order is created only if rows are selected and a supplier is set;
    ''' the counter box is not checked here, and an empty one stops the order inside CrearPedCompra.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(ByVal Caso As String)
        MyBase.EjecutarProceso(Caso)

        If Me.dtFilasSeleccionadas.Rows.Count > 0 Then
            If ProId.Text <> "" Then
                CrearPedido()
            Else
                MessageBox.Show("Por Favor,antes de realizar el Pedido,debes de seleccionar el Proveedor", "EjecutarProceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Else
            MessageBox.Show("Debe seleccionar alguna línea", "Ejecutar Proceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

#End Region


End Class
