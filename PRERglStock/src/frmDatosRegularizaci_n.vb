''' <summary>
''' Records a stock regularization for the material rows passed in by the caller. On accept, it
''' first writes one movement header row. Then, for each usable row, it overwrites the warehouse
''' stock, writes a movement line with the old and new stock, and updates the material's sale price
''' and total stock. The Regularizar flag, set by the header step, decides whether the row step
''' runs, and idHisMovMatActual carries the header id into every line. Rows that cannot be processed
''' are collected and shown in an error dialog before the form closes.
''' </summary>
Public Class frmDatosRegularización

    
    ''' <summary>
    ''' Rows are read by column name ("Stock Nuevo", "idMaterial", "idAlmacen", "Stock Disponible",
    ''' "Observaciones", "Descripcion", "NomAlmacen", "Precio Venta Iva Nuevo", "PrecioVentaIva"),
    ''' so the caller's table needs all of them.
    ''' </summary>
    Dim dtFilasSeleccionadas As New DataTable
    Private ngSQL As New NEGGeneralAdvGrid.SQL
    Private ngficha As New NEGFichas.General
    ''' <summary>
    ''' Set only in registroHisMovMat: False when a check fails, True just before the header insert.
    ''' </summary>
    Dim Regularizar As Boolean


    Public Sub New(ByVal pdtFilasSeleccionadas As DataTable, _
                   ByVal pidUsuario As Integer)

        ' Llamada necesaria para el Diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        dtFilasSeleccionadas = pdtFilasSeleccionadas
        idUsuario = pidUsuario

    End Sub


    Private Sub frmDatosRegularización_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The id, the combo and the user must be loaded before accept, because registroHisMovMat
        ' reads the id and user text boxes and the combo value.
        cargarID()
        cargarCombo()
        cargarUsuario()
        ' Stays -1 until a header row has been inserted.
        idHisMovMatActual = -1
    End Sub

    Private Sub cargarID()
        ' The header id is computed at load and again just before the insert.
        TxtidHisMovMat.Text = ngficha.CalcularIdMaximo("HisMovMat", NEGGeneral.General.tipoAcceso.SIN_PERMISOS)
    
    End Sub

    Private Sub cargarCombo()

        ' A selected value of 0 is treated as no type chosen by registroHisMovMat.
        ngficha.CargarCombo("TipRegulacion", "idTipRegulacion", "DesTipRegulacion", 0, cmbRegularizacion, 0, NEGGeneral.General.tipoAcceso.SIN_PERMISOS)
    End Sub

    ''' <summary>
    ''' The cfgUsuario key from the constructor, not the personal id saved in the header.
    ''' </summary>
    Dim idUsuario As Integer
    Private Sub cargarUsuario()
        Dim dtUsuario As New DataTable
        Dim idPersonal As Integer
        dtUsuario = ngSQL.EjecutarSelect("SELECT * FROM cfgUsuario WHERE idCfgUsuario=" & idUsuario, NEGGeneralAdvGrid.Grid.tipoAcceso.CON_PERMISOS_ADMIN)
        ' When no user row is found, the id box keeps its previous text, and an unparsable id
        ' later stops the save.
        If dtUsuario.Rows.Count > 0 Then
                idPersonal = dtUsuario.Rows(0).Item("idPersonal")
                TxtidUsuario.Text = idPersonal
                Dim dtPersonal As New DataTable
                ' Each missing name part becomes "-", so a person without a second surname shows a
                ' trailing " -".
                dtPersonal = ngSQL.EjecutarSelect("SELECT isnull(nombre, '-') + ' ' + isnull(apellido1, '-') + ' ' + isnull(apellido2, '-') as Personal FROM personal WHERE idPersonal=" & idPersonal, NEGGeneralAdvGrid.Grid.tipoAcceso.SIN_PERMISOS)
                If dtPersonal.Rows.Count > 0 Then
                    TxtDesUsuario.Text = dtPersonal.Rows(0).Item("Personal")
                End If
        End If

    End Sub

    Dim idHisMovMatActual As Integer

    Private Sub TBtnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click
        ' The header goes first, so every line can reference its id; if a check fails, the form
        ' stays open and nothing else is written.
        registroHisMovMat()
        If Regularizar Then
            RegularizarStock()
        End If
    End Sub

    Private Sub TBtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnCancelar.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Each row is handled in one of three ways. An empty "Stock Nuevo" is reported with its
    ''' warehouse name, an empty idMaterial is skipped without a report, and a null idAlmacen is
    ''' reported as "NULO". Any exception stops the loop at that row: earlier rows keep their
    ''' updates, no error list is shown, and the form stays open.
    ''' </summary>
    Private Sub RegularizarStock()
        Dim Material, Almacen, Observaciones, PrecioVentaIva As String
        Dim idMaterial, idAlmacen As Integer
        Dim StockDisponible, StockNuevo, PrecioNuevo As Double

        Dim dtImportarError As New DataTable
        dtImportarError.Columns.Add("Material")
        dtImportarError.Columns.Add("Almacen")
        dtImportarError.Columns.Add("Error")

        Try
            For i As Integer = 0 To dtFilasSeleccionadas.Rows.Count - 1
                Dim StockNuevoAux As String = dtFilasSeleccionadas.Rows(i).Item("Stock Nuevo").ToString


                If dtFilasSeleccionadas.Rows(i).Item("Stock Nuevo").ToString <> "" Then
                    If dtFilasSeleccionadas.Rows(i).Item("idMaterial").ToString <> "" Then

                        If Not dtFilasSeleccionadas.Rows(i).Item("idAlmacen") Is DBNull.Value Then
                            idMaterial = dtFilasSeleccionadas.Rows(i).Item("idMaterial")
                            idAlmacen = dtFilasSeleccionadas.Rows(i).Item("idAlmacen")
                            StockDisponible = dtFilasSeleccionadas.Rows(i).Item("Stock Disponible")
                            ' The dot is swapped for a comma before the current-culture conversion
                            ' to Double, so "12.5" is read as 12,5.
                            StockNuevo = Replace(dtFilasSeleccionadas.Rows(i).Item("Stock Nuevo").ToString, ".", ",")
                            Observaciones = dtFilasSeleccionadas.Rows(i).Item("Observaciones").ToString

                            ' The stock is overwritten with the new value, not adjusted by a
                            ' difference.
                            ActualizarMatAlmacen(idMaterial, idAlmacen, StockNuevo)

                            ' Price choice: the new price when one is given, otherwise the current
                            ' price, otherwise "0".
                            If dtFilasSeleccionadas.Rows(i).Item("Precio Venta Iva Nuevo").ToString = "" Then
                                If dtFilasSeleccionadas.Rows(i).Item("PrecioVentaIva").ToString <> "" Then
                                    PrecioVentaIva = dtFilasSeleccionadas.Rows(i).Item("PrecioVentaIva").ToString
                                Else
                                    PrecioVentaIva = "0"
                                End If
                            Else
                                PrecioVentaIva = Replace(dtFilasSeleccionadas.Rows(i).Item("Precio Venta Iva Nuevo"), ",", ".")
                            End If
                            ' StockDisponible is recorded as the previous stock, next to the new
                            ' one.
                            registroHisMovMatLinea(idHisMovMatActual, idMaterial, idAlmacen, StockDisponible, StockNuevo, Observaciones)

                            ActualizarMatAnexo(idMaterial, PrecioVentaIva, PrecioVentaIva)

                        Else
                            dtImportarError.Rows.Add(dtFilasSeleccionadas.Rows(i).Item("Descripcion").ToString, "NULO", "No se ha podido actualizar. El material no tiene asociado un almacén donde regular su stock.")
                        End If
                    End If
                Else
                    dtImportarError.Rows.Add(dtFilasSeleccionadas.Rows(i).Item("Descripcion").ToString, dtFilasSeleccionadas.Rows(i).Item("NomAlmacen").ToString, "No se ha podido actualizar. El valor del stock nuevo es nulo.")
                    

                End If


            Next

            ' Errors are shown modally, so the form closes only after the user dismisses them.
            If dtImportarError.Rows.Count > 0 Then
                Dim dialogo As frmError
                dialogo = New frmError(dtImportarError)
                dialogo.ShowDialog()
            End If
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RegularizarStock", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

    Private Sub ActualizarMatAlmacen(ByVal pidMaterial As Integer, _
                                     ByVal pidAlmacen As Integer, _
                                     ByVal pStock As Double)
        Try
            ' Commas are written as dots so the statement gets a dot-decimal literal, e.g. 12,5
            ' becomes 12.5.
            ngSQL.EjecutarSQL("UPDATE MATALMACEN SET     STOCK= " _
                              & Replace(pStock.ToString, ",", ".") _
                              & " WHERE     (MATALMACEN.IDMATERIAL = " & pidMaterial & ") AND     (MATALMACEN.IDALMACEN = " _
                              & pidAlmacen & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.SIN_PERMISOS)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ActualizarMatAlmacen", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The rethrow sends the error on to RegularizarStock's handler, so the user sees a
            ' second message and the row loop stops.
            Throw

        End Try
    End Sub

    Private Sub ActualizarMatAnexo(ByVal pidMaterial As Integer, _
                                    ByVal pPrecioNuevo As String, _
                                   ByVal pPrecioViejo As Double)
        Dim dtMATALMACEN As DataTable
        Dim suma As Double
        Try
            Dim precio As Double
            ' Commas become dots before the invariant parse, e.g. "12,50" gives 12.5; text that is
            ' not a number raises FormatException, which is shown and rethrown below.
            If Not Double.TryParse(Replace(pPrecioNuevo, ",", "."), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, precio) Then
                Throw New FormatException("Precio de venta no válido: " & pPrecioNuevo)
            End If
            ngSQL.EjecutarSQL("UPDATE MATANEXO SET    PrecioVentaIva=" & precio.ToString(Globalization.CultureInfo.InvariantCulture) & " WHERE    idMaterial=" & pidMaterial, NEGGeneralAdvGrid.Grid.tipoAcceso.SIN_PERMISOS)

            dtMATALMACEN = New DataTable
            ' The total is recomputed over all of the material's warehouses after
            ' ActualizarMatAlmacen, so it includes the new value; e.g. stocks 10, null and 2.5 sum
            ' to 12.5.
            dtMATALMACEN = ngSQL.EjecutarSelect("SELECT * FROM MATALMACEN WHERE IDMATERIAL=" & pidMaterial, NEGGeneralAdvGrid.Grid.tipoAcceso.SIN_PERMISOS)
            If dtMATALMACEN.Rows.Count > 0 Then

                For i As Integer = 0 To dtMATALMACEN.Rows.Count - 1
                    If dtMATALMACEN.Rows(i).Item("Stock").ToString <> "" Then
                        suma = suma + dtMATALMACEN.Rows(i).Item("Stock")
                    End If
                Next
            Else
                ' A material with no warehouse rows gets a total of 0.
                suma = 0
            End If

            ngSQL.EjecutarSQL("UPDATE MATANEXO SET StockActual=" _
                             & ngficha.FormatoSql(suma) _
                             & "WHERE idMaterial=" & pidMaterial, NEGGeneralAdvGrid.Grid.tipoAcceso.SIN_PERMISOS)


        Catch ex As Exception
            MessageBox.Show(ex.Message, "ActualizarMatAnexo", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Throw

        End Try
    End Sub

    Private Sub registroHisMovMat()
        Dim idHisMovMat, idPersonal As Integer

        ' The id is recomputed here so the insert uses the latest maximum rather than the one
        ' shown at load.
        cargarID()
        ' The checks run in order: header id, personal id, type. Only the type check tells the
        ' user why nothing happened.
        If Not Integer.TryParse(TxtidHisMovMat.Text, idHisMovMat) Then
            Regularizar = False
            Exit Sub
        End If

        If Not Integer.TryParse(TxtidUsuario.Text, idPersonal) Then
            Regularizar = False
            Exit Sub
        End If
        If cmbRegularizacion.SelectedValue = 0 Then
            MessageBox.Show("Seleccione un tipo de regularización.", "Campo Obligatorio", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Regularizar = False
            Exit Sub
        End If

        Regularizar = True
        ' Date and time go in as typed in their text boxes. Single quotes in the observations are
        ' doubled so they stay inside the literal, and idAlVenta and idAlCompra are written as -1.
        ngSQL.EjecutarSQL("INSERT INTO HisMovMat (idHisMovMat, " _
             & "idPersonal, " _
             & "Fecha, " _
             & "Hora, " _
             & "idTipRegulacion, Observaciones, idAlVenta, idAlCompra) " _
             & "VALUES (" & idHisMovMat & ", " _
             & idPersonal & ", '" _
             & TxtFecha.Text & "', '" _
             & TxtHora.Text & "', " _
             & cmbRegularizacion.SelectedValue & ", '" _
             & Replace(TxtObservaciones.Text, "'", "''") & "', -1, -1) ", NEGGeneralAdvGrid.Grid.tipoAcceso.SIN_PERMISOS)

        ' The header id is kept only after the insert has returned, for use by every line written
        ' in RegularizarStock.
        idHisMovMatActual = idHisMovMat

    End Sub

    ''' <summary>
    ''' The first parameter hides the field of the same name; the caller passes that field.
    ''' </summary>
    Private Sub registroHisMovMatLinea(ByVal idHisMovMatActual As Integer, _
                                    ByVal idMat As Integer, _
                                    ByVal idAlm As Integer, _
                                    ByVal SAnt As Double, _
                                    ByVal SNue As Double, _
                                    ByVal Obs As String)

        ' Equal to the new stock minus the old one, e.g. old 10 and new 7 gives -3, so a positive
        ' value means the stock grew.
        Dim salida As Double = (SAnt - SNue) * -1
        ' A fresh id is taken for each line. The insert lists no columns, so values must follow
        ' the table's column order.
        Dim idHisMovMatLinea As Integer = ngficha.CalcularIdMaximo("HisMovMatLinea", NEGGeneral.General.tipoAcceso.SIN_PERMISOS)

        ngSQL.EjecutarSQL("INSERT INTO HisMovMatLinea VALUES( " _
                                              & idHisMovMatLinea & ", " _
                                              & idHisMovMatActual & ", " _
                                              & idMat & ", " _
                                              & idAlm & ", " _
                                               & ngficha.FormatoSql(SAnt) & ", " _
                                              & ngficha.FormatoSql(SNue) & ", " _
                                              & ngficha.FormatoSql(Format(salida, "#,##0.00")) & ", '" _
                                              & Replace(Obs, "'", "''") & "' )", NEGGeneralAdvGrid.Grid.tipoAcceso.SIN_PERMISOS)
    End Sub
End Class
