''' <summary>
''' "Eliminar Líneas Facturas" of EA_ActualizarLineasFactura: lists the chosen invoice lines of the
''' circuit (VENTAS: FaVentaLin, COMPRAS: FaCompraLin) and, once confirmed, deletes them. A line of a
''' stock-managed material with "Re-Actualizar Stock" ticked gives its quantity back to the
''' warehouse (a sale returns it, a purchase takes it out) and the move is logged in HisMovMat under
''' the user's personnel; each touched invoice then gets its header totals recalculated.
''' </summary>
Public Class FrmEliminar
    Inherits System.Windows.Forms.Form

    Friend WithEvents GC As New DevExpress.XtraGrid.GridControl
    Friend WithEvents GV As New DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents KryptonPanelToolBarFicha As New ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents TbtnAceptar As New ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents TBtnCancelar As New ComponentFactory.Krypton.Toolkit.KryptonButton

    Dim dtLineas As DataTable
    Dim Circuito As String
    Dim idUsuario As Integer
    Dim Tabla As String
    Dim negficha As New NEGFichas.General
    Dim negFinan As New NEGFichas.Financiero
    Dim conexion As New DATConSQLServer.ConexionSQLSERVER

    Public Sub New(ByVal pdtLineas As DataTable, ByVal pCircuito As String, ByVal pidUsuario As Integer)
        dtLineas = pdtLineas
        Circuito = pCircuito
        idUsuario = pidUsuario
        ' Any circuit other than the exact text "COMPRAS" is treated as sales. Tabla also builds
        ' the column names read from each row, so dtLineas must hold "idFaVentaLin" and
        ' "idFaVenta" (or the FaCompra ones) for the chosen circuit.
        Tabla = If(Circuito = "COMPRAS", "FaCompra", "FaVenta")
        Me.Text = "Eliminar líneas de factura"
        Me.ClientSize = New Size(800, 420)
        Me.StartPosition = FormStartPosition.CenterParent
        GC.MainView = GV
        GC.Dock = DockStyle.Fill
        ' The grid is read-only. The delete acts on every row of dtLineas, not on the rows
        ' highlighted in the grid.
        GV.OptionsBehavior.Editable = False
        GC.DataSource = dtLineas
        KryptonPanelToolBarFicha.Dock = DockStyle.Top
        KryptonPanelToolBarFicha.Height = 28
        TbtnAceptar.Bounds = New Rectangle(3, 2, 100, 24)
        TbtnAceptar.Text = "Eliminar"
        TBtnCancelar.Bounds = New Rectangle(107, 2, 100, 24)
        TBtnCancelar.Text = "Cancelar"
        KryptonPanelToolBarFicha.Controls.Add(TbtnAceptar)
        KryptonPanelToolBarFicha.Controls.Add(TBtnCancelar)
        ' The Fill grid is added before the Top panel so the panel takes its strip first and the
        ' grid fills the space left below it.
        Me.Controls.Add(GC)
        Me.Controls.Add(KryptonPanelToolBarFicha)
    End Sub

    Private Sub TBtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnCancelar.Click
        Me.Close()
    End Sub

    Private Sub TbtnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbtnAceptar.Click
        ' The count shown includes rows with no line id, which the loop below skips.
        If MessageBox.Show("¿Desea eliminar las " & dtLineas.Rows.Count & " líneas de factura seleccionadas?", "Eliminar líneas", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        Try
            Dim facturas As New List(Of Integer)
            For Each fila As DataRow In dtLineas.Rows
                ' A row with no line id is skipped completely: no stock is returned, nothing is
                ' deleted and its invoice is not recalculated.
                If IsDBNull(fila("id" & Tabla & "Lin")) Then Continue For
                ' The column check comes before the row lookup, and AndAlso stops there, so a
                ' table without "Re-Actualizar Stock" never returns stock.
                If Not IsDBNull(fila("idMaterial")) AndAlso Not IsDBNull(fila("Cantidad")) AndAlso dtLineas.Columns.Contains("Re-Actualizar Stock") AndAlso fila("Re-Actualizar Stock") IsNot DBNull.Value AndAlso CBool(fila("Re-Actualizar Stock")) Then
                    ' Stock is returned before the delete. If either step throws, the loop stops:
                    ' lines already deleted stay deleted and no header is recalculated.
                    DevolverStock(fila)
                End If
                conexion.AgregarParametro("idLin", CInt(fila("id" & Tabla & "Lin")))
                conexion.EjecutarSQL("DELETE FROM " & Tabla & "Lin WHERE id" & Tabla & "Lin = @idLin")
                ' Each invoice is listed once. For example, three lines of invoice 10 and one of
                ' invoice 12 give [10, 12], so there are two recalculations.
                If Not IsDBNull(fila("id" & Tabla)) AndAlso Not facturas.Contains(CInt(fila("id" & Tabla))) Then facturas.Add(CInt(fila("id" & Tabla)))
            Next
            ' Headers are recalculated only after all deletes, so the totals count only the lines
            ' left.
            For Each idFact As Integer In facturas
                RecalcularCabecera(idFact)
            Next
            MessageBox.Show("Las líneas se han eliminado.", "Eliminar líneas", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "FrmEliminar - Eliminar", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Gives the line's quantity back to its warehouse (the material's default one when the line
    ''' names none) when the material manages stock, and logs the move.
    ''' </summary>
    Private Sub DevolverStock(ByVal fila As DataRow)
        conexion.AgregarParametro("idMat", CInt(fila("idMaterial")))
        conexion.AgregarParametro("idAlm", If(dtLineas.Columns.Contains("idAlmacen") AndAlso Not IsDBNull(fila("idAlmacen")), fila("idAlmacen"), DBNull.Value))
        ' When the row names a warehouse, that warehouse is used. Otherwise it is the material's
        ' MatAlmacen row with Predeterminado = 1. Only the first result row is used below.
        Dim dt As DataTable = conexion.CargarDataTable("SELECT MatAlmacen.idAlmacen, MatAlmacen.Stock, Material.GestionStock FROM Material INNER JOIN MatAlmacen ON Material.idMaterial = MatAlmacen.idMaterial WHERE Material.idMaterial = @idMat AND (MatAlmacen.idAlmacen = @idAlm OR (@idAlm IS NULL AND MatAlmacen.Predeterminado = 1))")
        ' Nothing is changed or logged when no warehouse row is found or the material does not
        ' manage stock.
        If dt.Rows.Count = 0 OrElse IsDBNull(dt.Rows(0)("GestionStock")) OrElse Not CBool(dt.Rows(0)("GestionStock")) Then Exit Sub
        Dim stock As Double = If(IsDBNull(dt.Rows(0)("Stock")), 0, CDbl(dt.Rows(0)("Stock")))
        ' The sign follows the circuit. With stock 10 and quantity 4, deleting a sales line gives
        ' 14 and deleting a purchase line gives 6.
        Dim desviacion As Double = If(Circuito = "COMPRAS", -1, 1) * CDbl(fila("Cantidad"))
        ' idAlm is set to the warehouse actually found, so the update and the log line hit the
        ' default warehouse when the row named none.
        conexion.AgregarParametro("idAlm", dt.Rows(0)("idAlmacen"))
        conexion.AgregarParametro("Stock", stock + desviacion)
        conexion.EjecutarSQL("UPDATE MatAlmacen SET Stock = @Stock WHERE idMaterial = @idMat AND idAlmacen = @idAlm")
        ' StockActual is recomputed as the sum over all the material's warehouses, after the
        ' update above.
        conexion.EjecutarSQL("UPDATE MatAnexo SET StockActual = (SELECT SUM(Stock) FROM MatAlmacen WHERE idMaterial = @idMat) WHERE idMaterial = @idMat")
        conexion.AgregarParametro("idUsu", idUsuario)
        ' The personnel lookup uses LecturaLocal, while the history ids below use LecturaRemoto.
        ' With no user row, or a null idPersonal, -1 is logged.
        Dim dtUsu As DataTable = conexion.CargarDataTable("SELECT idPersonal FROM CfgUsuario WHERE idCfgUsuario=@idUsu", , NEGGeneral.General.tipoAcceso.LecturaLocal)
        conexion.AgregarParametro("idHis", negficha.CalcularIdMaximo("HisMovMat", NEGGeneral.General.tipoAcceso.LecturaRemoto))
        ' Date and time are stored as short strings in the current culture.
        conexion.AgregarParametro("Fecha", Now.ToShortDateString)
        conexion.AgregarParametro("Hora", Now.ToShortTimeString)
        conexion.AgregarParametro("idPersonal", If(dtUsu.Rows.Count > 0 AndAlso Not IsDBNull(dtUsu.Rows(0)("idPersonal")), dtUsu.Rows(0)("idPersonal"), -1))
        conexion.AgregarParametro("Obs", "Eliminación Linea Factura " & fila("NumOficial").ToString)
        ' idTipRegulacion, idAlVenta and idAlCompra are written as -1.
        conexion.EjecutarSQL("INSERT INTO HisMovMat (idHisMovMat, Fecha, Hora, idTipRegulacion, idAlVenta, idAlCompra, idPersonal, Observaciones, NumOficial) VALUES (@idHis, @Fecha, @Hora, -1, -1, -1, @idPersonal, @Obs, NULL)")
        conexion.AgregarParametro("idHisLin", negficha.CalcularIdMaximo("HisMovMatLinea", NEGGeneral.General.tipoAcceso.LecturaRemoto))
        conexion.AgregarParametro("StockAnterior", stock)
        conexion.AgregarParametro("Desv", desviacion)
        ' The line is tied to the header through @idHis. It records the stock before the change,
        ' the new stock (@Stock) and the signed change.
        conexion.EjecutarSQL("INSERT INTO HisMovMatLinea (idHisMovMatLinea, idHisMovMat, idMaterial, idAlmacen, StockAnterior, StockActual, CantidadDesviacion, Observaciones) VALUES (@idHisLin, @idHis, @idMat, @idAlm, @StockAnterior, @Stock, @Desv, 'Eliminación Linea Factura')")
    End Sub

    ''' <summary>
    ''' Header totals from the lines left, with the invoice's own percentages (as the screen's
    ''' recalculation does); an invoice left with no lines gets zero totals.
    ''' </summary>
    Private Sub RecalcularCabecera(ByVal idFact As Integer)
        conexion.AgregarParametro("idFact", idFact)
        ' The column order sets the index in p: DescPor 0, IVAPor 1, RecargEquivPor 2,
        ' RecargFinanPor 3, DescProPagoPor 4, IRPFPor 5 (purchases only). The LEFT JOINs keep the
        ' invoice when it has no IVA or IRPF type.
        Dim cab As DataTable = conexion.CargarDataTable("SELECT F.DescPor, TipIva.ValorReal AS IVAPor, F.RecargEquivPor, F.RecargFinanPor, F.DescProPagoPor" & If(Tabla = "FaCompra", ", TipIRPF.ValorReal AS IRPFPor", "") & " FROM " & Tabla & " F LEFT OUTER JOIN TipIva ON F.idTipIva = TipIva.idTipIva" & If(Tabla = "FaCompra", " LEFT OUTER JOIN TipIRPF ON F.idTipIRPF = TipIRPF.idTipIRPF", "") & " WHERE F.id" & Tabla & " = @idFact")
        ' An invoice that is not found is left alone.
        If cab.Rows.Count = 0 Then Exit Sub
        ' With no lines left, every sum stays 0.
        Dim lin As DataTable = conexion.CargarDataTable("SELECT SubTotal, Total, IvaEuros FROM " & Tabla & "Lin WHERE id" & Tabla & " = @idFact")
        Dim subTot, total, ivas As Double
        For Each l As DataRow In lin.Rows
            If Not IsDBNull(l("SubTotal")) AndAlso l("SubTotal").ToString <> "" Then subTot += CDbl(l("SubTotal"))
            If Not IsDBNull(l("Total")) Then total += CDbl(l("Total"))
            If Not IsDBNull(l("IvaEuros")) Then ivas += CDbl(l("IvaEuros"))
        Next
        ' p has six slots. For sales only five columns are loaded, so p(5) stays 0. Any null or
        ' empty percentage also stays 0.
        Dim p(5) As Double
        For i As Integer = 0 To cab.Columns.Count - 1
            If Not IsDBNull(cab.Rows(0)(i)) AndAlso cab.Rows(0)(i).ToString <> "" Then p(i) = CDbl(cab.Rows(0)(i))
        Next
        Dim totales As DataTable
        If Tabla = "FaCompra" Then
            ' The purchase calculation takes the summed IVA, subtotal and total with six
            ' percentages. The sales one takes only the summed line total and five percentages.
            totales = negFinan.CalcularCabeceraFinancieroFacCompraActualizadorLineas(ivas, subTot, total, p(0), p(1), p(2), p(3), p(4), p(5))
        Else
            totales = negFinan.CalcularCabeceraFinanciero(total, p(0), p(1), p(2), p(3), p(4))
        End If
        ' Header column = result column of the calculation, each written through a parameter of its name.
        Dim campos As New List(Of String()) From {({"SubTotal", "subtotal"}), ({"DescEur", "DescEuros"}), ({"BaseImponible", "BaseImponible"}), ({"IVAEuros", "IVAEuros"}), _
            ({"RecargEquivEur", "REEuros"}), ({"RecargFinanEur", "RFEuros"}), ({"DescProPagoEur", "ProPagoEuros"}), ({"Total", "TotalCab"})}
        If Tabla = "FaCompra" Then campos.AddRange({({"IRPFEur", "IRPFEuros"}), ({"TotalSinRetencion", "TotalSinRetencion"})})
        For Each c As String() In campos
            ' Each result column listed must exist in the first row of totales and not be null, or
            ' CDbl throws.
            conexion.AgregarParametro(c(0), CDbl(totales.Rows(0).Item(c(1))))
        Next
        ' This gives, for example, "UPDATE FaVenta SET SubTotal=@SubTotal, DescEur=@DescEur, …
        ' Total=@Total WHERE idFaVenta = @idFact".
        conexion.EjecutarSQL("UPDATE " & Tabla & " SET " & String.Join(", ", campos.Select(Function(c) c(0) & "=@" & c(0))) & " WHERE id" & Tabla & " = @idFact")
    End Sub

End Class
