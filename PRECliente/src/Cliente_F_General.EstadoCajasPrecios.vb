Imports System.Data.SqlClient
Imports NEGGeneralAdvgrid.Grid
Imports NEGFicha = NEGFichas.Ficha
Imports NEGGeneralAdvgrid.SQL
Imports DevExpress.XtraGrid.Columns

Partial Public Class Cliente_F_General : Inherits PREFormFicha.FormFicha


    ''' <summary>
    ''' Runs only when predeterminado is True: it clears Predeterminado on every other row of
    ''' TablaRelacionada that belongs to the client in idTabla, and keeps the row whose key equals
    ''' idTablaRelacionada. When predeterminado is False nothing is run and the grid is not
    ''' refreshed. The key column name is built as "id" followed by the table name. For example,
    ''' TablaRelacionada "CliBanco" with idTablaRelacionada 7 gives the filter NOT (idCliBanco = 7),
    ''' so every related table must follow that naming.
    ''' </summary>
    Private Sub Update_CheckPredeterminado(ByVal TablaRelacionada As String, ByVal predeterminado As Boolean, ByVal idTablaRelacionada As Integer, ByVal esDomicilio As Boolean, ByVal idTipDomicilio As Integer)
        Try
            If predeterminado = True Then
                'si esta checkeado queremos poner a  0 campo predeterminado de  los demas campos
                If esDomicilio = True Then
                    ' For addresses the reset is also limited to rows with the same
                    ' idTipDomicilioCliente, so each address type keeps its own default row.
                    ' Marking one address default leaves the defaults of other types untouched.
                    NGSQL.EjecutarSQL(" UPDATE " & TablaRelacionada & "  SET  " & TablaRelacionada & ".Predeterminado = 0  WHERE        (idCliente =" & idTabla & " ) AND NOT        (id" & TablaRelacionada & " = " & idTablaRelacionada & ") AND        (idTipDomicilioCliente = " & idTipDomicilio & " )", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
                ElseIf esDomicilio = False Then
                    ' Without the address type filter, at most one row of the table stays marked
                    ' for this client.
                    NGSQL.EjecutarSQL(" UPDATE " & TablaRelacionada & "  SET  " & TablaRelacionada & ".Predeterminado = 0  WHERE        (idCliente =" & idTabla & " ) AND NOT        (id" & TablaRelacionada & " = " & idTablaRelacionada & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
                End If
                ' The grid is reloaded after the UPDATE, so the cleared flags of the other rows
                ' appear at once.
                RefrescarGrid()
            End If
        Catch ex As Exception
            ' Every method in this file reports errors the same way: it shows the message with the
            ' method name as title and returns normally, so callers go on as if the call had
            ' worked.
            MessageBox.Show(ex.Message, "Update_CheckPredeterminado", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Despite its parameter name, this sets Enabled, not Visible, on the annex boxes, their labels
    ''' and the combo, so the group is switched as one.
    ''' </summary>
    Private Sub EstadoCajasAnexo(ByVal visible As Boolean)
        Try
            txtclianexo_5.Enabled = visible
            lblriesgo.Enabled = visible
            lbleuro.Enabled = visible
            txtclianexo_19.Enabled = visible
            lblDuraMax.Enabled = visible
            cmbclianexo_20.Enabled = visible
            ' When the group is disabled, the combo goes back to its first item so no earlier
            ' choice stays selected behind a disabled control. On an empty combo this assignment
            ' throws, and the catch below shows the error.
            If visible = False Then
                cmbclianexo_20.SelectedIndex = 0
            End If
            LabelEx15.Enabled = visible
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EstadoCajasAnexo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#Region "Precios"

    ''' <summary>
    ''' Hides the price, increment and total boxes of all three options, the txtrlmatcli_9 to _13
    ''' boxes and the supplier controls, whichever option is selected.
    ''' </summary>
    Private Sub EstadoOcultoCajasPrecio()
        Try
            Me.tIncGenerico.Visible = False
            Me.tIncVenta.Visible = False
            Me.tIncProveedor.Visible = False
            Me.txtPrecioGenerico.Visible = False
            Me.txtPrecioVenta.Visible = False
            Me.txtPrecioProveedor.Visible = False
            Me.txtTotalProveedor.Visible = False
            Me.txtTotalGenerico.Visible = False
            Me.txtTotalVenta.Visible = False
            Me.txtrlmatcli_9.Visible = False
            Me.txtrlmatcli_10.Visible = False
            Me.txtrlmatcli_11.Visible = False
            Me.txtrlmatcli_12.Visible = False
            Me.txtrlmatcli_13.Visible = False
            Me.lbldesc.Visible = False
            Me.lbldescsigno.Visible = False
            Me.lblProveedor.Visible = False
            Me.proveedor_1.Visible = False
            Me.BtnBuscarProveedor.Visible = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EstadoOcultoCajasPrecio", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Puts "0" into every empty price, increment and total box so the CDbl conversions in
    ''' CalcularPrecioTarifa never meet empty text. It then selects the generic option.
    ''' btnNuevaRela_Click calls it when a new RLMATCLI row is being added.
    ''' </summary>
    Private Sub AsignarYEstadoPrecioInicial()
        Try

            If txtPrecioGenerico.Text = "" Then
                txtPrecioGenerico.Text = "0"
            End If
            If txtPrecioProveedor.Text = "" Then
                txtPrecioProveedor.Text = "0"
            End If
            If txtPrecioVenta.Text = "" Then
                txtPrecioVenta.Text = "0"
            End If

            If tIncVenta.Text = "" Then
                tIncVenta.Text = "0"
            End If
            If tIncGenerico.Text = "" Then
                tIncGenerico.Text = "0"
            End If
            If tIncProveedor.Text = "" Then
                tIncProveedor.Text = "0"
            End If

            If txtTotalGenerico.Text = "" Then
                txtTotalGenerico.Text = "0"
            End If
            If txtTotalProveedor.Text = "" Then
                txtTotalProveedor.Text = "0"
            End If
            If txtTotalVenta.Text = "" Then
                txtTotalVenta.Text = "0"
            End If

            ' These settings show the generic boxes and hide the others, but
            ' EstadoOcultoCajasPrecio runs at the end, and the Visible state it sets is the one
            ' that remains for every box it lists.
            txtPrecioGenerico.Visible = True
            txtPrecioProveedor.Visible = False
            txtPrecioVenta.Visible = False

            txtTotalProveedor.Visible = False
            txtTotalGenerico.Visible = True
            txtTotalVenta.Visible = False

            Me.tIncGenerico.Visible = True
            Me.tIncVenta.Visible = False
            Me.tIncProveedor.Visible = False

            RbtnGenerico.Checked = True
            RbtnProveedor.Checked = False
            RbtnVenta.Checked = False

            ' Order matters: the hide and supplier calls come after the visibility lines above, so
            ' their False values override the earlier ones.
            EstadoOcultoCajasPrecio()
            EstadoCajasProveedor(False)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "AsignarYEstadoPrecioInicial", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Walks only the TextBoxEx controls inside GroupBox1. Boxes whose Tag equals tag are shown and
    ''' the others are hidden, so the Tag of each box ties it to one price option. When Limpiar is
    ''' True, TipDecimal2 boxes are always reset to "0" and other boxes only when they are empty.
    ''' CInt of a missing Tag gives 0, so untagged boxes are shown only when tag is 0.
    ''' </summary>
    Private Sub OcultarCajasPrecios(ByVal tag As Integer, ByVal Limpiar As Boolean)
        Try
            Dim CONTROL As Object
            For Each CONTROL In GroupBox1.Controls

                If TypeOf (CONTROL) Is CLPTextBox.TextBoxEx Then
                    If Limpiar = True Then
                        If CONTROL.CbTipoTexto = CLPTextBox.TipTexto.TipDecimal2 Then
                            CONTROL.Text = "0"
                        ElseIf CONTROL.Text = "" Then
                            CONTROL.Text = "0"
                        End If
                    End If
                    If CInt(CONTROL.Tag) = tag Then
                        CONTROL.Visible = True
                    Else
                        CONTROL.Visible = False
                    End If
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "OcultarCajasPrecios", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    ''' <summary>
    ''' Works out the final price as base plus base times increment divided by 100, using the
    ''' checked option. The base price and increment are copied into txtrlmatcli_11 and _12, and the
    ''' result goes into txtrlmatcli_6 with two decimals. If no option is checked, precioVenta stays
    ''' 0 and "0.00" is written.
    ''' </summary>
    Private Sub CalcularPrecioTarifa()
        Try
            Dim precioVenta As Double
            If txtPrecioGenerico.Text = "" Then
                txtPrecioGenerico.Text = "0"
            End If
            If txtPrecioProveedor.Text = "" Then
                txtPrecioProveedor.Text = "0"
            End If
            If txtPrecioVenta.Text = "" Then
                txtPrecioVenta.Text = "0"
            End If

            If RbtnGenerico.Checked = True Then
                If tIncGenerico.Text = "" Then
                    tIncGenerico.Text = 0
                End If
                ' For example, a generic price of 100 with an increment of 15 gives 100 + 100 * 15
                ' / 100 = 115, shown as 115.00.
                precioVenta = (CDbl(txtPrecioGenerico.Text)) + (CDbl(txtPrecioGenerico.Text) * CDbl(tIncGenerico.Text) / 100.0)

            ElseIf RbtnProveedor.Checked = True And proveedor_1.Text <> "" Then
                If tIncProveedor.Text = "" Then
                    tIncProveedor.Text = 0
                End If
                ' The supplier option starts from txtTotalProveedor, the price after the supplier
                ' discount, not from the raw price. A price of 200 with a 10 discount gives a
                ' total of 180, and an increment of 20 then gives 216.
                precioVenta = (CDbl(txtTotalProveedor.Text)) + (CDbl(txtTotalProveedor.Text) * CDbl(tIncProveedor.Text) / 100.0)
            ElseIf RbtnProveedor.Checked = True And proveedor_1.Text = "" Then
                txtPrecioProveedor.Text = "0"
                txtTotalProveedor.Text = "0"
            ElseIf RbtnVenta.Checked = True Then
                If tIncVenta.Text = "" Then
                    tIncVenta.Text = 0
                End If
                precioVenta = (CDbl(txtPrecioVenta.Text)) + (CDbl(txtPrecioVenta.Text) * CDbl(tIncVenta.Text) / 100.0)
            End If

            If RbtnGenerico.Checked = True Then
                Me.txtrlmatcli_11.Text = txtPrecioGenerico.Text
                Me.txtrlmatcli_12.Text = tIncGenerico.Text
            ElseIf RbtnProveedor.Checked = True And proveedor_1.Text <> "" Then
                ' The supplier price goes through CDbl, so non-numeric text throws here and the
                ' catch reports it. In the empty-supplier case none of these branches runs, and
                ' txtrlmatcli_11 and _12 keep their earlier values.
                Me.txtrlmatcli_11.Text = CDbl(txtPrecioProveedor.Text)
                Me.txtrlmatcli_12.Text = tIncProveedor.Text
            ElseIf RbtnVenta.Checked = True Then
                Me.txtrlmatcli_11.Text = txtPrecioVenta.Text
                Me.txtrlmatcli_12.Text = tIncVenta.Text
            End If
            Me.txtrlmatcli_6.Text = precioVenta.ToString("#,##0.00")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CalcularPrecioTarifa", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the saved price choice of the RLMATCLI row in idTablaRel. Item 0 (OPCION) must equal
    ''' the Name of one of the radio buttons, compared without case. Items 1 to 3 are the price, the
    ''' increment and the supplier discount. Nothing is done when idTablaRel is empty or no row is
    ''' found.
    ''' </summary>
    Private Sub RecuperarDatosPrecios()
        Try
            Dim dtGeneral As New DataTable
            Dim CONTROL As Object
            If (idTablaRel <> "") Then
                dtGeneral = NGSQL.EjecutarSelect(" SELECT OPCION, PRECIOOPCION, INCREMENTOOPCION,DESCUENTOPROVEEDOR FROM RLMATCLI " & _
                                                " WHERE RLMATCLI.IDRLMATCLI= " & idTablaRel & "", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
                If dtGeneral.Rows.Count > 0 Then
                    txtrlmatcli_11.Text = dtGeneral.Rows(0).Item(1).ToString
                    txtrlmatcli_12.Text = dtGeneral.Rows(0).Item(2).ToString

                    For Each CONTROL In GroupBox1.Controls
                        If TypeOf CONTROL Is System.Windows.Forms.RadioButton Then
                            ' The first radio button whose name matches is checked, its boxes are
                            ' filled, OcultarCajasPrecios shows only the boxes sharing that
                            ' button's Tag, and Exit For stops the loop.
                            If CType(CONTROL, System.Windows.Forms.RadioButton).Name.ToUpper = dtGeneral.Rows(0).Item(0).ToString.ToUpper Then
                                CONTROL.Checked = True

                                Select Case CType(CONTROL, System.Windows.Forms.RadioButton).Name.ToString.ToUpper
                                    Case "RBTNVENTA"
                                        tIncVenta.Text = CDbl(dtGeneral.Rows(0).Item(2))
                                        txtPrecioVenta.Text = CDbl(dtGeneral.Rows(0).Item(1))
                                        ' For the sale and generic options there is no discount,
                                        ' so the total box simply repeats the stored price.
                                        txtTotalVenta.Text = CDbl(dtGeneral.Rows(0).Item(1))
                                        OcultarCajasPrecios(CType(CONTROL, System.Windows.Forms.RadioButton).Tag, False)
                                        Exit For

                                    Case "RBTNGENERICO"
                                        tIncGenerico.Text = CDbl(dtGeneral.Rows(0).Item(2))
                                        txtPrecioGenerico.Text = CDbl(dtGeneral.Rows(0).Item(1))
                                        txtTotalGenerico.Text = CDbl(dtGeneral.Rows(0).Item(1))
                                        OcultarCajasPrecios(CType(CONTROL, System.Windows.Forms.RadioButton).Tag, False)
                                        Exit For
                                    Case "RBTNPROVEEDOR"
                                        tIncProveedor.Text = CDbl(dtGeneral.Rows(0).Item(2))
                                        txtPrecioProveedor.Text = CDbl(dtGeneral.Rows(0).Item(1))
                                        txtrlmatcli_13.Text = CDbl(dtGeneral.Rows(0).Item(3))
                                        ' Total = price - price * discount / 100. For example, 200
                                        ' with a 10 discount gives 180, which CalcularPrecioTarifa
                                        ' then uses as its base. A null discount makes CDbl throw,
                                        ' and the catch reports it.
                                        txtTotalProveedor.Text = CDbl(dtGeneral.Rows(0).Item(1)) - (CDbl(dtGeneral.Rows(0).Item(1)) * CDbl(dtGeneral.Rows(0).Item(3)) / 100.0)

                                        OcultarCajasPrecios(CType(CONTROL, System.Windows.Forms.RadioButton).Tag, False)
                                        Exit For
                                End Select

                            End If
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RecuperarDatosPrecios", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Enables or disables the three option buttons and their increment boxes together.
    ''' btnNuevaRela_Click disables them for a new RLMATCLI row.
    ''' </summary>
    Private Sub EstadoRadioButton(ByVal estado As Boolean)
        Try
            RbtnVenta.Enabled = estado
            RbtnProveedor.Enabled = estado
            RbtnGenerico.Enabled = estado
            Me.tIncGenerico.Enabled = estado
            Me.tIncProveedor.Enabled = estado
            Me.tIncVenta.Enabled = estado

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EstadoRadioButton", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Shows or hides the supplier box, its search button, its labels, the discount box and
    ''' txtrlmatcli_9 as one group.
    ''' </summary>
    Private Sub EstadoCajasProveedor(ByVal estado As Boolean)
        Try
            Me.proveedor_1.Visible = estado
            Me.txtrlmatcli_9.Visible = estado
            Me.BtnBuscarProveedor.Visible = estado
            Me.lblProveedor.Visible = estado
            Me.lbldesc.Visible = estado
            Me.lbldescsigno.Visible = estado
            Me.txtrlmatcli_13.Visible = estado
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EstadoCajasProveedor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

    Private Sub Cliente_F_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Try
            ' And evaluates both sides, so ultimoBoton.Name is read even when abiertoDesdeBusqueda
            ' is already False. If ultimoBoton is Nothing, the error is caught and shown. The flag
            ' is cleared on the first activation after a button name is set.
            If abiertoDesdeBusqueda = True And ultimoBoton.Name <> "" Then
                abiertoDesdeBusqueda = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Cliente_F_General_Activated", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Cliente_F_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' The default language value "1" is written before comprobarIdioma runs, so that check
            ' already sees it. It is only written for a client that has txtclianexo_0 filled and
            ' no language yet.
            tipoFormularioFicha = "normal"
            'Ponemos por defecto en todos los clientes Idioma española  
            If (txtclianexo_0.Text <> "") And (txtclianexo_18.Text = "") Then
                txtclianexo_18.Text = "1"
            End If
            comprobarIdioma()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Cliente_F_General_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Prepares the form for a new related row, according to the related table in tablaRel. Table
    ''' names that are not listed get no preparation.
    ''' </summary>
    Private Sub btnNuevaRela_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNuevaRela.Click
        Dim dtCliente As New DataTable

        Try

            Select Case tablaRel.ToUpper

                ' Hiding these controls before editing starts keeps them from raising change
                ' prompts.
                Case "CLICONTACTO"
                    'ocultamos el label y el textobx  para que no salten enmendios de guardar cambios
                    txtclicontacto_3.Visible = False

                    lblEnlazar.Visible = False

                ' A new price row starts with every price box at "0" and the generic option
                ' selected, and the option buttons are locked.
                Case "RLMATCLI"
                    AsignarYEstadoPrecioInicial()
                    EstadoRadioButton(False)

                Case "CLIBANCO"
                    ' chkclibanco_7 is checked when ComprobarNumFilas returns exactly one row and
                    ' cleared when it returns more. With zero rows the checkbox keeps its current
                    ' state.
                    dtCliente = ComprobarNumFilas("CLIBANCO", tabla)
                    If dtCliente.Rows.Count = 1 Then
                        Me.chkclibanco_7.Checked = True

                    End If
                    If dtCliente.Rows.Count > 1 Then
                        Me.chkclibanco_7.Checked = False
                    End If
                    txtclibanco_4.BackColor = Color.White

                Case "CLIDOMICILIO"
                    ' ComprobarSiDomicilioTieneCasillaActiva is called twice; as long as it
                    ' returns the same value both times, exactly one of the two assignments runs,
                    ' and the new address is marked only when the check returns False.
                    If ComprobarSiDomicilioTieneCasillaActiva() = True Then
                        chkclidomicilio_7.Checked = False

                    End If
                    If ComprobarSiDomicilioTieneCasillaActiva() = False Then
                        chkclidomicilio_7.Checked = True
                    End If
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnNuevaRela_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class
