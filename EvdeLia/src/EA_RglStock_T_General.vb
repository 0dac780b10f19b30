' A grid form lists material and warehouse stock rows returned by a stored procedure named after
' the form. It lets the user select rows and run a stock regularization. That process writes each
' row's new stock into MATALMACEN and a sale price with VAT into MATANEXO, then reloads the data.
' A separate button creates a MatAlmacen row for every material that has none. Loading must set
' the procedure name, refresh, and only then lay out columns, since the layout addresses columns
' by name.
Imports NEGGeneralAdvGrid.Grid
Imports DevExpress.XtraGrid.Columns
Imports NEGGeneral.General

Public Class EA_RglStock_T_General
    Dim NGSQL As New NEGGeneralAdvGrid.SQL
    Dim NGFicha As New NEGFichas.General
    Dim NGGeneral As New NEGGeneral.General

    Private Sub EA_RglStock_T_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Me.tipoPantalla = enumTipoPantalla.Grid
            ControlAlmacen = False
            Me.CmBtnEjecutarProceso.Items.Add("Regularización Stock")
            Me.CmBtnEjecutarProceso.Items(0).Name = "RegularizacionStock"
            CargarAdvancedGrid()
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
    Private Sub EA_RglStock_T_General_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        MenuMdi.krBotonesMDI.Enabled = True
    End Sub
#Region "AdvancedGrid"
    Private Sub CargarAdvancedGrid()
        Try
            ' The procedure name comes from the form's Name, so a form whose Name equals its class
            ' name runs EXEC PEA_EA_RglStock_T_General.
            NombreProc = "EXEC PEA_" & Me.Name
            RefrescarGrid()
            ' Layout runs after the refresh because it looks up columns by name; if one is
            ' missing, the exception is shown in a message box and the remaining layout steps are
            ' skipped.
            DiseñoAdvancedGrid()
        Catch exc As Exception
            MessageBox.Show(exc.Message, "CargarAdvancedGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub DiseñoAdvancedGrid()
        Try
            ' The id columns are only hidden, so their values stay in the rows that
            ' RegularizarStock reads through dtFilasSeleccionadas.
            Me.GV.Columns("idMaterial").Visible = False
            Me.GV.Columns("idMatAlmacen").Visible = False
            Me.GV.Columns("idAlmacen").Visible = False
            Me.GV.Columns("StockSeguridad").Visible = False
            Me.GV.BestFitColumns()
            ' Best fit is applied first, then these two columns are set to a fixed width of 120,
            ' overriding the fitted width.
            Me.GV.Columns("Stock Nuevo").Resize(120)
            Me.GV.Columns("Stock Disponible").Resize(120)
        Catch exc As Exception
            MessageBox.Show(exc.Message, "DiseñoAdvancedGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region
#Region "EjecutarProceso"
    ''' <summary>
    ''' On a query error this returns the table as it stands instead of throwing, so callers get an
    ''' empty table.
    ''' </summary>
    Private Function StockActual(ByVal pidMaterial As Integer, ByVal pidAlmacen As Integer) As DataTable
        Dim dtTable As New DataTable
        Try
            dtTable = NGSQL.EjecutarSelect(" SELECT STOCK " & _
                                          " FROM MATALMACEN " & _
                                          " WHERE  (IDMATERIAL = " & pidMaterial & ")" & _
                                          " AND (IDALMACEN = " & pidAlmacen & ") ", NEGGeneralAdvGrid.Grid.tipoAcceso.Lectura)
            Return dtTable
        Catch exc As Exception
            Return dtTable
        End Try
    End Function
    Private Sub ActualizarMatAlmacen(ByVal pidMaterial As Integer, ByVal pidAlmacen As Integer, ByVal pStock As Double)
        Try
            ' pStock becomes text in the current culture, so 12,5 on a comma-decimal machine is
            ' rewritten as 12.5 for the SQL literal.
            NGSQL.EjecutarSQL("UPDATE MATALMACEN SET " & _
                              "    STOCK= " & Replace(pStock, ",", ".") & _
                              " WHERE " & _
                              "    (MATALMACEN.IDMATERIAL = " & pidMaterial & ") AND " & _
                              "    (MATALMACEN.IDALMACEN = " & pidAlmacen & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.Lectura)
        Catch exc As Exception
            MessageBox.Show(exc.Message, "ActualizarMatAlmacen", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub ActualizarMatAnexo(ByVal pidMaterial As Integer, ByVal pPrecioNuevo As String, ByVal pPrecioViejo As Double)
        Try
            Dim dPrecioNuevo As Double
            ' The comma is swapped for a dot before invariant parsing, so "7,25" reads as 7.25;
            ' "1.234,5" becomes "1.234.5", fails, and the price is left unchanged after the
            ' message.
            If Not Double.TryParse(Replace(pPrecioNuevo, ",", "."), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, dPrecioNuevo) Then
                MessageBox.Show("El precio " & pPrecioNuevo & " no es un valor numérico válido.", "ActualizarMatAnexo", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            ' The value is written with the invariant culture, so the statement always uses a dot
            ' as decimal separator.
            NGSQL.EjecutarSQL("UPDATE MATANEXO SET " & _
                              "   PrecioVentaIva=" & dPrecioNuevo.ToString(Globalization.CultureInfo.InvariantCulture) & _
                              " WHERE " & _
                              "   idMaterial=" & pidMaterial, NEGGeneralAdvGrid.Grid.tipoAcceso.Lectura)
        Catch exc As Exception
            MessageBox.Show(exc.Message, "ActualizarMatAnexo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub RegularizarStock()
        Try
            Dim pPrecioNuevo As String
            ' The Try wraps the whole loop, so an exception on one row reports once and leaves all
            ' later rows unprocessed.
            For i = 0 To dtFilasSeleccionadas.Rows.Count - 1
                Dim pStockNuevo As String = dtFilasSeleccionadas.Rows(i).Item("Stock Nuevo").ToString
                ' A null or empty new stock shows a warning naming the material's Descripcion and
                ' skips the row entirely, price included.
                If dtFilasSeleccionadas.Rows(i).Item("Stock Nuevo").ToString <> "" Then
                    If dtFilasSeleccionadas.Rows(i).Item("idMaterial").ToString <> "" Then
                        ' Rows without an idMaterial or idAlmacen are skipped without a message;
                        ' stock is written before the price, so a failed price still leaves the
                        ' new stock saved.
                        If dtFilasSeleccionadas.Rows(i).Item("idAlmacen") IsNot DBNull.Value Then
                            ActualizarMatAlmacen(dtFilasSeleccionadas.Rows(i).Item("idMaterial"), dtFilasSeleccionadas.Rows(i).Item("idAlmacen"), dtFilasSeleccionadas.Rows(i).Item("Stock Nuevo"))
                            ' An empty new price keeps the current PrecioVentaIva, or "0" if that
                            ' is empty too; for example, new "" with current 10.5 on a
                            ' comma-decimal machine yields "10,5", later parsed as 10.5.
                            If dtFilasSeleccionadas.Rows(i).Item("Precio Venta Iva Nuevo").ToString = "" Then
                                If dtFilasSeleccionadas.Rows(i).Item("PrecioVentaIva").ToString <> "" Then
                                    pPrecioNuevo = dtFilasSeleccionadas.Rows(i).Item("PrecioVentaIva").ToString
                                Else
                                    pPrecioNuevo = "0"
                                End If
                            Else
                                pPrecioNuevo = Replace(dtFilasSeleccionadas.Rows(i).Item("Precio Venta Iva Nuevo"), ",", ".")
                            End If
                            Dim pPrecioViejo As Double = 0
                            If dtFilasSeleccionadas.Rows(i).Item("PrecioVentaIva").ToString <> "" Then
                                ' The old price defaults to 0 when the current price column is
                                ' empty.
                                pPrecioViejo = CDbl(dtFilasSeleccionadas.Rows(i).Item("PrecioVentaIva"))
                            End If
                            ActualizarMatAnexo(dtFilasSeleccionadas.Rows(i).Item("idMaterial"), pPrecioNuevo, pPrecioViejo)
                        End If
                    End If
                Else
                    MessageBox.Show("El Stock del Material " & dtFilasSeleccionadas.Rows(i).Item("Descripcion").ToString & " no se ha podido actualizar ya que el valor nuevo es nulo.", "Comprobar Stock Nuevo", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Next
        Catch exc As Exception
            MessageBox.Show(exc.Message, "RegularizarStock", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region
    ''' <summary>
    ''' The base handling of Caso runs first; this override then does not branch on Caso, and the
    ''' data is refreshed after regularizing so the grid shows the stored values.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(ByVal Caso As String)
        MyBase.EjecutarProceso(Caso)
        If dtFilasSeleccionadas.Rows.Count > 0 Then
            RegularizarStock()
            RefrescarDatos()
        Else
            MessageBox.Show("Debe seleccionar alguna línea", "Ejecutar Proceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    Private Sub TbtnDevolucion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbtnDevolucion.Click
        ' The left join with a null idAlmacen picks every material that has no MatAlmacen row at
        ' all.
        Dim E_AlmacenMaterial As DataTable = NGFicha.EjecutarSelect("SELECT Material.idMaterial, MatAlmacen.idAlmacen, MatAlmacen.idMatAlmacen FROM Material LEFT OUTER JOIN MatAlmacen ON Material.idMaterial = MatAlmacen.idMaterial WHERE MatAlmacen.idAlmacen IS NULL", NEGGeneral.General.tipoAcceso.Lectura)
        For i As Integer = 0 To E_AlmacenMaterial.Rows.Count - 1
            Dim IAlmacenMaterial As Integer
            IAlmacenMaterial = E_AlmacenMaterial.Rows(i).Item("idMaterial")
            ' Re-read on every pass so each new id sees the row inserted just before it. With no
            ' MatAlmacen row yet, numbering starts at 1.
            Dim Max As DataTable = NGFicha.EjecutarSelect("select * from matalmacen order by idmatalmacen desc", NEGGeneral.General.tipoAcceso.Lectura)
            Dim SMax0 As Integer = 1
            If Max.Rows.Count > 0 Then SMax0 = (Max.Rows(0).Item("idmatalmacen") + 1)
            ' Each inserted row goes into warehouse 1 with stock 0; with a highest existing id of
            ' 57, the first material gets 58 and the next one 59.
            NGFicha.EjecutarSQL("INSERT INTO MatAlmacen (IDMATAlmacen, IDMATERIAL, IDALMACEN, STOCK) VALUES(" & SMax0 & ", " & IAlmacenMaterial & ", 1, 0)", NEGGeneral.General.tipoAcceso.Lectura)
        Next
    End Sub
End Class
