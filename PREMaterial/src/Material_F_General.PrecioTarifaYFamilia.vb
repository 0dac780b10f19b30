' Partial form code for a material record: it records the material's latest purchase-invoice line
' and average purchase price, checks family and type changes, and manages the tariff price panel.
' Purchase data flows from FacturaCompraUltima through a chain of lookups and ends in
' ActualizarMatAnexo. On the price panel, one radio button (generic, supplier or sale) selects the
' mode. RecuperarDatosPrecios restores the saved option and uses OcultarCajasPrecios to show only
' the boxes whose Tag matches that button. CalcularPrecioTarifa then fills txtrlmatcli_11,
' txtrlmatcli_12 and txtrlmatcli_6 from the active mode. The type checkboxes are filled from the
' MtrTipo row of the material's MatAnexo.
Imports PREHerramientaBuscar
Imports NEGGeneral.Proveedor
Imports NEGPrilaLin
Partial Public Class Material_F_General
    Inherits PREFormFicha.FormFicha

#Region "Facturas de Compra Ultima"
    ''' <summary>
    ''' Runs a chain of lookups, and each one must return a row before the next runs. The last
    ''' purchase date gives a date key, the key gives an invoice line, and the line gives the new
    ''' MatAnexo values. If any step returns no rows, the method ends without writing anything.
    ''' Errors are shown in a message box and are not rethrown.
    ''' </summary>
    Private Sub FacturaCompraUltima(ByVal idMaterial As Integer)
        Dim datacomp As New DataTable
        Dim datamat As New DataTable
        Dim datalin As New DataTable
        Dim dataPreMed As New DataTable
        Dim FechaComp As String
        Dim FechaC As String
        Try
            ' This default is overwritten whenever a purchase date exists. It is only used as a
            ' key if the later steps run.
            FechaComp = txtmatanexo_13.Text
            datacomp = FechaUltimaCompra(idMaterial)
            If datacomp.Rows.Count > 0 Then
                If Not datacomp.Rows(0).Item(0) Is DBNull.Value Then
                    ' The date is written with an invariant culture and millisecond precision.
                    ' This lets it match a stored timestamp exactly, whatever the user's regional
                    ' settings are.
                    FechaComp = CDate(datacomp.Rows(0).Item(0)).ToString("yyyyMMdd HH:mm:ss.fff", System.Globalization.CultureInfo.InvariantCulture)
                    datalin = LineaFacturaCompraUltima(FechaComp)
                    If datalin.Rows.Count > 0 Then
                        Dim IdLine As Integer = CInt(datalin.Rows(0).Item(0))
                        datamat = ValoresNuevosMatAnexo(IdLine)
                        If datamat.Rows.Count > 0 Then
                            Dim idFaLin As Integer
                            ' A null line id becomes -1 and a null cost becomes 0. This means
                            ' ActualizarMatAnexo always receives numbers.
                            If Not IsDBNull(datamat.Rows(0).Item(1)) Then
                                idFaLin = CInt(datamat.Rows(0).Item(1))
                            Else
                                idFaLin = -1
                            End If
                            Dim Coste As Double
                            If Not IsDBNull(datamat.Rows(0).Item(3)) Then
                                Coste = CDbl(datamat.Rows(0).Item(3))
                            Else
                                Coste = 0
                            End If
                            ' The empty-string test also catches DBNull, because DBNull.ToString
                            ' returns an empty string. In that case a fixed placeholder date
                            ' string is passed.
                            If Not (datamat.Rows(0).Item(0).ToString = "") Then
                                FechaC = CDate(datamat.Rows(0).Item(0)).ToShortDateString
                            Else
                                FechaC = "01/01/1900"
                            End If
                            ' An average of 0 is passed when the query failed (Nothing), returned
                            ' no rows, or returned a NULL average. SQL AVG over no matching
                            ' purchases in the period gives one row holding NULL.
                            dataPreMed = PrecioMedioCompra()
                            If dataPreMed Is Nothing Then
                                ActualizarMatAnexo(idFaLin, Coste, FechaC, 0, Me.idTabla)
                            Else
                                If dataPreMed.Rows.Count > 0 Then
                                    Dim PrecioMedio As Double
                                    If Not IsDBNull(dataPreMed.Rows(0).Item(0)) Then
                                        PrecioMedio = CDbl(dataPreMed.Rows(0).Item(0))
                                    Else
                                        PrecioMedio = 0
                                    End If
                                    ActualizarMatAnexo(idFaLin, Coste, FechaC, PrecioMedio, Me.idTabla)
                                Else
                                    ActualizarMatAnexo(idFaLin, Coste, FechaC, 0, Me.idTabla)
                                End If
                            End If
                        End If
                    End If
                Else
                    Exit Sub
                End If
            Else
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "FacturaCompraUltima", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Averages the unit price of this material's purchase-invoice lines dated within the last
    ''' Periodo days, counted back from today. Periodo is read from the first EmpAnexo row. For
    ''' example, Periodo = 30 averages the last 30 days. With no EmpAnexo row, the window is 1 day.
    ''' Returns Nothing if anything throws.
    ''' </summary>
    Private Function PrecioMedioCompra() As DataTable
        Dim data As New DataTable
        Dim datawork As New DataTable
        Dim dia As Date
        Dim Periodo As Integer
        Try
            datawork = NGSQL.EjecutarSelect("SELECT * FROM EmpAnexo ")
            If datawork.Rows.Count > 0 Then
                Periodo = CInt(datawork.Rows(0).Item("Periodo"))
            Else
                Periodo = 1
            End If
            ' Multiplying by -1 turns the period into a step backwards, so the window runs from
            ' dia up to today.
            dia = Now.Date.AddDays(Periodo * -1)
            data = NGSQL.EjecutarSelect(" SELECT AVG(FaCompraLin.PreUni) AS MEDIA " & _
                                        " FROM FaCompraLin INNER JOIN FaCompra ON FaCompraLin.idFaCompra=FaCompra.idFaCompra" & _
                                        " WHERE (FaCompraLin.idMaterial =" & Me.idTabla & ") AND (FaCompra.Fecha BETWEEN '" & dia & "' AND " & _
                                        "'" & Now.Date & "') ")
            Return data
        Catch ex As Exception
            Return Nothing
        End Try

    End Function
#End Region
#Region "Comprobar tipo de Familia Material"
    ''' <summary>
    ''' Returns the type id, the characteristics flag, the annex id and the family id of one
    ''' MatAnexo row, in that column order. Callers index these by position. Returns Nothing if the
    ''' query throws.
    ''' </summary>
    Private Function ComprobarFamiliaMaterial(ByVal idMatAnexo As Integer) As DataTable
        Dim data As New DataTable
        Try
            data = NGSQL.EjecutarSelect(" SELECT idMtrTipo, GenerarCaracteristicas,idMatAnexo,idMtrFamilia " & _
                                        " FROM MatAnexo " & _
                                        " WHERE (idMatAnexo = " & idMatAnexo & ")")
            Return data
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' This check only applies when the stored row has GenerarCaracteristicas set and the type
    ''' typed in txtmatanexo_2 differs from the stored type. Answering Yes unchecks chkmatanexo_19.
    ''' Answering No puts the stored family id and its name back into txtmatanexo_3 and
    ''' mtrfamilia_1. Some cases throw and end in the message box: no row, a Nothing result, a null
    ''' flag, or non-numeric text.
    ''' </summary>
    Private Sub CambiarTipoFamiliaMaterial()
        Dim dt As New DataTable
        Try
            ' idTablaRel is passed here as the MatAnexo id.
            dt = ComprobarFamiliaMaterial(CInt(idTablaRel))
            If CBool(dt.Rows(0).Item(1)) Then
                If dt.Rows(0).Item(0) IsNot DBNull.Value AndAlso CInt(txtmatanexo_2.Text) <> CInt(dt.Rows(0).Item(0)) Then
                    If MessageBox.Show(" Al cambiar el Tipo de Familia Material se perderan sus características, " & vbNewLine & _
                                       " si desea cancelar la operación,apriete el botón [No] Inmediatamente " & vbNewLine & _
                                       " para no perder nada de información" & vbNewLine & " ¿Desea Continuar? ", "Atención", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                        chkmatanexo_19.Checked = False
                    Else
                        txtmatanexo_3.Text = CInt(dt.Rows(0).Item(3)).ToString
                        mtrfamilia_1.Text = DescripcionFamilia(CInt(dt.Rows(0).Item(3))).ToString
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CambiarTipoFamiliaMaterial", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the family name, or an empty string when the name is NULL. If no row is found,
    ''' Rows(0) throws and the Catch returns Nothing instead.
    ''' </summary>
    Private Function DescripcionFamilia(ByVal id As Integer) As String
        Dim descripcion As String = "" : Dim dt As New DataTable
        Try
            dt = NGSQL.EjecutarSelect(" SELECT Nombre FROM MtrFamilia  WHERE (idMtrFamilia = " & id & ")")
            If dt.Rows(0).Item(0) IsNot DBNull.Value Then descripcion = dt.Rows(0).Item(0).ToString
            Return descripcion
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
#End Region
#Region "Precio Tarifa"
    ''' <summary>
    ''' Hides every price, increment and total box, the txtrlmatcli_9 to txtrlmatcli_13 boxes, the
    ''' discount labels, and the supplier search controls.
    ''' </summary>
    Private Sub EstadoOcultoCajasPrecio()
        tIncGenerico.Visible = False
        tIncVenta.Visible = False
        tIncProveedor.Visible = False
        txtPrecioGenerico.Visible = False
        txtPrecioVenta.Visible = False
        txtPrecioProveedor.Visible = False
        txtTotalProveedor.Visible = False
        txtTotalGenerico.Visible = False
        txtTotalVenta.Visible = False
        txtrlmatcli_9.Visible = False
        txtrlmatcli_10.Visible = False
        txtrlmatcli_11.Visible = False
        txtrlmatcli_12.Visible = False
        txtrlmatcli_13.Visible = False
        lbldesc.Visible = False
        lbldescsigno.Visible = False
        lblProveedor.Visible = False
        proveedor_2.Visible = False
        BtnBuscarProveedor.Visible = False
    End Sub

    ''' <summary>
    ''' Resets all amounts to "0" and shows only the generic price, increment and total boxes. It
    ''' selects the generic radio button and hides the supplier controls. All three increment boxes
    ''' are enabled, so a later mode switch finds them editable.
    ''' </summary>
    Private Sub AsignarYEstadoPrecioInicial()

        txtPrecioGenerico.Text = "0"
        txtPrecioProveedor.Text = "0"
        txtPrecioVenta.Text = "0"
        tIncVenta.Text = "0"
        tIncGenerico.Text = "0"
        tIncProveedor.Text = "0"
        txtTotalGenerico.Text = "0"
        txtTotalProveedor.Text = "0"
        txtTotalVenta.Text = "0"
        Me.txtPrecioGenerico.Visible = True
        Me.txtPrecioProveedor.Visible = False
        Me.txtPrecioVenta.Visible = False
        Me.txtTotalProveedor.Visible = False
        Me.txtTotalGenerico.Visible = True
        Me.txtTotalVenta.Visible = False
        Me.tIncGenerico.Visible = True
        Me.tIncVenta.Visible = False
        Me.tIncProveedor.Visible = False
        tIncGenerico.Enabled = True
        tIncProveedor.Enabled = True
        tIncVenta.Enabled = True
        RbtnGenerico.Checked = True
        RbtnProveedor.Checked = False
        RbtnVenta.Checked = False
        EstadoCajasProveedor(False)
    End Sub

    ''' <summary>
    ''' Only TextBoxEx controls in GroupBox1 are affected. A box is shown when its Tag equals tag
    ''' and hidden otherwise. A missing Tag converts to 0, and a non-numeric Tag throws, which stops
    ''' the loop at that control. When Limpiar is set, numeric boxes are forced to "0", but other
    ''' boxes only get "0" if they are empty.
    ''' </summary>
    Private Sub OcultarCajasPrecios(ByVal tag As Integer, ByVal Limpiar As Boolean)
        Try
            ' ctrl is untyped, so CbTipoTexto, Text and Visible are resolved by late binding at
            ' run time.
            Dim ctrl
            For Each ctrl In GroupBox1.Controls
                If TypeOf ctrl Is CLPTextBox.TextBoxEx Then
                    If Limpiar Then
                        If ctrl.CbTipoTexto = CLPTextBox.TipTexto.Numerico Then
                            ctrl.Text = "0"
                        ElseIf ctrl.Text = "" Then
                            ctrl.Text = "0"
                        End If
                    End If
                    If CInt(ctrl.Tag) = tag Then
                        ctrl.Visible = True
                    Else
                        ctrl.Visible = False
                    End If
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "OcultarCajasPrecios", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Computes total = base + base × increment / 100. Empty boxes are set to "0" first so that
    ''' CDbl does not fail on blank input. For example, a generic price of 10 with an increment of
    ''' 21 gives 10 + 2.1 = 12.10 in txtrlmatcli_6.
    ''' </summary>
    Private Sub CalcularPrecioTarifa()
        If txtPrecioGenerico.Text = "" Then txtPrecioGenerico.Text = "0"
        If txtPrecioProveedor.Text = "" Then txtPrecioProveedor.Text = "0"
        If txtPrecioVenta.Text = "" Then txtPrecioVenta.Text = "0"
        Dim total As Double
        If RbtnGenerico.Checked Then
            If tIncGenerico.Text = "" Then tIncGenerico.Text = "0"
            total = CDbl(txtPrecioGenerico.Text) + ((CDbl(txtPrecioGenerico.Text)) * CDbl(tIncGenerico.Text) / 100)
        ElseIf RbtnProveedor.Checked Then
            If tIncProveedor.Text = "" Then tIncProveedor.Text = "0"
            ' In supplier mode, the base is txtTotalProveedor, the price after the supplier
            ' discount. For example, a price of 100 with a 10% discount gives a total of 90. An
            ' increment of 20 on that gives 90 + 18 = 108.
            If txtTotalProveedor.Text = "" Then txtTotalProveedor.Text = "0"
            total = CDbl(txtTotalProveedor.Text) + (CDbl(txtTotalProveedor.Text) * CDbl(tIncProveedor.Text) / 100)
        ElseIf RbtnVenta.Checked Then
            If tIncVenta.Text = "" Then tIncVenta.Text = "0"
            total = CDbl(txtPrecioVenta.Text) + (CDbl(txtPrecioVenta.Text) * CDbl(tIncVenta.Text) / 100)
        End If
        ' txtrlmatcli_11 and txtrlmatcli_12 receive the undiscounted price and the increment of
        ' the active mode. These are the same values that RecuperarDatosPrecios reads back from
        ' PrecioOpcion and IncrementoOpcion. If no radio button is checked, they keep their text
        ' and the total shown is 0.00.
        If Me.RbtnGenerico.Checked Then

            txtrlmatcli_11.Text = txtPrecioGenerico.Text
            txtrlmatcli_12.Text = Me.tIncGenerico.Text

        ElseIf Me.RbtnProveedor.Checked Then
            txtrlmatcli_11.Text = CDbl(txtPrecioProveedor.Text).ToString
            txtrlmatcli_12.Text = Me.tIncProveedor.Text
        ElseIf RbtnVenta.Checked Then
            txtrlmatcli_11.Text = txtPrecioVenta.Text
            txtrlmatcli_12.Text = tIncVenta.Text
        End If
        txtrlmatcli_6.Text = total.ToString("#,##0.00")
    End Sub
    ''' <summary>
    ''' The Opcion column holds the name of the radio button that was saved. It is matched
    ''' case-insensitively against the buttons in GroupBox1. Only the first match is processed: it
    ''' refills that mode's boxes, shows them through OcultarCajasPrecios without clearing, and
    ''' exits. If no button matches, only txtrlmatcli_11 and txtrlmatcli_12 are filled.
    ''' </summary>
    Private Sub RecuperarDatosPrecios()
        Dim data As New DataTable
        Dim ctrl As Object
        If idTablaRel.ToString <> "" Then
            data = NGSQL.EjecutarSelect(" SELECT Opcion, PrecioOpcion, IncrementoOpcion,DescuentoProveedor " & _
                                        " FROM RlMatCli " & _
                                        " WHERE RlMatCli.idRlMatCli= " & idTablaRel.ToString & "")
            If data.Rows.Count > 0 Then
                txtrlmatcli_11.Text = data.Rows(0).Item(1).ToString
                txtrlmatcli_12.Text = data.Rows(0).Item(2).ToString
                For Each ctrl In GroupBox1.Controls

                    If TypeOf ctrl Is RadioButton Then
                        If ctrl.Name.ToUpper = data.Rows(0).Item(0).ToString.ToUpper Then
                            ctrl.Checked = True
                            Select Case ctrl.Name.ToString.ToUpper
                                Case "RBTNVENTA"

                                    tIncVenta.Text = CDbl(data.Rows(0).Item(2)).ToString
                                    txtPrecioVenta.Text = CDbl(data.Rows(0).Item(1)).ToString
                                    ' For the sale and generic modes, the total box gets the bare
                                    ' saved price, without the increment applied.
                                    txtTotalVenta.Text = CDbl(data.Rows(0).Item(1)).ToString
                                    OcultarCajasPrecios(CInt(CType(ctrl, RadioButton).Tag), False)
                                    Exit Sub
                                Case "RBTNGENERICO"
                                    tIncGenerico.Text = CDbl(data.Rows(0).Item(2)).ToString
                                    txtPrecioGenerico.Text = CDbl(data.Rows(0).Item(1)).ToString
                                    txtTotalGenerico.Text = CDbl(data.Rows(0).Item(1)).ToString
                                    OcultarCajasPrecios(CInt(CType(ctrl, RadioButton).Tag), False)
                                    Exit Sub
                                Case "RBTNPROVEEDOR"
                                    txtrlmatcli_13.Text = "0"
                                    tIncProveedor.Text = CDbl(data.Rows(0).Item(2)).ToString
                                    txtPrecioProveedor.Text = CDbl(data.Rows(0).Item(1)).ToString
                                    txtrlmatcli_13.Text = CDbl(data.Rows(0).Item(3)).ToString
                                    ' The supplier total is the price less the saved discount
                                    ' percentage. For example, PrecioOpcion 100 and
                                    ' DescuentoProveedor 10 give 100 − 10 = 90.
                                    txtTotalProveedor.Text = CStr(CDbl(data.Rows(0).Item(1)) - ((CDbl((data.Rows(0).Item(1))) * CDbl(data.Rows(0).Item(3)) / 100)))
                                    OcultarCajasPrecios(CInt(CType(ctrl, RadioButton).Tag), False)
                                    Exit Sub
                            End Select
                        End If
                    End If
                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' Enables or disables all three price-mode radio buttons together.
    ''' </summary>
    Private Sub EstadoRadioButton(ByVal estado As Boolean)
        RbtnVenta.Enabled = estado
        RbtnProveedor.Enabled = estado
        RbtnGenerico.Enabled = estado
    End Sub
    ''' <summary>
    ''' Shows or hides, as a group, the supplier lookup controls and the discount box with its
    ''' labels.
    ''' </summary>
    Private Sub EstadoCajasProveedor(ByVal estado As Boolean)
        proveedor_2.Visible = estado
        txtrlmatcli_9.Visible = estado
        BtnBuscarProveedor.Visible = estado
        lblProveedor.Visible = estado
        lbldesc.Visible = estado
        lbldescsigno.Visible = estado
        txtrlmatcli_13.Visible = estado
    End Sub

#End Region
#Region "CheckBoxs Cabecera"
    ''' <summary>
    ''' Reads the type id of this material's MatAnexo row. TOP 1 limits the result to one row if
    ''' several exist. Returns Nothing on error.
    ''' </summary>
    Private Function MatAnexo_IdMtrTipo() As DataTable
        Dim dt As New DataTable
        Try
            dt = NGSQL.EjecutarSelect(" SELECT TOP 1 IDMTRTIPO  FROM MATANEXO " & _
                                      " WHERE (IDMATERIAL = " & Me.idTabla & ")")
            Return dt
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Fills the header checkboxes only when a type id exists. A Nothing result from the lookup
    ''' throws, and the error is shown in the message box.
    ''' </summary>
    Private Sub CheckMtrArticulo()
        Dim dt As New DataTable
        Try
            dt = MatAnexo_IdMtrTipo()
            If dt.Rows.Count > 0 Then
                If dt.Rows(0).Item(0) IsNot DBNull.Value Then Enlazar_CheckCabecera(CInt(dt.Rows(0).Item(0)))
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CheckMtrArticulo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Copies the five MtrTipo flags into text_5 to text_9, in query-column order.
    ''' LimpiarCheckCabecera runs first, but only when the type row exists. A NULL flag makes CBool
    ''' throw, so the checkboxes after it are not set.
    ''' </summary>
    Private Sub Enlazar_CheckCabecera(ByVal idMtrTipo As Integer)
        Dim dt As New DataTable
        Try
            dt = NGSQL.EjecutarSelect(" SELECT Venta, Compra, KitVenta, GestionStock, SubProducto " & _
                                      " FROM  MtrTipo " & _
                                      " WHERE (idMtrTipo = " & idMtrTipo & ")")
            If dt.Rows.Count > 0 Then
                LimpiarCheckCabecera()
                text_5.Checked = CBool(dt.Rows(0).Item(0))
                text_6.Checked = CBool(dt.Rows(0).Item(1))
                text_7.Checked = CBool(dt.Rows(0).Item(2))
                text_8.Checked = CBool(dt.Rows(0).Item(3))
                text_9.Checked = CBool(dt.Rows(0).Item(4))
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Enlazar_CheckCabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region
#Region "Id DE LA FAMILIA MATERIAL"
    ''' <summary>
    ''' With a name, looks the family up by name, doubling any single quotes so the name stays one
    ''' SQL literal. Without a name, returns the family of the current material's MatAnexo row. On
    ''' error it returns the DataTable as it was, not Nothing.
    ''' </summary>
    Private Function IdMtrFamilia(Optional ByVal NombreFamilia As String = "") As DataTable
        Dim data As New DataTable
        Try
            If NombreFamilia <> "" Then
                data = NGSQL.EjecutarSelect(" SELECT IDMTRFAMILIA " & _
                                            " FROM MTRFAMILIA " & _
                                            " WHERE ( NOMBRE= '" & NombreFamilia.Replace("'", "''") & "')")
            ElseIf NombreFamilia = "" Then
                data = NGSQL.EjecutarSelect(" SELECT IDMTRFAMILIA " & _
                                            " FROM MATANEXO " & _
                                            " WHERE (IDMATERIAL= " & Me.idTabla & ")")
            End If
            Return data
        Catch ex As Exception
            Return data

        End Try
    End Function

    ''' <summary>
    ''' Returns a table with the NOMBRE column for one family id. Unlike the other lookups here, an
    ''' error returns the table rather than Nothing.
    ''' </summary>
    Private Function NomMtrFamilia(ByVal idMtrFamilia As Integer) As DataTable
        Dim data As New DataTable
        Try
            data = NGSQL.EjecutarSelect(" SELECT NOMBRE " & _
                                        " FROM MTRFAMILIA " & _
                                        " WHERE (IDMTRFAMILIA = " & idMtrFamilia & ")")
            Return data
        Catch ex As Exception
            Return data
        End Try
    End Function
#End Region

End Class
