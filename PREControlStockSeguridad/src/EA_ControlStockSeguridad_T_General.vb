''' <summary>
''' Lists materials through a stored procedure named after the form and turns the rows the user
''' selects into a purchase order for one supplier. The user first picks a supplier and a document
''' counter through search dialogs, and EjecutarProceso checks that rows, supplier and counter are
''' present before calling CrearPedido. CrearPedido inserts the PedCompra header from the supplier's
''' annex data and adds one PedCompraLinea per selected row that has a quantity. ActualizarPedCompra
''' then sums those lines back into the header's totals. Each line is priced either from the
''' supplier's own price for the material or from the material's generic cost, and all order
''' statements run with privileged access.
''' </summary>
Public Class EA_ControlStockSeguridad_T_General
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid

    ''' <summary>
    ''' Runs every query and statement of this form, each call choosing its own access level.
    ''' </summary>
    Dim NGSQL As New NEGGeneralAdvGrid.SQL
    Dim NGFicha As New NEGFichas.General
    Dim NGGeneral As New NEGGeneral.General

    ''' <summary>
    ''' An error during designer setup is shown in a message box instead of propagating, so
    ''' construction still completes.
    ''' </summary>
    Sub New()

        ' Llamada obligatoria del diseñador.
        Try
            InitializeComponent()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CONSTRUCTOR", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub


    ''' <summary>
    ''' Sets the base form's mode flags, registers the single process entry and loads the grid
    ''' before the split layout is applied.
    ''' </summary>
    Private Sub EA_ControlStockSeguridad_T_General_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Try
            tipoPantalla = enumTipoPantalla.sinAccionesAvanzadas
            ControlAlmacen = False
            ' EjecutarProceso does not look at which entry was chosen, so this entry and any other
            ' one both lead to CrearPedido.
            CmBtnEjecutarProceso.Items.Add("Crear Pedido")
            CmBtnEjecutarProceso.Items.Item(0).Name = "CrearPedido"

            CargarAdvancedGrid()



            CbAjustarSplitTabPage = TipoEspacio.SpliterCentral


        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub EA_ControlStockSeguridad_T_General_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated


    End Sub

    ''' <summary>
    ''' Also called after an order is saved, so the list is reloaded and the columns are hidden
    ''' again.
    ''' </summary>
    Private Sub CargarAdvancedGrid()
        Try
            ' The procedure name follows the form name, so a form named
            ' EA_ControlStockSeguridad_T_General runs EXEC PEA_EA_ControlStockSeguridad_T_General.
            NombreProc = "EXEC PEA_" & Me.Name

            RefrescarGrid()
            ' Must run after RefrescarGrid, because the columns it hides only exist once data is
            ' loaded.
            DiseñoAdvancedGrid()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarAdvancedGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The column names must match those returned by the procedure, and the first one that fails
    ''' stops the remaining steps and shows a message.
    ''' </summary>
    Private Sub DiseñoAdvancedGrid()
        Try
            GV.Columns.Item("idMatAlmacen").Visible = False
            GV.Columns.Item("idMaterial").Visible = False
            GV.Columns.Item("idAlmacen").Visible = False
            GV.Columns.Item("LoteMin").Visible = False
            GV.Columns.Item("Predeterminado").Visible = False
            GV.Columns.Item("Inventariado").Visible = False
            GV.Columns.Item("GestionNumSerie").Visible = False
            GV.Columns.Item("StockNegativo").Visible = False
            GV.Columns.Item("GestionPtoPedido").Visible = False
            ' The two fixed widths are set after best-fit, so best-fit does not overwrite them.
            GV.BestFitColumns()
            GV.Columns.Item("Cantidad a Pedir").Resize(120)
            GV.Columns.Item("StockSeguridad").Resize(120)


        Catch ex As Exception
            MessageBox.Show(ex.Message, "DiseñoAdvancedGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Only direct children of GBDatosPedido of type TextBoxEx are cleared, and controls nested
    ''' deeper keep their text.
    ''' </summary>
    Private Sub VaciarCajas()
        Dim objeto As New Object
        Try
            For Each objeto In GBDatosPedido.Controls
                If TypeOf objeto Is CLPTextBox.TextBoxEx Then
                    DirectCast(objeto, CLPTextBox.TextBoxEx).Text = ""
                End If
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "VaciarCajas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Picks one query by the Consulta text. idTabla is the key of that query, and idTabla1 is used
    ''' only as the material id for DESCUENTO.
    ''' </summary>
    Private Function DtInformacion(ByVal idTabla As Integer, Optional ByVal Consulta As String = "", Optional ByVal idTabla1 As Integer = 0) As DataTable
        Dim dt As New DataTable

        Try

            ' An unknown Consulta runs no query and returns an empty table.
            If Consulta = "PROVEEDOR" Then
                dt = NGSQL.EjecutarSelect(" SELECT NOMBRE " & _
                    " FROM PROVEEDOR " & _
                    " WHERE (PROVEEDOR.IDPROVEEDOR = " & idTabla & ")", NEGGeneralAdvGrid.SQL.tipoAcceso.Privilegiado)

            ElseIf Consulta = "ANEXO" Then
                dt = NGSQL.EjecutarSelect("SELECT      	ProAnexo.idTipIva, TipIva.DesTipIva, " & _
                    " 	TipIva.RE, ProAnexo.idTipFormaPago, " & _
                    " 	TipFormaPago.DesTipFormaPago, ProAnexo.idCnPago, " & _
                    "         CnPago.Descripcion, CnPago.DtoProntoPago, " & _
                    " 	CnPago.RecargoFinanciero, ProAnexo.idTipDiaPago, " & _
                    " 	TipDiaPago.DesTipDiaPago,ProAnexo.Descuento " & _
                    "FROM    ProAnexo   " & _
                    "  LEFT OUTER JOIN TipIva ON ProAnexo.idTipIva = TipIva.idTipIva " & _
                    " 	LEFT OUTER JOIN TipFormaPago ON ProAnexo.idTipFormaPago = TipFormaPago.idTipFormaPago " & _
                    " 	LEFT OUTER JOIN TipDiaPago ON ProAnexo.idTipDiaPago = TipDiaPago.idTipDiaPago " & _
                    " 	LEFT OUTER JOIN CnPago ON ProAnexo.idCnPago = CnPago.idCnPago" & _
                    " WHERE      	(ProAnexo.idProveedor = " & idTabla & ") ", NEGGeneralAdvGrid.SQL.tipoAcceso.Privilegiado)

            ElseIf Consulta = "TIPO" Then

                dt = NGSQL.EjecutarSelect("SELECT      	Proveedor.idTipProveedor, TipProveedor.DesTipProveedor" & _
                    " FROM    Proveedor " & _
                    " 	 LEFT OUTER JOIN TipProveedor ON Proveedor.idTipProveedor = TipProveedor.idTipProveedor" & _
                    " WHERE      	(Proveedor.idProveedor = " & idTabla & ") ", NEGGeneralAdvGrid.SQL.tipoAcceso.Privilegiado)

            ElseIf Consulta = "DESCUENTO" Then
                ' Here idTabla is the supplier and idTabla1 the material, the same lookup
                ' ComprobarPrecioProvedor uses.
                dt = NGSQL.EjecutarSelect(" SELECT Precio, Descuento " & _
                    " FROM RlMatPro " & _
                    " WHERE (idMaterial = " & idTabla1 & ") " & _
                    " AND (idProveedor = " & idTabla & ") ", NEGGeneralAdvGrid.SQL.tipoAcceso.Privilegiado)

            ElseIf Consulta = "PRECIOCOSTEMATERIAL" Then
                ' In this case idTabla is a material id, not a supplier id.
                dt = NGSQL.EjecutarSelect("SELECT PRECIOCOSTE FROM MATANEXO WHERE IDMATERIAL = " & idTabla & "", NEGGeneralAdvGrid.SQL.tipoAcceso.Privilegiado)

            ElseIf Consulta = "DATOSPEDCOMPRA" Then
                dt = NGSQL.EjecutarSelect("SELECT     DescPor, idTipIva, RecargEquivPor, RecargFinanPor, DescProPagoPor " & _
                    "FROM         PedCompra " & _
                    "WHERE     (idPedCompra = " & idTabla & ") ", NEGGeneralAdvGrid.SQL.tipoAcceso.Privilegiado)

            ElseIf Consulta = "IVAPORCENTAJE" Then
                dt = NGSQL.EjecutarSelect("SELECT VALORREAL FROM TipIva WHERE (idTipIva =" & idTabla & ")", NEGGeneralAdvGrid.SQL.tipoAcceso.Privilegiado)
            End If

            Return dt

        Catch ex As Exception

            ' Errors are swallowed and the empty table is returned, so callers that read Rows(0)
            ' fail in their own handlers.
            Return dt
        End Try
    End Function

    ''' <summary>
    ''' True only when RlMatPro holds a row for this material and supplier. After an error, the
    ''' function ends without a Return and so gives False.
    ''' </summary>
    Private Function ComprobarPrecioProvedor(ByVal idMaterial As Integer, ByVal idProveedor As Integer) As Boolean
        Dim Descuento As Double
        Dim dt As New DataTable

        Try
            dt = NGSQL.EjecutarSelect(" SELECT Precio, Descuento " & _
                        " FROM RlMatPro " & _
                        " WHERE (idMaterial = " & idMaterial & ") " & _
                        " AND (idProveedor = " & idProveedor & ") ", NEGGeneralAdvGrid.SQL.tipoAcceso.Privilegiado)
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
    ''' Returns the fraction left after a percentage, e.g. 15 gives (100 - 15) / 100 = 0.85. Callers
    ''' compute X - X * result, which equals X * percentage / 100.
    ''' </summary>
    Private Function CadenaPorcentApli(ByVal Descuento As Double) As Double
        Dim Valor As Double

        Try
            Valor = (100 - Descuento) / 100

            Return Valor
        Catch ex As Exception
            Return Valor
        End Try
    End Function

    Private Sub CrearPedCompra(ByVal idPedCompra As Integer)
        Dim dt As New DataTable
        Dim DescuentoCn As Double = 0

        Try

            ' The annex row is read at Rows(0) without a count check, so a supplier with no annex
            ' raises an error that reaches CrearPedido.
            dt = DtInformacion(ProId.Text, "ANEXO")
            ' A null annex discount is written as 0. The other annex values are written as they
            ' come.
            If dt.Rows(0).Item("Descuento") IsNot DBNull.Value Then DescuentoCn = dt.Rows(0).Item("Descuento")

            ' VALUES is positional, so the order of the values must follow the PedCompra column
            ' order. Decimal commas become dots for SQL, and names have their quotes doubled.
            NGSQL.EjecutarSQL("INSERT INTO PedCompra " & _
                "VALUES( " & idPedCompra & ",'" & NGFicha.Contador(CfgId.Text, "PedCompra") & "','" & _
                 FechaPedido.Value & "','" & Date.Now.ToShortDateString() & "'," & _
                 ProId.Text & ",'" & Replace(DtInformacion(ProId.Text, "PROVEEDOR").Rows(0)(0).ToString, "'", "''") & "','" & Replace(ProNom.Text, "'", "''") & "'," & _
               CInt(DtInformacion(ProId.Text, "TIPO").Rows(0)(0)) & ",0," & dt.Rows(0).Item("idCnPago").ToString _
                 & "," & dt.Rows(0).Item("idTipFormaPago").ToString & ",0," & Replace(DescuentoCn, ",", ".") & ",0,0," & dt.Rows(0).Item("idTipIva").ToString & ",0," & _
                     Replace(dt.Rows(0).Item("RE").ToString, ",", ".") & ",0," & Replace(dt.Rows(0).Item("RecargoFinanciero"), ",", ".") & ",0,0," & CfgId.Text & "," & Replace(dt.Rows(0).Item("DtoProntoPago"), ",", ".") & ",0, 0, '" & Now.Date & "') ", NEGGeneralAdvGrid.SQL.tipoAcceso.Privilegiado)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CrearPedCompra", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Rethrowing makes CrearPedido show its own message as well.
            Throw
        End Try
    End Sub


    ''' <summary>
    ''' Creates the header, inserts the lines and then totals the header. No transaction wraps these
    ''' steps, so lines inserted before an error remain.
    ''' </summary>
    Private Sub CrearPedido()
        Dim dt As New DataTable
        Dim precioCoste, Descpor, PrecioDescontado As Double
        Dim NumeroLinea As Integer
        Dim Observaciones As String

        Try

            ' The header is created before any line is checked. CrearPedCompra passes its errors
            ' on, so no line is attempted if the header insert fails.
            Dim idPedCompra As Integer = NGFicha.CalcularIdMaximo("PedCompra", NEGGeneral.General.tipoAcceso.Privilegiado)
            CrearPedCompra(idPedCompra)

            ' dtFilasSeleccionadas holds the rows selected in the base grid, and EjecutarProceso
            ' has already checked that it is not empty.
            For i As Integer = 0 To dtFilasSeleccionadas.Rows.Count - 1


                ' A row with an empty quantity is skipped with a message per row, and the header
                ' and the other lines are still saved.
                If dtFilasSeleccionadas.Rows(i).Item("Cantidad a Pedir").ToString <> "" Then


                    ' Fetched anew for every line that is inserted.
                    NumeroLinea = NGFicha.CalcularIdMaximo("PedCompraLinea", NEGGeneral.General.tipoAcceso.Privilegiado)

                    ' The supplier's own price takes precedence, and the material's generic cost
                    ' is used only when the supplier has no price row.
                    If Me.ComprobarPrecioProvedor(dtFilasSeleccionadas.Rows(i).Item("idMaterial"), ProId.Text) Then

                        dt = DtInformacion(ProId.Text, "DESCUENTO", dtFilasSeleccionadas.Rows(i).Item("idMaterial"))

                        Descpor = dt.Rows(0).Item("Descuento")

                        ' PrecioDescontado is the discount per unit, not the discounted price,
                        ' e.g. Precio 10 with Descuento 15 gives 10 - 10 * 0.85 = 1.5.
                        PrecioDescontado = dt.Rows(0).Item("Precio").ToString() - (dt.Rows(0).Item("Precio").ToString() * Me.CadenaPorcentApli(Descpor))
                        Observaciones = "PRECIO MATERIAL PROVEEDOR"
                    Else

                        ' This branch leaves no discount, so DescPor and DescEur of the line are
                        ' written as 0.
                        dt = DtInformacion(dtFilasSeleccionadas.Rows(i).Item("idMaterial"), "PRECIOCOSTEMATERIAL")
                        Descpor = 0
                        PrecioDescontado = 0
                        Observaciones = "PRECIO MATERIAL GENÉRICO"
                    End If

                    ' Column 0 is Precio in the supplier branch and PRECIOCOSTE in the generic
                    ' one, e.g. 10 * 4 units = 40.
                    precioCoste = CDbl(dt.Rows(0).Item(0)) * CDbl(dtFilasSeleccionadas.Rows(i).Item("Cantidad a Pedir").ToString)

                    ' With the figures above: 40 - 1.5 * 4 = 34. In the generic branch the total
                    ' equals precioCoste.
                    Dim TotalDescontado As Double = precioCoste - PrecioDescontado * CDbl(dtFilasSeleccionadas.Rows(i).Item("Cantidad a Pedir").ToString)

                    ' Numbers are rounded to two decimals and passed through NGFicha.FormatoSql
                    ' before being joined in. The price source label goes into SeguimientoPrecio,
                    ' while Observaciones is empty, and the full quantity is also written as
                    ' pending to serve.
                    NGSQL.EjecutarSQL("INSERT INTO PedCompraLinea ( idPedCompraLinea, idPedCompra, Orden, " & _
                                    "idMaterial, idCntFacturable, DesLinea, Cantidad, PreUni, Subtotal, " & _
                                    "DescPor, DescEur, idTipIva, IvaEuros, Total, Observaciones, " & _
                                    "idTipEstadoPedCompraLinea, idPedVentaLinea, NombreTarifa, " & _
                                    "SeguimientoPrecio, CantPteServir, CantServida) " & _
                                    "VALUES( " & NumeroLinea & "," & idPedCompra & ",0," & dtFilasSeleccionadas.Rows(i).Item("idMaterial").ToString() & ",-1,'" & Replace(dtFilasSeleccionadas.Rows(i).Item("Material").ToString, "'", "''") & "'," & _
                                    NGFicha.FormatoSql(FormatNumber(dtFilasSeleccionadas.Rows(i).Item("Cantidad a Pedir"), 2, , , True)) & "," & NGFicha.FormatoSql(FormatNumber(CDbl(dt.Rows(0).Item(0)), 2, , , True)) & "," & _
                                    NGFicha.FormatoSql(FormatNumber(precioCoste, 2, , , True)) & "," & NGFicha.FormatoSql(FormatNumber(Descpor, 2, , , True)) & "," & _
                                    NGFicha.FormatoSql(FormatNumber(PrecioDescontado, 2, , , True)) & ",0,0," & NGFicha.FormatoSql(FormatNumber(TotalDescontado, 2, , , True)) & ",'',0,-1,'','" & Observaciones & "'," & NGFicha.FormatoSql(FormatNumber(dtFilasSeleccionadas.Rows(i).Item("Cantidad a Pedir"), 2, , , True)) & ",0)", NEGGeneralAdvGrid.SQL.tipoAcceso.Privilegiado)
                Else

                    MessageBox.Show("Por favor,debe de introducir una cantidad a pedir.", "Comprobación Cantidad a Pedir", MessageBoxButtons.OK, MessageBoxIcon.Information)


                End If


            Next

            ' Runs once after the loop, so the header totals include every line inserted above.
            ActualizarPedCompra(idPedCompra)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CrearPedido", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the header percentages and the sum of the line totals, then writes back subtotal,
    ''' discounts, base, tax, surcharges and total.
    ''' </summary>
    Private Sub ActualizarPedCompra(ByVal idPedCompra As Integer)
        Dim dt As New DataTable
        Dim SubTotalLineas As Double
        Dim DescuentoCabecera As Double
        Dim DescuentoProntoPago As Double
        Dim Base As Double
        Dim idTipIva As Double

        Dim dtTotal As New DataTable

        Try

            dt = DtInformacion(idPedCompra, "DATOSPEDCOMPRA")

            dtTotal = NGSQL.EjecutarSelect(" SELECT SUM(Total) AS Total " & _
            " FROM PedCompraLinea " & _
            " WHERE (idPedCompra = " & idPedCompra & ") ", NEGGeneralAdvGrid.SQL.tipoAcceso.Privilegiado)

            ' With no lines, SUM gives null and nothing is updated, reloaded or reported.
            If dtTotal.Rows.Count > 0 AndAlso dtTotal.Rows(0).Item(0) IsNot DBNull.Value Then


                SubTotalLineas = dtTotal.Rows(0).Item("Total")

                'DescPor
                If dt.Rows(0).Item("DescPor").ToString = "0" Then

                    DescuentoCabecera = 0
                ElseIf dt.Rows(0).Item("DescPor").ToString <> "0" Then

                    ' Header discount is taken from the line subtotal, e.g. SubTotalLineas 200
                    ' with DescPor 10 gives 200 - 200 * 0.9 = 20.
                    DescuentoCabecera = SubTotalLineas - (SubTotalLineas * Me.CadenaPorcentApli(dt.Rows(0).Item("DescPor")))
                End If

                'DescProPagoPor
                If dt.Rows(0).Item("DescProPagoPor").ToString = "0" Then

                    DescuentoProntoPago = 0
                ElseIf dt.Rows(0).Item("DescProPagoPor").ToString <> "0" Then

                    ' Also taken from the undiscounted subtotal, not compounded, e.g.
                    ' DescProPagoPor 2 on 200 gives 4.
                    DescuentoProntoPago = SubTotalLineas - (SubTotalLineas * Me.CadenaPorcentApli(dt.Rows(0).Item("DescProPagoPor")))
                End If

                ' With the figures above: 200 - 20 - 4 = 176.
                Base = SubTotalLineas - DescuentoCabecera - DescuentoProntoPago


                'idTipIva

                If dt.Rows(0).Item("idTipIva").ToString = "0" Then
                    idTipIva = 0

                ElseIf dt.Rows(0).Item("idTipIva").ToString <> "0" Then
                    ' idTipIva holds the tax amount here, not the type. VALORREAL 21 on Base 176
                    ' gives 176 - 176 * 0.79 = 36.96.
                    idTipIva = Base - (Base * Me.CadenaPorcentApli(Me.DtInformacion(dt.Rows(0).Item("idTipIva"), "IVAPORCENTAJE").Rows(0)(0)))
                End If

                'RecargEquivPor

                Dim RecargEquivPor As Double

                If dt.Rows(0).Item("RecargEquivPor").ToString = "0" Then
                    RecargEquivPor = 0

                ElseIf dt.Rows(0).Item("RecargEquivPor").ToString <> "0" Then
                    ' RecargEquivPor 5.2 on Base 176 gives 176 - 176 * 0.948 = 9.152.
                    RecargEquivPor = Base - (Base * Me.CadenaPorcentApli(dt.Rows(0).Item("RecargEquivPor")))

                End If


                'RecargFinanPor
                Dim RecargFinanPor As Double

                If dt.Rows(0).Item("RecargFinanPor").ToString = "0" Then
                    RecargFinanPor = 0

                ElseIf dt.Rows(0).Item("RecargFinanPor").ToString <> "0" Then
                    ' RecargFinanPor 1 on Base 176 gives 1.76.
                    RecargFinanPor = Base - (Base * Me.CadenaPorcentApli(dt.Rows(0).Item("RecargFinanPor")))
                End If

                ' Base already has DescuentoProntoPago taken out. With the figures above:
                ' 176 + 36.96 + 9.152 + 1.76 = 223.872.
                Dim TotalGenerado As Double = Format(Base + idTipIva + RecargEquivPor + RecargFinanPor, "#.##0,00")

                ' DescEur receives the header discount, and DescProPagoEur receives the early
                ' payment discount.
                NGSQL.EjecutarSQL("UPDATE PedCompra SET  " & _
                                  " SubTotal= " & NGFicha.FormatoSql(FormatNumber(SubTotalLineas, 2, , , True)) & ", " & _
               " DescEur= " & NGFicha.FormatoSql(FormatNumber(DescuentoCabecera, 2, , , True)) & ", " & _
               " BaseImponible = " & NGFicha.FormatoSql(FormatNumber(Base, 2, , , True)) & ", " & _
               " IvaEuros=  " & NGFicha.FormatoSql(FormatNumber(idTipIva, 2, , , True)) & ", " & _
               " RecargEquivEur= " & NGFicha.FormatoSql(FormatNumber(RecargEquivPor, 2, , , True)) & ", " & _
               " RecargFinanEur =  " & NGFicha.FormatoSql(FormatNumber(RecargFinanPor, 2, , , True)) & ", " & _
               " Total= " & NGFicha.FormatoSql(FormatNumber(TotalGenerado, 2, , , True)) & ", " & _
               " DescProPagoEur= " & NGFicha.FormatoSql(FormatNumber(DescuentoProntoPago, 2, , , True)) & _
               " WHERE idPedCompra= " & idPedCompra & "", NEGGeneralAdvGrid.SQL.tipoAcceso.Privilegiado)

                ' Reloading the grid and clearing the boxes happens only after the update
                ' succeeds, just before the success message.
                CargarAdvancedGrid()
                VaciarCajas()

                MessageBox.Show("El pedido de compra ha sido generado correctamente.", "Pedido generado", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ActualizarPedCompra", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

    ''' <summary>
    ''' Returns the idCfgCampo rows whose NombreInterno matches, with quotes doubled, and returns an
    ''' empty table on error.
    ''' </summary>
    Private Function DevolverIdCfgCampo(ByVal NombreForm As String) As DataTable
        Dim dt As New DataTable
        Try

            dt = NGSQL.EjecutarSelect(" SELECT idCfgCampo " & _
                " FROM CfgCampo " & _
                " WHERE  (NombreInterno = '" + Replace(NombreForm, "'", "''") + "')", NEGGeneralAdvGrid.SQL.tipoAcceso.Usuario)


            Return dt

        Catch ex As Exception

            Return dt
        End Try
    End Function
    ''' <summary>
    ''' Lets the user pick the counter that CrearPedCompra later passes to NGFicha.Contador.
    ''' EjecutarProceso refuses to run while CfgId is empty.
    ''' </summary>
    Private Sub BtnBuscarCfgContador_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarCfgContador.Click
        Dim idCfgCampo As Integer
        Dim dt As New DataTable
        Try

            ' Only the first matching CfgCampo row is used. With no match, no dialog opens and the
            ' counter stays unchanged.
            dt = NGSQL.EjecutarSelect("SELECT * FROM CfgCampo WHERE NombreEnsamblado='PREPedCompra'", NEGGeneralAdvGrid.SQL.tipoAcceso.Usuario)

            If dt.Rows.Count > 0 Then

                idCfgCampo = dt.Rows(0).Item("idCfgCampo")

                Dim Busqueda As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.asignado, "PBuscar_cfgcontador_especifico " & idCfgCampo & ", 'GENERAL' ", ".:: Buscar Contador ::.", "CfgCampo")
                Busqueda.ShowDialog()


                ' Column 0 of the returned row fills the id box and column 1 the name box, and
                ' nothing changes when no row is returned.
                If Not IsNothing(Busqueda.FilaADevolver) Then

                    '  Caso al que esta asignado el contador
                    CfgId.Text = Busqueda.FilaADevolver(0).ToString()
                    CfgNom.Text = Busqueda.FilaADevolver(1).ToString()

                End If
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Busqueda Contador", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' The chosen supplier fills ProId, which every header and line query of the order uses, and
    ''' ProNom, which is written into the header.
    ''' </summary>
    Private Sub BtnBuscarProveedor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarProveedor.Click
        Try
            Dim Busqueda As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.asignado, "PBuscar_proveedor 0, 'GENERAL'", ".:: Buscar Proveedor ::.", "Proveedor")

            Busqueda.ShowDialog()
            If Not IsNothing(Busqueda.FilaADevolver) Then
                ProId.Text = Busqueda.FilaADevolver(0).ToString()
                ProNom.Text = Busqueda.FilaADevolver(1).ToString()

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Busqueda Proveedor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub



    ''' <summary>
    ''' The base handler always runs first. The checks then go in order: selected rows, then
    ''' supplier, then counter, and only the first missing one is reported.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(ByVal Caso As String)
        MyBase.EjecutarProceso(Caso)

        Try

            If dtFilasSeleccionadas.Rows.Count > 0 Then

                If ProId.Text <> "" Then
                    If CfgId.Text <> "" Then
                        CrearPedido()
                    Else

                        MessageBox.Show("Seleccione un contador para poder generar un pedido de compra.", "Control Stock Seguridad - Contador Vacio", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    End If

                Else

                    MessageBox.Show("Seleccione un proveedor para poder generar un pedido de compra", "Control Stock Seguridad - Proveedor", MessageBoxButtons.OK, MessageBoxIcon.Information)

                End If

            Else

                MessageBox.Show("Seleccione las lineas que desea pedir a proveedor", "Control Stock Seguridad - Lineas", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EjecutarProceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' F1 opens the compiled help file at a fixed topic. The path is relative, so it resolves
    ''' against the current working directory.
    ''' </summary>
    Private Sub EA_ControlStockSeguridad_T_General_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "2401")
        End If
    End Sub
End Class
