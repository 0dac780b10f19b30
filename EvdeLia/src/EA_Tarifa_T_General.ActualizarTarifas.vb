' Lets the tariff form pick a supplier for a line, show or hide the grid's "new value" columns,
' and write tariff, tariff line and tariff-client rows as SQL strings run through negFicha.
' Ticking the Seleccion cell of a row reveals the Cod, Cambiar A, Precio Nuevo, Descuento Nuevo
' and Tipo columns and copies the current price and discount into the new ones. Double-clicking
' Cambiar A chooses whether the line targets a material or a billable concept. ActualizarTarifas
' later walks dtFilasSeleccionadas and issues one UPDATE per row, with -1 marking foreign keys
' that do not apply. Decimals are written as SQL literals by turning the comma separator into a
' dot.
Imports NEGFichas

Partial Public Class EA_Tarifa_T_General
    Inherits PREFormEjecutarAccion.frmEjecutarAccion

    ''' <summary>
    ''' Resets the supplier discount and increment to 0, then opens a supplier search whose query
    ''' depends on the form state: all suppliers when no code is known, otherwise the RlMatProvSql
    ''' query for the material code taken from the grid row (MODIFICAR) or from MatApliId (NUEVO).
    ''' </summary>
    Private Sub BtnBuscarProvGen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarProvGen.Click
        
        Dim dtPrecio As New DataTable
        Dim FRM As PREHerramientaBuscar.FRMBuscar
        
        Try

            DescuentoProveedor.Text = 0
            TxTincremento.Text = 0

            Select Case TxTestadoFicha.Text.ToUpper

                Case "MODIFICAR"

                    If TDBGrid.Item(TDBGrid.Row, "COD") = "" Then
                        FRM = New PREHerramientaBuscar.FRMBuscar("PROVEEDOR.IDPROVEEDOR", "PROVEEDOR.RAZONSOCIAL", _
                                                                 "SELECT IDPROVEEDOR,NOMBRE,RAZONSOCIAL FROM PROVEEDOR ", "", "", Nothing)
                    ElseIf TDBGrid.Item(TDBGrid.Row, "COD") <> "" Then
                        FRM = New PREHerramientaBuscar.FRMBuscar("PROVEEDOR.IDPROVEEDOR", "PROVEEDOR.RAZONSOCIAL", _
                                                                 RlMatProvSql("MATERIAL", TDBGrid.Item(TDBGrid.Row, "COD"), ""), "", "", Nothing)
                    End If

                Case "NUEVO"

                    If MatApliId.Text <> "" Then
                        FRM = New PREHerramientaBuscar.FRMBuscar("PROVEEDOR.IDPROVEEDOR", "PROVEEDOR.RAZONSOCIAL", _
                                                                 RlMatProvSql("MATERIAL", MatApliId.Text, ""), "", "", Nothing)
                    Else
                        FRM = New PREHerramientaBuscar.FRMBuscar("PROVEEDOR.IDPROVEEDOR", "PROVEEDOR.RAZONSOCIAL", _
                                                                 "SELECT IDPROVEEDOR,NOMBRE,RAZONSOCIAL FROM PROVEEDOR ", "", "", Nothing)
                    End If

            End Select

            FRM.ShowDialog(Me)

            ' An empty returned id is treated as a cancelled search, and every field is left as it
            ' was.
            If FRM.DevolverColID <> "" Then
                ProGenId.Text = FRM.DevolverColID
                ProGenNom.Text = FRM.DevolverColDesc

                ' Unlike the Select above, this test is case-sensitive, so the stored price is
                ' loaded only when the state text is exactly MODIFICAR.
                If TxTestadoFicha.Text = "MODIFICAR" Then

                    If TDBGrid.Item(TDBGrid.Row, "COD") <> "" Then

                        ' Rows(0) needs at least one price row for this material and supplier;
                        ' with none the indexer throws and the catch below shows the message.
                        dtPrecio = EnlazarPrecio("PROVEEDOR", TDBGrid.Item(TDBGrid.Row, "COD"), FRM.DevolverColID)

                        ComProvGenerarA.Text = dtPrecio.Rows(0)("PRECIO")
                        DescuentoProveedor.Text = dtPrecio.Rows(0)("DESCUENTO")
                        ' The net price is the gross price times (100 − discount) / 100, computed
                        ' from the text boxes through implicit conversion: for a price of 50 and a
                        ' discount of 10, 50 × 90 / 100 = 45.
                        ComProvGenerarC.Text = ComProvGenerarA.Text * ((100 - DescuentoProveedor.Text) / 100)

                        ' Writes the chosen supplier and its discount back into the current grid
                        ' row so they travel with the row when it is saved.
                        Me.TDBGrid(Me.TDBGrid.Row, "IDPROVEEDOR") = FRM.DevolverColID
                        Me.TDBGrid(Me.TDBGrid.Row, "PROVEEDOR") = FRM.DevolverColDesc
                        Me.TDBGrid(Me.TDBGrid.Row, "DESCUENTOPROVEEDOR") = DescuentoProveedor.Text

                    End If

                End If


            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarProvGen_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The column visibility is set inside the row loop, so a grid with no rows keeps its columns
    ''' hidden. For each row the new discount and price start as copies of the current ones.
    ''' </summary>
    Private Sub btnMarcarTodos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMarcarTodos.Click

        Dim f As Integer

        For f = 0 To TDBGrid.RowCount - 1

            TDBGrid.Splits.Item(0).DisplayColumns("Cod").Visible = True
            TDBGrid.Splits.Item(0).DisplayColumns("Cambiar A").Visible = True
            TDBGrid.Splits.Item(0).DisplayColumns("Precio Nuevo").Visible = True
            TDBGrid.Splits.Item(0).DisplayColumns("Descuento Nuevo").Visible = True
            TDBGrid.Splits.Item(0).DisplayColumns("Tipo").Visible = True
            TDBGrid.Splits.Item(0).DisplayColumns("Cambiar A").ButtonText = True
            TDBGrid.Item(f, "Descuento Nuevo") = TDBGrid.Item(f, "Descuento")
            TDBGrid.Item(f, "Precio Nuevo") = TDBGrid.Item(f, "Precio")

        Next

    End Sub

    ''' <summary>
    ''' Hides the edit columns and also resets every row's new price and discount to the current
    ''' values, which discards any edits typed into them.
    ''' </summary>
    Private Sub btnDesMarcarTodos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesMarcarTodos.Click
        Dim f As Integer

        For f = 0 To TDBGrid.RowCount - 1

            TDBGrid.Splits.Item(0).DisplayColumns("Cod").Visible = False
            TDBGrid.Splits.Item(0).DisplayColumns("Cambiar A").Visible = False
            TDBGrid.Splits.Item(0).DisplayColumns("Precio Nuevo").Visible = False
            TDBGrid.Splits.Item(0).DisplayColumns("Descuento Nuevo").Visible = False
            TDBGrid.Splits.Item(0).DisplayColumns("Tipo").Visible = False
            TDBGrid.Splits.Item(0).DisplayColumns("Cambiar A").ButtonText = False

            TDBGrid.Item(f, "Descuento Nuevo") = TDBGrid.Item(f, "Descuento")
            TDBGrid.Item(f, "Precio Nuevo") = TDBGrid.Item(f, "Precio")

        Next
    End Sub

    ''' <summary>
    ''' Runs before a grid cell commits. For the Seleccion column, e.Column.DataColumn.Value holds
    ''' the value being committed, so the handler reacts to the new checked state, not the old one.
    ''' </summary>
    Private Sub TDBGrid_BeforeColUpdate(ByVal sender As Object, ByVal e As C1.Win.C1TrueDBGrid.BeforeColUpdateEventArgs) Handles TDBGrid.BeforeColUpdate
        Try
            If e.Column.DataColumn.Caption.ToUpper = "SELECCION" Then

                If CBool(e.Column.DataColumn.Value) = True Then

                    ' Clears the target code and name so a newly selected row starts without a
                    ' previous target.
                    TDBGrid.Item(TDBGrid.Row, "Cod") = ""
                    TDBGrid.Item(TDBGrid.Row, "Cambiar A") = ""

                    TDBGrid.Splits.Item(0).DisplayColumns("Cod").Visible = True
                    TDBGrid.Splits.Item(0).DisplayColumns("Cambiar A").Visible = True
                    TDBGrid.Splits.Item(0).DisplayColumns("Precio Nuevo").Visible = True
                    TDBGrid.Splits.Item(0).DisplayColumns("Descuento Nuevo").Visible = True
                    TDBGrid.Splits.Item(0).DisplayColumns("Tipo").Visible = True
                    TDBGrid.Splits.Item(0).DisplayColumns("Cambiar A").ButtonText = True

                    ' CDbl on the cell text throws if Descuento or Precio is not numeric, and the
                    ' catch reports it without seeding the new values.
                    TDBGrid.Columns("Descuento Nuevo").Text = CDbl(TDBGrid.Columns("Descuento").Text)
                    TDBGrid.Columns("Precio Nuevo").Text = CDbl(TDBGrid.Columns("Precio").Text)

                ElseIf CBool(e.Column.DataColumn.Value) = False Then

                    TDBGrid.Splits.Item(0).DisplayColumns("Cod").Visible = False
                    TDBGrid.Splits.Item(0).DisplayColumns("Cambiar A").Visible = False
                    TDBGrid.Splits.Item(0).DisplayColumns("Precio Nuevo").Visible = False
                    TDBGrid.Splits.Item(0).DisplayColumns("Descuento Nuevo").Visible = False
                    TDBGrid.Splits.Item(0).DisplayColumns("Tipo").Visible = False
                    TDBGrid.Splits.Item(0).DisplayColumns("Cambiar A").ButtonText = False

                End If

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TDBGrid_BeforeColUpdate", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Acts on the column under the cursor, matched by caption. Only Cambiar A opens a dialog.
    ''' </summary>
    Private Sub TDBGrid_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDBGrid.DoubleClick
        Dim FRM As PREMessagePersonal.FrmMessagePersonal
        Dim Columna As String

        Columna = TDBGrid.Columns(TDBGrid.Col).Caption

        Select Case Columna

            Case "Cambiar A"

                FRM = New PREMessagePersonal.FrmMessagePersonal("Cambiar A", True, _
                                                                "Sobre que desea aplicar esta Tarifa,¿sobre un Concepto Facturable o un Material?", _
                                                                "Material", "Conceptos Facturables", "Aceptar", "Cancelar")
                FRM.ShowDialog(Me)

                ' The first check launches a material search and the second a billable-concept
                ' search. If neither is ticked no search runs.
                If FRM.ValorCheck1 = True Then

                    LanzarCuadroBusqueda("MATERIAL")

                ElseIf FRM.ValorCheck2 = True Then

                    LanzarCuadroBusqueda("CNTFACTURABLE")

                End If

                ' The price group box is cleared after the dialog in every case, including when it
                ' was cancelled.
                LimpiarText(Me.GBPrecios, False)

        End Select

    End Sub

    ''' <summary>
    ''' One handler serves the KeyUp of three price text boxes, so any keystroke in them recomputes
    ''' the tariff price straight away.
    ''' </summary>
    Private Sub ComGenGenerarB_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComMed2GenerarB.KeyUp, ComProvGenerarB.KeyUp, ComGenGenerarB.KeyUp
        CalcularPrecioTarifa()
    End Sub

    ''' <summary>
    ''' Builds a full UPDATE of one TarLineas row keyed by idTarLineas. Text values have single
    ''' quotes doubled. Doubles are converted with the current culture, and the comma is then
    ''' replaced so the decimal separator reaches SQL as a dot.
    ''' </summary>
    Private Sub UpdateTarLinea_Sql(ByVal idMaterial As Integer, ByVal Descripcion As String,
                                   ByVal Precio As Double, ByVal Descuento As Double,
                                   ByVal idCntFacturable As Integer, ByVal idProveedor As Integer,
                                   ByVal Opcion As String, ByVal PrecioOpcion As Double,
                                   ByVal IncrementoOpcion As Double, ByVal DescuentoProveedor As Double,
                                   ByVal idTarLineas As Integer)

        Try
            ' The discount values go through FormatNumber with two decimals before the separator
            ' swap: a discount of 12,5 becomes "12,50" and then 12.50 in the statement.
            negFicha.EjecutarSQL("UPDATE TarLineas SET  " & _
                                 " idMaterial= " & idMaterial & ", " & _
                                 "Descripcion='" & Replace(Descripcion, "'", "''") & "', " & _
                                 "Precio=" & Replace(Precio, ",", ".") & ", " & _
                                 "Descuento=" & Replace(FormatNumber(Descuento, 2, , , True), ",", ".") & ", " & _
                                 "idCntFacturable=" & idCntFacturable & ", " & _
                                 "idProveedor= " & idProveedor & ", " & _
                                 "Opcion='" & Replace(Opcion, "'", "''") & "', " & _
                                 "PrecioOpcion=" & Replace(PrecioOpcion, ",", ".") & ", " & _
                                 "  IncrementoOpcion=" & Replace(FormatNumber(IncrementoOpcion, 2, , , True), ",", ".") & ", " & _
                                 "  DescuentoProveedor= " & Replace(FormatNumber(DescuentoProveedor, 2, , , True), ",", ".") & " WHERE idTarLineas=" & idTarLineas & "", _
                                 Global.NEGGeneral.General.tipoAcceso.ContextoReal)

        Catch ex As Exception
            ' Errors are shown here and not rethrown, so a failed row does not stop
            ' ActualizarTarifas from updating the rows after it.
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Updates one tariff line per row of dtFilasSeleccionadas. Tipo decides which key receives
    ''' Cod, and the keys that do not apply are passed as -1. Rows whose Tipo is neither value are
    ''' skipped.
    ''' </summary>
    Private Sub ActualizarTarifas()

        Dim DescuentoNuevo, PrecioNuevo As Double
        Dim fila As Integer

        ' The Try surrounds the whole loop, so a conversion error on one row (such as a
        ' non-numeric Cod) stops the rows after it. SQL errors are caught inside
        ' UpdateTarLinea_Sql instead.
        Try

            For fila = 0 To dtFilasSeleccionadas.Rows.Count - 1

                DescuentoNuevo = 0 : PrecioNuevo = 0

                DescuentoNuevo = dtFilasSeleccionadas.Rows(fila).Item("DESCUENTO NUEVO")
                PrecioNuevo = dtFilasSeleccionadas.Rows(fila).Item("PRECIO NUEVO")

                Select Case dtFilasSeleccionadas.Rows(fila).Item("TIPO").ToString.ToUpper

                    Case "CNTFACTURABLE"

                        ' For a billable concept, Cod becomes idCntFacturable, while the material
                        ' and the supplier are -1 and the supplier discount is 0.
                        UpdateTarLinea_Sql(-1, _
                                           CStr(dtFilasSeleccionadas.Rows(fila).Item("CAMBIAR A")), _
                                           PrecioNuevo, _
                                           DescuentoNuevo, _
                                           CInt(dtFilasSeleccionadas.Rows(fila).Item("COD")), _
                                           -1, _
                                           dtFilasSeleccionadas.Rows(fila).Item("OPCION"), _
                                           dtFilasSeleccionadas.Rows(fila).Item("Precio Nuevo"), _
                                           dtFilasSeleccionadas.Rows(fila).Item("IncrementoOpcion"), _
                                           0, _
                                           dtFilasSeleccionadas.Rows(fila).Item("IDTARLINEAS"))

                    Case "MATERIAL"

                        ' Only material lines priced from a supplier keep an idProveedor. Their
                        ' supplier discount comes from the form's DescuentoProveedor box, so every
                        ' such row in one run receives the same value.
                        If dtFilasSeleccionadas.Rows(fila).Item("OPCION") = "RBTNPROVEEDOR" Then

                            UpdateTarLinea_Sql(CInt(dtFilasSeleccionadas.Rows(fila).Item("COD")), _
                                               CStr(dtFilasSeleccionadas.Rows(fila).Item("CAMBIAR A")), _
                                               PrecioNuevo, _
                                               DescuentoNuevo, _
                                               -1, _
                                               dtFilasSeleccionadas.Rows(fila).Item("IDPROVEEDOR"), _
                                               dtFilasSeleccionadas.Rows(fila).Item("OPCION"), _
                                               dtFilasSeleccionadas.Rows(fila).Item("Precio Nuevo"), _
                                               dtFilasSeleccionadas.Rows(fila).Item("IncrementoOpcion"), _
                                               DescuentoProveedor.Text, _
                                               dtFilasSeleccionadas.Rows(fila).Item("IDTARLINEAS"))

                        Else

                            ' A material line with any other option stores no supplier (-1) and a
                            ' supplier discount of 0.
                            UpdateTarLinea_Sql(CInt(dtFilasSeleccionadas.Rows(fila).Item("COD")), _
                                                CStr(dtFilasSeleccionadas.Rows(fila).Item("CAMBIAR A")), _
                                                PrecioNuevo, _
                                                DescuentoNuevo, _
                                                -1, _
                                                -1, _
                                                dtFilasSeleccionadas.Rows(fila).Item("OPCION"), _
                                                dtFilasSeleccionadas.Rows(fila).Item("Precio Nuevo"), _
                                                dtFilasSeleccionadas.Rows(fila).Item("IncrementoOpcion"), _
                                                0, _
                                                dtFilasSeleccionadas.Rows(fila).Item("IDTARLINEAS"))

                        End If

                End Select

            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ActualizarTarifas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Inserts a tariff header by column position with fixed values and today's date in the current
    ''' culture's short date format, then links the new tariff to the clients. The insert goes
    ''' through EjecutarSelect.
    ''' </summary>
    Private Sub InsertTarifa_Sql(ByVal idTarifa As Integer, ByVal NombreTarifa As String)
        Try

            negFicha.EjecutarSelect("INSERT INTO Tarifa VALUES(  " &
                                    " " & idTarifa & ", '" & Replace(NombreTarifa, "'", "''") & "', " &
                                    "  1,0,0,0,'','" & DateTime.Now.ToShortDateString & "' )", Global.NEGGeneral.General.tipoAcceso.ContextoReal)

            ' Client links are created only after the header insert succeeds. If it throws, the
            ' catch skips this call.
            InsertarTarClientes_Sql(idTarifa)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "InsertTarifa_Sql", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Inserts one tariff line by column position, so the values must stay in the table's column
    ''' order. The Double arguments get the same comma-to-dot conversion as the update.
    ''' </summary>
    Private Sub InsertTarLineas_Sql(ByVal idTarifa As Integer, ByVal idMaterial As Integer,
                                    ByVal Descripcion As String, ByVal PrecioTar As Double,
                                    ByVal DescTar As Double, ByVal idCntFacturable As Integer,
                                    ByVal idProveedor As Integer, ByVal opcion As String,
                                    ByVal PrecioOpcion As Double, ByVal IncrementoOpcion As Double,
                                    ByVal DescuentoProveedor As Double)

        Dim idMaximo As Integer

        Try

            If PrecioTar.ToString = "" Then PrecioTar = 0
            If DescTar.ToString = "" Then DescTar = 0
            If PrecioOpcion.ToString = "" Then PrecioOpcion = 0
            If IncrementoOpcion.ToString = "" Then IncrementoOpcion = 0
            If DescuentoProveedor.ToString = "" Then DescuentoProveedor = 0

            ' The new line's id is taken from CalcularIdMaximo for TARLINEAS just before the
            ' insert.
            idMaximo = negFicha.CalcularIdMaximo("TARLINEAS", Global.NEGGeneral.General.tipoAcceso.ContextoReal)

            negFicha.EjecutarSelect("INSERT INTO TarLineas VALUES(" & _
                                    idMaximo & "," & idTarifa & "," & _
                                    idMaterial & ",'" & Replace(Descripcion, "'", "''") & "'," & _
                                    Replace(PrecioTar, ",", ".") & "," & Replace(DescTar, ",", ".") & "," & idCntFacturable & ",0,0,0," & _
                                    idProveedor & ",'" & Replace(opcion, "'", "''") & "'," & _
                                    Replace(PrecioOpcion, ",", ".") & "," & Replace(IncrementoOpcion, ",", ".") & ",'" & _
                                    DateTime.Now.ToShortDateString & "'," & _
                                    Replace(DescuentoProveedor, ",", ".") & ")", Global.NEGGeneral.General.tipoAcceso.ContextoReal)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "InsertTarLineas_Sql", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Creates one TARCLIENTES row for each client in the CLIENTE table, storing the client's id,
    ''' its name with quotes doubled and a trailing 0.
    ''' </summary>
    Private Sub InsertarTarClientes_Sql(ByVal idTarifa As Integer)

        Dim dtCliente As New DataTable
        Dim idMaximo As Integer
        Dim fila As Integer

        Try

            dtCliente = negFicha.EjecutarSelect("SELECT IDCLIENTE,NOMBRE,RAZONSOCIAL FROM CLIENTE", Global.NEGGeneral.General.tipoAcceso.ContextoReal)

            For fila = 0 To dtCliente.Rows.Count - 1

                ' The id is recomputed before each insert, so each new row must be written before
                ' the next id is asked for. An error on any client stops the remaining inserts.
                idMaximo = negFicha.CalcularIdMaximo("TARCLIENTES", Global.NEGGeneral.General.tipoAcceso.ContextoReal)
                negFicha.EjecutarSQL("INSERT INTO TARCLIENTES VALUES ( " & idMaximo & "," & _
                                     " " & idTarifa & "," & _
                                     " " & dtCliente.Rows(fila).Item("IDCLIENTE") & ", " & _
                                     " '" & Replace(dtCliente.Rows(fila).Item("NOMBRE").ToString, "'", "''") & "'," & _
                                     "0)", Global.NEGGeneral.General.tipoAcceso.ContextoReal)
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "InsertarTarClientes_Sql", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Returns True when at least one RLMATPRO row links this material to this supplier. A failed
    ''' query also returns False, so an error looks the same as a missing link to the caller.
    ''' </summary>
    Private Function ComprobarRlMatProv(ByVal idMaterial As Integer, ByVal idProveedor As Integer) As Boolean

        Dim dtPro As New DataTable

        Try

            dtPro = negFicha.EjecutarSelect(" SELECT *  FROM RLMATPRO " & _
                                            " WHERE (IDMATERIAL = " & idMaterial & ") " & _
                                            "  AND (IDPROVEEDOR=" & idProveedor & ")", Global.NEGGeneral.General.tipoAcceso.ContextoReal)

            If dtPro.Rows.Count > 0 Then Return True

            Return False

        Catch ex As Exception
            Return False
        End Try

    End Function

End Class
