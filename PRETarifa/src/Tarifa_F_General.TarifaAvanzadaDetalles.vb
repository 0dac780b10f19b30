' Handles the events of a record form: choosing a project from those belonging to the record's
' linked clients, switching an active/inactive caption, and running a three-option price panel
' (generic, supplier, sale). The selected option decides which boxes are visible, how the total is
' computed and what goes into the stored fields txttarlineas_11, 12, 13 and 4. Grid row changes
' reload the saved option and prices from TARLINEAS through RecuperarDatosPrecios. The new, edit,
' accept and cancel buttons reset, unlock or lock the price inputs. The relation name in tablaRel
' picks the branch each handler runs, and idTabla and idTablaRel supply the keys placed into the
' SQL text.
Imports NEGFichas.NegFichas
Imports NEGFichas.NegListados

Imports NEGGeneral.ClsGeneral
Imports NEGGeneral.ClsCargarControles
Imports NEGGeneral.Listados


Partial Public Class Tarifa_F_General
    Inherits PREFormFicha.FormFicha

#Region "OBRAS ASOCIADAS"

    ''' <summary>
    ''' Searches only projects whose client is linked to this record and that are not yet linked in
    ''' TarPryGestion, shows them in a modal search form and copies the chosen row into the project
    ''' boxes. With no linked clients a message is shown and no search is made.
    ''' </summary>
    Private Sub BtnBuscarPry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarPry.Click
        Try
            Dim dtTempCliente As New DataTable
            dtTempCliente = negFicha.EjecutarSelect("SELECT idCliente FROM tarClientes WHERE idTarifa=" & idTabla)
            If dtTempCliente.Rows.Count > 0 Then
                Dim listaClientes As String
                Dim idCliente As Integer
                ' Builds an OR chain, e.g. clients 4 and 9 give " PryGestion.idCliente=4 OR
                ' PryGestion.idCliente=9"; the first pass starts the string so it has no leading
                ' OR. The loop runs only when rows exist, so listaClientes is always assigned
                ' before use.
                For y As Integer = 0 To dtTempCliente.Rows.Count - 1
                    idCliente = dtTempCliente.Rows(y).Item("idCliente")
                    If y = 0 Then
                        listaClientes = " PryGestion.idCliente=" & idCliente

                    Else
                        listaClientes = listaClientes & " OR PryGestion.idCliente=" & idCliente
                    End If
                Next
                ' The parentheses around the OR chain make the NOT IN filter apply to every
                ' client, not only the last one. The IS NOT NULL in the subquery matters because
                ' NOT IN against a list containing NULL returns no rows at all.
                Dim Sql As String = "SELECT PryGestion.idPryGestion, PryGestion.NumOficial, PryGestion.Nombre as 'Nombre Proyecto', Cliente.Nombre as Cliente " & _
                                    "FROM PryGestion LEFT OUTER JOIN Cliente ON PryGestion.idCliente=Cliente.idCliente " & _
                                    "WHERE (" & listaClientes & ") AND " & _
                                            "(PryGestion.idPryGestion NOT IN (SELECT idPryGestion FROM TarPryGestion WHERE idTarifa=" & idTabla & " AND IDPRYGESTION IS NOT NULL)) "
                Dim squery As String = CType(sender, Global.ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString()
                Dim sNombreTabla As String = "Buscar Obra / Proyecto"
                ' Using disposes the dialog once FilaADevolver has been read; when nothing is
                ' returned the boxes keep their previous values.
                Using frmBuscarProyecto As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.CargaNormal, Sql, sNombreTabla, Me.tabla.ToString)
                frmBuscarProyecto.ShowDialog(Me)
                If Not IsNothing(frmBuscarProyecto.FilaADevolver) Then
                    ' Column positions follow the SELECT: 0 is idPryGestion, 1 is NumOficial, 2 is
                    ' the project name.
                    Me.txttarprygestion_2.Text = CType(frmBuscarProyecto.FilaADevolver(0), Object).ToString
                    Me.Pry_1.Text = CType(frmBuscarProyecto.FilaADevolver(1), Object).ToString
                    Me.Pry_2.Text = CType(frmBuscarProyecto.FilaADevolver(2), Object).ToString
                End If
                End Using
            Else
                MessageBox.Show("No hay clientes asociados a esta tarifa, " & vbNewLine & "las obras que se cargan son de los clientes de la tarifa.", "Tarifa - Clientes obligatorios", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarPry_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#Region "ESTADO"

    ''' <summary>
    ''' The caption follows the check state: checked shows ACTIVO, unchecked shows BAJA.
    ''' </summary>
    Private Sub text_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_2.CheckedChanged
        If Me.text_2.Checked = True Then
            Me.text_2.Text = "ACTIVO"
        ElseIf Me.text_2.Checked = False Then
            Me.text_2.Text = "BAJA"
        End If
    End Sub

#End Region

#Region "TARIFA AVANZADA"

    ''' <summary>
    ''' Wired to the Click events of all three option buttons, not CheckedChanged. It stores the
    ''' upper-case button name as the line's option, which RecuperarDatosPrecios later matches
    ''' against button names. It then shows only the price boxes tagged like the button, clearing
    ''' them, and recomputes the total.
    ''' </summary>
    Private Sub RbtnGenerico_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbtnGenerico.Click, RbtnVenta.Click, RbtnProveedor.Click
        Select Case CType(sender, RadioButton).Name.ToUpper
            Case "RBTNGENERICO"
                EstadoCajasProveedor(False)

            Case "RBTNPROVEEDOR"
                EstadoCajasProveedor(True)

            Case "RBTNVENTA"
                EstadoCajasProveedor(False)
        End Select
        txttarlineas_11.Text = CType(sender, RadioButton).Name.ToUpper
        ' Clearing first leaves numeric text in the visible boxes, so the arithmetic in
        ' CalcularPrecioTarifa can convert it.
        OcultarCajasPrecios(CType(sender, RadioButton).Tag, True)

        CalcularPrecioTarifa()


    End Sub

    ''' <summary>
    ''' The supplier lookup, its discount box and their labels are always shown or hidden together.
    ''' </summary>
    Private Sub EstadoCajasProveedor(ByVal estado As Boolean)
        proveedor_1.Visible = estado
        txttarlineas_10.Visible = estado
        BtnBuscarProveedor.Visible = estado
        lblProveedor.Visible = estado

        txttarlineas_15.Visible = estado
        lbldesc.Visible = estado
        lbldescsigno.Visible = estado

    End Sub


    ''' <summary>
    ''' Only TextBoxEx controls inside GbCajasPrecios are touched. A box stays visible when its Tag
    ''' equals the given tag, so each option button's Tag names its group of boxes. Members are
    ''' resolved late through Object, and any error is reported in a message box.
    ''' </summary>
    Private Sub OcultarCajasPrecios(ByVal tag As Integer, ByVal Limpiar As Boolean)
        Dim obj As Object
        Try
            For Each obj In GbCajasPrecios.Controls

                If TypeOf obj Is CLPTextBox.TextBoxEx Then

                    ' When clearing, boxes with CbTipoTexto 2 are always zeroed; other boxes are
                    ' set to "0" only if empty.
                    If Limpiar = True Then
                        If obj.CbTipoTexto = 2 Then
                            obj.Text = "0"
                        ElseIf obj.Text = "" Then
                            obj.Text = "0"
                        End If
                    End If

                    If obj.Tag = tag Then
                        obj.Visible = True
                    Else
                        obj.Visible = False
                    End If
                End If

            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "OcultarCajasPrecios", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the panel to the generic option: every price, increment and total becomes "0", only
    ''' the generic boxes show, increments are enabled and supplier controls are hidden. Setting
    ''' Checked in code does not raise Click, so the visibility the Click handler would set is
    ''' applied here by hand.
    ''' </summary>
    Private Sub AsignarYEstadoPrecioInicial()
        txttarlineas_11.Text = "RBTNGENERICO"
        txtPrecioGenerico.Text = "0"
        txtPrecioProveedor.Text = "0"
        txtPrecioVenta.Text = "0"

        tIncVenta.Text = "0"
        tIncGenerico.Text = "0"
        tIncProveedor.Text = "0"

        txtTotalGenerico.Text = "0"
        txtTotalProveedor.Text = "0"
        txtTotalVenta.Text = "0"

        ' Estado Operaciones matematicas
        txtPrecioGenerico.Visible = True
        txtPrecioProveedor.Visible = False
        txtPrecioVenta.Visible = False

        ' Estado Descuento
        tIncGenerico.Visible = True
        tIncVenta.Visible = False
        tIncProveedor.Visible = False

        'Estado Total 
        txtTotalGenerico.Visible = True
        txtTotalProveedor.Visible = False
        txtTotalVenta.Visible = False

        tIncGenerico.Enabled = True
        tIncProveedor.Enabled = True
        tIncVenta.Enabled = True

        RbtnGenerico.Checked = True
        RbtnProveedor.Checked = False
        RbtnVenta.Checked = False

        EstadoCajasProveedor(False)

    End Sub

    ''' <summary>
    ''' Total is base plus base times increment over 100 for the checked option. For example, price
    ''' 200 with increment 15 gives 200 + 3000/100 = 230, shown as "230.00". Text values are
    ''' converted implicitly, which is why empty boxes are set to 0 first. With no option checked,
    ''' resultado stays 0.
    ''' </summary>
    Private Sub CalcularPrecioTarifa()
        If Me.txtPrecioProveedor.Text = "" Then Me.txtPrecioProveedor.Text = 0
        If Me.txtPrecioGenerico.Text = "" Then Me.txtPrecioGenerico.Text = 0
        If Me.txtPrecioVenta.Text = "" Then Me.txtPrecioVenta.Text = 0
        Dim resultado As Double
        If RbtnGenerico.Checked Then
            If tIncGenerico.Text = "" Then tIncGenerico.Text = 0
            resultado = Me.txtPrecioGenerico.Text + ((Me.txtPrecioGenerico.Text * Me.tIncGenerico.Text) / 100)

        ElseIf Me.RbtnProveedor.Checked Then
            If Me.tIncProveedor.Text = "" Then Me.tIncProveedor.Text = 0

            ' The supplier branch starts from the discounted total, not the raw price. For
            ' example, price 100 with a 10 discount gives a total of 90; an increment of 20 then
            ' gives 90 + 1800/100 = 108.
            resultado = Me.txtTotalProveedor.Text + ((Me.txtTotalProveedor.Text * Me.tIncProveedor.Text) / 100)
        ElseIf Me.RbtnVenta.Checked Then
            If Me.tIncVenta.Text = "" Then Me.tIncVenta.Text = 0
            resultado = Me.txtPrecioVenta.Text + ((Me.txtPrecioVenta.Text * Me.tIncVenta.Text) / 100)

        End If

        ' Copies the checked option's base price and increment into the stored fields 12 and 13,
        ' the same way btnAceptar_Click does.
        If RbtnGenerico.Checked Then
            Me.txttarlineas_12.Text = txtPrecioGenerico.Text
            Me.txttarlineas_13.Text = tIncGenerico.Text
        ElseIf RbtnProveedor.Checked Then
            ' Only the supplier price passes through CDbl; the other two are copied as typed.
            Me.txttarlineas_12.Text = CDbl(Me.txtPrecioProveedor.Text)
            Me.txttarlineas_13.Text = Me.tIncProveedor.Text
        ElseIf RbtnVenta.Checked Then
            Me.txttarlineas_12.Text = txtPrecioVenta.Text
            Me.txttarlineas_13.Text = tIncVenta.Text
        End If
        Me.txttarlineas_4.Text = resultado.ToString("#,##0.00")
    End Sub

    ''' <summary>
    ''' Reads option, price, increment and supplier discount for the current TARLINEAS row. It
    ''' checks the option button whose name equals the stored option, fills that option's boxes and
    ''' shows its group without clearing. It stops at the first match; with no row or no matching
    ''' name only fields 12 and 13 may change.
    ''' </summary>
    Private Sub RecuperarDatosPrecios()
        Dim tablaPrecio As New DataTable

        Try
            If idTablaRel <> "" Then ''Si no esta vacio

                tablaPrecio = negFicha.EjecutarSelect(" SELECT Opcion, PrecioOpcion, IncrementoOpcion,DescuentoProveedor FROM TARLINEAS " & _
                                " WHERE TARLINEAS.IDTARLINEAS= " & idTablaRel.ToString & "")

                If tablaPrecio.Rows.Count > 0 Then

                    Me.txttarlineas_12.Text = tablaPrecio.Rows(0).Item(1).ToString
                    Me.txttarlineas_13.Text = tablaPrecio.Rows(0).Item(2).ToString

                    Dim obj As Object
                    For Each obj In GbCajasPrecios.Controls
                        If TypeOf obj Is RadioButton Then
                            ' The stored option is an upper-case button name, as written by the
                            ' option Click handler, so the comparison is case-insensitive.
                            If CType(obj, Object).Name.ToUpper = tablaPrecio.Rows(0).Item(0).ToString.ToUpper Then
                                ' Setting Checked here does not raise Click, so the total is not
                                ' recomputed; the boxes are filled directly below.
                                CType(obj, Object).Checked = True
                                Dim variableOpcion As String = ""
                                variableOpcion = CType(obj, Object).Name.ToString.ToUpper
                                Select Case variableOpcion
                                    Case "RBTNVENTA"
                                        Me.tIncVenta.Text = CDbl(tablaPrecio.Rows(0).Item(2))
                                        txtPrecioVenta.Text = CDbl(tablaPrecio.Rows(0).Item(1))
                                        ' The total is set equal to the price, without the
                                        ' increment that CalcularPrecioTarifa would add.
                                        txtTotalVenta.Text = CDbl(tablaPrecio.Rows(0).Item(1))
                                        OcultarCajasPrecios(CType(obj, RadioButton).Tag, False)
                                        Exit Sub
                                    Case "RBTNGENERICO"
                                        Me.tIncGenerico.Text = CDbl(tablaPrecio.Rows(0).Item(2))
                                        txtPrecioGenerico.Text = CDbl(tablaPrecio.Rows(0).Item(1))
                                        txtTotalGenerico.Text = CDbl(tablaPrecio.Rows(0).Item(1))
                                        OcultarCajasPrecios(CType(obj, RadioButton).Tag, False)
                                        Exit Sub
                                    Case "RBTNPROVEEDOR"
                                        Me.tIncProveedor.Text = CDbl(tablaPrecio.Rows(0).Item(2))
                                        txtPrecioProveedor.Text = CDbl(tablaPrecio.Rows(0).Item(1))
                                        txttarlineas_15.Text = CDbl(tablaPrecio.Rows(0).Item(3))
                                        ' The supplier total is the price less the discount
                                        ' percentage. For example, price 100 with discount 10
                                        ' gives 100 - 1000/100 = 90. A null discount makes CDbl
                                        ' throw, and the Catch shows the message.
                                        txtTotalProveedor.Text = (CDbl(tablaPrecio.Rows(0).Item(1)) - (CDbl(tablaPrecio.Rows(0).Item(1)) * CDbl(tablaPrecio.Rows(0).Item(3)) / 100))
                                        OcultarCajasPrecios(CType(obj, RadioButton).Tag, False)
                                        Exit Sub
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
    ''' The three option buttons are always enabled or disabled as a group.
    ''' </summary>
    Private Sub EstadoRadioButton(ByVal estado As Boolean)
        RbtnVenta.Enabled = estado
        RbtnProveedor.Enabled = estado
        RbtnGenerico.Enabled = estado
    End Sub

    ''' <summary>
    ''' Recomputes on every key release in any increment box, so the total follows the typing.
    ''' </summary>
    Private Sub txtIncGenerico_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tIncProveedor.KeyUp, tIncVenta.KeyUp, tIncGenerico.KeyUp
        CalcularPrecioTarifa()
    End Sub

#End Region


#Region "TARIFAS DETALLES"

    ''' <summary>
    ''' Only a TARLINEAS relation gets the generic-option defaults for a new line.
    ''' </summary>
    Private Sub TBtnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnNuevo.Click
        Select Case tablaRel.ToUpper
            Case "TARLINEAS"
                AsignarYEstadoPrecioInicial()
        End Select
    End Sub

    ''' <summary>
    ''' Editing a TARLINEAS line unlocks the increment boxes and option buttons; btnAceptar_Click
    ''' locks them again.
    ''' </summary>
    Private Sub TBtnEditar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnEditar.Click
        Select Case tablaRel.ToUpper
            Case "TARLINEAS"
                tIncGenerico.Enabled = True
                tIncProveedor.Enabled = True
                tIncVenta.Enabled = True
                EstadoRadioButton(True)
        End Select
    End Sub

    ''' <summary>
    ''' Reloads the saved prices when the row changes, but unlike TDBGrid1 it does not adjust the
    ''' supplier controls.
    ''' </summary>
    Private Sub TDBGridBTN_RowColChange(ByVal sender As System.Object, ByVal e As C1.Win.C1TrueDBGrid.RowColChangeEventArgs) Handles TDBGridBTN.RowColChange
        If tablaRel.ToUpper() = "TARLINEAS" Then
            RecuperarDatosPrecios()

        End If
    End Sub

    ''' <summary>
    ''' Reloads the saved prices for TARLINEAS, then shows the supplier controls only when the
    ''' supplier button is checked.
    ''' </summary>
    Private Sub TDBGrid1_RowColChange_1(ByVal sender As System.Object, ByVal e As C1.Win.C1TrueDBGrid.RowColChangeEventArgs) Handles TDBGrid1.RowColChange
        Dim obj As Object

        If tablaRel.ToUpper = "TARLINEAS" Then
            RecuperarDatosPrecios()

        End If

        ' Runs after the reload because RecuperarDatosPrecios may change the checked button
        ' without raising Click, so the visibility is set here. This loop runs whatever the
        ' relation table is.
        For Each obj In GbCajasPrecios.Controls
            If TypeOf obj Is RadioButton Then

                If CType(obj, RadioButton).Checked = True Then
                    Dim variableOpcion As String = ""
                    variableOpcion = obj.Name.ToString.ToUpper
                    Select Case variableOpcion
                        Case "RBTNVENTA"
                            EstadoCajasProveedor(False)

                        Case "RBTNGENERICO"
                            EstadoCajasProveedor(False)

                        Case "RBTNPROVEEDOR"
                            EstadoCajasProveedor(True)

                    End Select
                End If
            End If
        Next


    End Sub

    ''' <summary>
    ''' Double-clicking the grid unlocks the inputs in the same way as the edit button.
    ''' </summary>
    Private Sub TDBGrid1_DoubleClick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TDBGrid1.DoubleClick
        tIncGenerico.Enabled = True
        tIncProveedor.Enabled = True
        tIncVenta.Enabled = True
        EstadoRadioButton(True)
    End Sub

    ''' <summary>
    ''' For TARCLIENTES it assigns the ordering number. For TARLINEAS it stores the checked option's
    ''' price and increment, locks the inputs and refreshes the grid.
    ''' </summary>
    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Select Case tablaRel.ToUpper
            Case "TARCLIENTES"
                ActualizarTarClientes()
            Case "TARLINEAS"
                If RbtnGenerico.Checked Then
                    Me.txttarlineas_12.Text = txtPrecioGenerico.Text
                    Me.txttarlineas_13.Text = tIncGenerico.Text
                ElseIf RbtnProveedor.Checked Then
                    Me.txttarlineas_12.Text = CDbl(Me.txtPrecioProveedor.Text)
                    Me.txttarlineas_13.Text = Me.tIncProveedor.Text
                ElseIf RbtnVenta.Checked Then
                    Me.txttarlineas_12.Text = txtPrecioVenta.Text
                    Me.txttarlineas_13.Text = tIncVenta.Text
                End If

                tIncGenerico.Enabled = False
                tIncProveedor.Enabled = False
                tIncVenta.Enabled = False
                EstadoRadioButton(False)

                RefrescarGrid()
        End Select


    End Sub

    ''' <summary>
    ''' Gives the same generic-option reset as TBtnNuevo_Click.
    ''' </summary>
    Private Sub btnNuevaRela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevaRela.Click
        Select Case tablaRel.ToUpper
            Case "TARLINEAS"
                AsignarYEstadoPrecioInicial()
        End Select
    End Sub

    ''' <summary>
    ''' Cancelling only disables the option buttons; the increment boxes keep their enabled state.
    ''' </summary>
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        EstadoRadioButton(False)
    End Sub

    'Orden de los clientes cargados en la tarifa
    '**********************************************
    Private Function OrdenUltimaFila() As DataTable
        ' Returns the ORDEN of the most recently created other client row (highest idTarClientes
        ' other than the current one), not the highest ORDEN. The table is empty when the current
        ' row is the only one. Errors go back to ActualizarTarClientes, which reports them.
        Dim tblPosibleOrden As New DataTable
        Try
            tblPosibleOrden = negFicha.EjecutarSelect(" SELECT TOP 1 ORDEN " & _
                                                          " FROM TARCLIENTES " & _
                                                          " WHERE (IDTARIFA = " & idTabla & ") AND " & _
                                                          " NOT (IDTARCLIENTES = " & idTablaRel & ")" & _
                                                          " ORDER BY idTarClientes DESC")

            Return tblPosibleOrden

        Catch ex As Exception
            Throw
        End Try

    End Function

    ''' <summary>
    ''' Writes the order to the current client row, then refreshes the grid so it shows the new
    ''' value.
    ''' </summary>
    Private Sub CadenaUpdate(ByVal vOrden As Integer)
        Try
            negFicha.EjecutarSQL(" UPDATE TARCLIENTES SET ORDEN = " & vOrden & "" & _
                              " WHERE (IDTARCLIENTES = " & idTablaRel & ")")
            RefrescarGrid()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CadenaUpdate", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Acts only when the order box holds 0. The next order is the last other row's ORDEN plus 1,
    ''' so a previous 3 gives 4, and a first row gets 0. Empty order text cannot be converted for
    ''' the comparison, so it ends in the Catch message.
    ''' </summary>
    Private Sub ActualizarTarClientes()
        Dim tblTarClientesOrden As New DataTable
        Dim vOrden As Integer
        Try
            If txttarclientes_4.Text = 0 Then
                tblTarClientesOrden = OrdenUltimaFila()

                'Si la tabla tiene filas 
                If tblTarClientesOrden.Rows.Count > 0 Then

                    'Rescata el numero (ultimo valor ingresado + 1)
                    vOrden = CInt(tblTarClientesOrden.Rows(0).Item(0)) + 1
                    CadenaUpdate(vOrden)
                Else
                    'Si viene vacia se asigna 0
                    vOrden = 0
                    CadenaUpdate(vOrden)
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "AztualizarTarClientes", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#Region "AYUDA"

    ''' <summary>
    ''' F1 opens a help topic. With the toolbar panel disabled, the topic depends on the selected
    ''' tab: 1802 for tarlineas, 1803 for tarclientes, and other tabs open nothing. With it enabled,
    ''' the general topic 1801 opens.
    ''' </summary>
    Private Sub Tarifa_F_General_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.F1 Then
            If KryptonPanelToolBarFicha.Enabled = False Then
                Select Case (Me.JTab.SelectedTab.Key).ToLower
                    Case "tarlineas"

                        Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "1802")
                        Exit Sub

                    Case "tarclientes"

                        Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "1803")
                        Exit Sub
                End Select
            Else
                Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "1801")
            End If
        End If

    End Sub

#End Region

#Region " Pestaña TarClientes "

    ''' <summary>
    ''' On the TARPRYGESTION tab, warns when the record has no linked clients. Exit Sub ends only
    ''' this handler and does not stop other handlers of the same click.
    ''' </summary>
    Private Sub TDBGridBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TDBGridBTN.Click
        Try
            If JTab.TabPages.Item(tablaRel).Key.ToString.ToUpper() = "TARPRYGESTION" Then
                Dim dtTempCliente As New DataTable
                dtTempCliente = negFicha.EjecutarSelect("SELECT idCliente FROM tarClientes WHERE idTarifa=" & idTabla)
                If dtTempCliente.Rows.Count < 1 Then
                    MessageBox.Show("No hay clientes asociados a esta tarifa, " & vbNewLine & "las obras que se cargan son de los clientes de la tarifa.", "Tarifa - Clientes obligatorios", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub

                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TDBGridBTN_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

#End Region

#Region " Bar Tban All material  "

    ''' <summary>
    ''' Opens the CMSMaterial context menu at the mouse position, given in screen coordinates.
    ''' </summary>
    Private Sub TbtnAllMaterial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbtnAllMaterial.Click
        Try
            CMSMaterial.Show(Cursor.Position)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TbtnAllMaterial_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

End Class
