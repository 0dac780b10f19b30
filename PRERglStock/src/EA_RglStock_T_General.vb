' Shows material-per-warehouse stock rows in a grid loaded from a stored procedure named after the
' form, and lets the user tick rows and run a stock regularization on them. The load handler
' registers one "Regularización Stock" action and builds the grid. EjecutarProceso passes the
' selected rows to a regularization dialog and then reloads. Ticking a row whose material uses
' serial numbers opens a serial-number dialog, whose result sets the row's "Stock Nuevo" cell.
' RegularizarStock writes new stock and sale prices into MatAlmacen and MatAnexo and lists the
' rows it could not update, while the Devolución button gives warehouse 1 rows to materials that
' the join finds without a warehouse.
Imports NEGGeneralAdvGrid
Imports NEGFichas
Imports NEGGeneral
Imports DevExpress.XtraGrid.Views.Grid

Public Class EA_RglStock_T_General


#Region "Variables"
    ''' <summary>
    ''' NGSQL reads and writes stock and prices, while NGFicha serves the Devolución button and the
    ''' serial-number checks.
    ''' </summary>
    Dim NGSQL As New NEGGeneralAdvGrid.SQL
    Dim NGFicha As New NEGFichas.General
    Dim NGGeneral As New NEGGeneral.General
    Dim idRglStock As Integer
#End Region

#Region "Métodos Generales"

    ''' <summary>
    ''' An error from InitializeComponent is shown in a message box instead of being thrown, so the
    ''' form is still created even if its controls are only partly built.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Try
            'Llamada necesaria para el Diseñador de Windows Forms.
            InitializeComponent()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CONSTRUCTOR", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub EA_RglStock_T_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            tipoPantalla = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.enumTipoPantalla.Tabla
            ControlAlmacen = False
            CmBtnEjecutarProceso.Items.Add("Regularización Stock")
            ' The name is set on the item at index 0, which is the item just added only when the
            ' list starts empty.
            CmBtnEjecutarProceso.Items(0).Name = "RegularizacionStock"

            'Procedemos a cargar el AdvancedGrid
            CargarAdvancedGrid()
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub CargarAdvancedGrid()
        Try
            ' For a form whose Name is EA_RglStock_T_General, the command text becomes "EXEC
            ' PEA_EA_RglStock_T_General".
            NombreProc = "EXEC PEA_" & Me.Name

            'RefrescarGrid para que cargue los datos en el adv
            RefrescarGrid()
            ' Layout must follow the refresh, because the columns it hides and resizes exist only
            ' once the procedure's result is bound; a missing column raises an error that stops
            ' the layout, and the columns after it keep their defaults.
            DiseñoAdvancedGrid()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarAdvancedGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub DiseñoAdvancedGrid()
        Try
            'Ocultar Columnas
            GV.Columns("idMaterial").Visible = False
            GV.Columns("idMatAlmacen").Visible = False
            GV.Columns("idAlmacen").Visible = False
            GV.Columns("StockSeguridad").Visible = False

            'Ajustar el ancho de las columnas
            GV.BestFitColumns()
            ' The fixed widths come after BestFitColumns so that they override the fitted widths
            ' of these two columns.
            GV.Columns("Stock Nuevo").Resize(120)
            GV.Columns("Stock Disponible").Resize(120)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "DiseñoAdvancedGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' On failure the empty DataTable created at the start is returned, so callers get no rows
    ''' instead of an exception.
    ''' </summary>
    Private Function StockActual(ByVal pidMaterial As Integer, ByVal pidAlmacen As Integer) As DataTable
        Dim dt As New DataTable
        Try
            dt = NGSQL.EjecutarSelect(" SELECT STOCK  FROM MATALMACEN  WHERE  (IDMATERIAL = " & pidMaterial & ")  AND (IDALMACEN = " & pidAlmacen & ") ", 0)
            Return dt
        Catch ex As Exception
            Return dt
        End Try
    End Function

    Private Sub ActualizarMatAlmacen(ByVal pidMaterial As Integer, ByVal pidAlmacen As Integer, ByVal pStock As Double)
        Try
            ' pStock.ToString follows the current culture, so in a comma-decimal culture 12.5
            ' prints as "12,5"; the replace turns it into "12.5", which SQL reads as a number.
            NGSQL.EjecutarSQL("UPDATE MATALMACEN SET     STOCK= " & Replace(pStock.ToString, ",", ".") & " WHERE     (MATALMACEN.IDMATERIAL = " & pidMaterial & ") AND     (MATALMACEN.IDALMACEN = " & pidAlmacen & ")", 0)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ActualizarMatAlmacen", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub ActualizarMatAnexo(ByVal pidMaterial As Integer, ByVal pPrecioNuevo As String, ByVal pPrecioViejo As Double)
        Try
            ' The price is placed in the statement unquoted, so it must already be numeric text
            ' once its commas become dots.
            NGSQL.EjecutarSQL("UPDATE MATANEXO SET    PrecioVentaIva=" & Replace(pPrecioNuevo, ",", ".") & " WHERE    idMaterial=" & pidMaterial, 0)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ActualizarMatAnexo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Works through the selected rows: it updates stock and price where a material and a warehouse
    ''' are present, collects each failure into dtCab and shows the failures in frmError at the end.
    ''' </summary>
    Private Sub RegularizarStock()
        Dim dtCab As New DataTable
        dtCab.Columns.Add("Material")
        dtCab.Columns.Add("Almacen")
        dtCab.Columns.Add("Error")
        Dim Error1 As frmError
        Dim precio As String

        Try

            For i As Integer = 0 To dtFilasSeleccionadas.Rows.Count - 1
                'cada vez que se actualiza una artículo insertamos la linea actualizada, el articulo
                'la cantidad iniciar and cantidad final
                dtFilasSeleccionadas.Rows(i)("Stock Nuevo").ToString()

                ' A row with a blank new stock is reported together with its warehouse name and is
                ' not updated.
                If dtFilasSeleccionadas.Rows(i)("Stock Nuevo").ToString <> "" Then

                    ' A row with an empty idMaterial is skipped without being reported.
                    If dtFilasSeleccionadas.Rows(i)("idMaterial").ToString <> "" Then


                        If dtFilasSeleccionadas.Rows(i)("idAlmacen") IsNot System.DBNull.Value Then
                            'ActualizarStock
                            ActualizarMatAlmacen(CInt(dtFilasSeleccionadas.Rows(i)("idMaterial")), CInt(dtFilasSeleccionadas.Rows(i)("idAlmacen")), CDbl(dtFilasSeleccionadas.Rows(i)("Stock Nuevo")))

                            ' The price falls back from the new price to the current
                            ' PrecioVentaIva and then to "0"; for example, an empty new price with
                            ' a current "12,5" gives precio "12,5", which ActualizarMatAnexo
                            ' writes as 12.5.
                            If dtFilasSeleccionadas.Rows(i)("Precio Venta Iva Nuevo").ToString = "" Then
                                If dtFilasSeleccionadas.Rows(i)("PrecioVentaIva").ToString <> "" Then
                                    precio = dtFilasSeleccionadas.Rows(i)("PrecioVentaIva").ToString
                                Else
                                    precio = "0"
                                End If
                            Else
                                precio = Replace(dtFilasSeleccionadas.Rows(i)("Precio Venta Iva Nuevo"), ",", ".")
                            End If
                            'ActualizarMatanexo
                            ActualizarMatAnexo(CInt(dtFilasSeleccionadas.Rows(i)("idMaterial")), precio, CDbl(precio))
                        Else
                            ' A row without a warehouse is reported with "NULO" in place of the
                            ' warehouse name.
                            dtCab.Rows.Add(dtFilasSeleccionadas.Rows(i)("Descripcion").ToString, "NULO", "No se ha podido actualizar. El material no tiene" & _
                             " asociado un almacén donde regular su stock.")
                        End If

                    End If

                Else
                    dtCab.Rows.Add(dtFilasSeleccionadas.Rows(i)("Descripcion").ToString, dtFilasSeleccionadas.Rows(i)("NomAlmacen").ToString, "No se ha podido actualizar. El valor del stock nuevo es nulo.")

                End If

            Next


            ' The error dialog opens even when dtCab has no rows.
            Error1 = New frmError(dtCab)
            Error1.ShowDialog()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "RegularizarStock", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Overrides Sub EjecutarProceso(ByVal Caso As String)
        ' The base call runs outside the Try, so its exceptions are not caught here.
        MyBase.EjecutarProceso(Caso)
        Try
            If dtFilasSeleccionadas.Rows.Count > 0 Then
                Dim Form As New frmDatosRegularización(dtFilasSeleccionadas, idUsuario)
                Form.ShowDialog()
                ' The data is reloaded after the dialog closes so that the grid shows whatever the
                ' regularization changed.
                RefrescarDatos()
            Else
                MessageBox.Show("Debe seleccionar alguna línea", "Ejecutar Proceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EjecutarProceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub TbtnDevolucion_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbtnDevolucion.Click
        Dim dtMaterial As DataTable
        Dim dt As DataTable
        Try
            'Rellenar los datos que nos van a servir para insertar en el adv luego
            dtMaterial = NGFicha.EjecutarSelect("SELECT Material.idMaterial, MatAlmacen.idAlmacen, MatAlmacen.idMatAlmacen FROM " + _
                                            "Material LEFT OUTER JOIN " + _
                                            "MatAlmacen ON Material.idMaterial = MatAlmacen.idMaterial " + _
                                            "WHERE MatAlmacen.idAlmacen IS NULL", 0)

            Dim idMaterial, idMatAlmacen As Integer
            ' Each pass inserts one MatAlmacen row for the material, placed in warehouse 1 with
            ' zero stock.
            For i As Integer = 0 To dtMaterial.Rows.Count - 1
                idMaterial = dtMaterial.Rows(i)("idMaterial")
                ' The table is read again on every pass so that the id inserted in the previous
                ' pass counts as the highest.
                dt = NGFicha.EjecutarSelect("select * from matalmacen order by idmatalmacen desc", 0)
                ' The next id is the highest existing one plus one, so a highest id of 57 gives
                ' 58. With no MatAlmacen row yet, numbering starts at 1.
                idMatAlmacen = 1
                If dt.Rows.Count > 0 Then idMatAlmacen = CDbl(dt.Rows(0)("idmatalmacen").ToString()) + 1
                NGFicha.EjecutarSQL("INSERT INTO MatAlmacen (IDMATAlmacen, IDMATERIAL, IDALMACEN, STOCK) VALUES(" & idMatAlmacen & ", " & idMaterial & ", 1, 0)", 0)
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TbtnDevolucion_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

    Private Sub EA_RglStock_T_General_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            ' F1 opens the compiled help file at a fixed topic; other keys are not handled here.
            Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "2402")
        End If
    End Sub

    Private Sub GV_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GV.CellValueChanged
        ' Only a change to the selection column of the focused row is handled, and only when the
        ' row becomes ticked; unticking does nothing.
        If e.Column.Name = "colSeleccion" Then
            If GV.GetRowCellValue(sender.FocusedRowHandle, "Seleccion") = True Then
                Dim pidMaterial As Integer
                Dim pNomMaterial, pNomAlmacen As String
                pidMaterial = GV.GetRowCellValue(sender.FocusedRowHandle, "idMaterial")
                pNomMaterial = GV.GetRowCellValue(sender.FocusedRowHandle, "Descripcion").ToString
                Dim pidAlmacen As Integer
                Dim vAlmacen As Object = GV.GetRowCellValue(sender.FocusedRowHandle, "idAlmacen")
                ' A row without a warehouse has no MatAlmacen row to check, so the handler
                ' returns.
                If vAlmacen Is Nothing OrElse IsDBNull(vAlmacen) Then Exit Sub
                pidAlmacen = vAlmacen
                pNomAlmacen = GV.GetRowCellValue(sender.FocusedRowHandle, "NomAlmacen").ToString
                Dim pStockDisponible As Integer
                ' The value is converted to Integer, so fractional stock is rounded; 2.5 becomes 2
                ' under VB's round-half-to-even rule.
                pStockDisponible = GV.GetRowCellValue(sender.FocusedRowHandle, "Stock Disponible")

                Dim dt As New DataTable
                dt = NGFicha.EjecutarSelect("SELECT * FROM MATALMACEN WHERE IDMATERIAL=" & pidMaterial & " AND IDALMACEN=" & pidAlmacen, 0)
                ' The serial-number dialog opens only when the MatAlmacen row has GestionNumSerie
                ' set.
                If dt.Rows.Count > 0 AndAlso dt.Rows(0)("GestionNumSerie") = True Then
                    Dim FrmNSerie As New PRENSerie.FrmNSerie(pidMaterial, pNomMaterial, pidAlmacen, pNomAlmacen, pStockDisponible)
                    FrmNSerie.ShowDialog()
                    'meter en una DataTable temporal lo que me pasa la tabla TMPaddCAsignar
                    Dim dtTMPaddCAsignar As New DataTable
                    Dim CantidadValida As Integer
                    ' The dialog's result is read back from TMPaddCAsignar, and only its first row
                    ' is used.
                    dtTMPaddCAsignar = NGFicha.EjecutarSelect("SELECT * FROM TMPaddCAsignar", 0)
                    If dtTMPaddCAsignar.Rows.Count > 0 Then
                        CantidadValida = dtTMPaddCAsignar.Rows(0)("CantidadValida")
                        ' If the valid quantity equals the available stock, nothing needs
                        ' regularizing, so the row is unticked and its new stock cleared; for
                        ' example, available 5 with valid 5 unticks the row, while valid 3 sets
                        ' "Stock Nuevo" to 3. Unticking raises this handler again with False,
                        ' which does nothing.
                        If CantidadValida = pStockDisponible Then
                            GV.SetRowCellValue(sender.FocusedRowHandle, "Seleccion", False)
                            GV.SetRowCellValue(sender.FocusedRowHandle, "Stock Nuevo", Nothing)
                        Else
                            GV.SetRowCellValue(sender.FocusedRowHandle, "Stock Nuevo", CantidadValida)
                        End If
                    Else
                        ' When the temporary table is empty, the new stock is set to 0.
                        CantidadValida = 0
                        GV.SetRowCellValue(sender.FocusedRowHandle, "Stock Nuevo", CantidadValida)
                    End If


                End If
            End If
        End If
    End Sub
End Class
