' Runs the header of a quote form. It locks or unlocks the form from the selected state, fills
' header boxes from modal search dialogs for client, address, staff and counter, validates the
' line tab, and recalculates the header totals. Modificable is set by comprobarEstado and then
' checked by the client, address and counter searches before they do anything. CanMenSer is filled
' by comprobarCantPteServir and read straight afterwards in validarDatosTab. Every header
' recalculation goes through CalculoDatosCabecera, which first turns empty amount boxes into "0"
' so that the calculation never gets an empty string.
Imports System.Data
Imports System.Windows.Forms
Imports CLPTextBox
Imports NEGGeneralAdvGrid
Imports PREFormFichaFinanciero
Imports NEGFichas
Imports NEGGeneral
Imports ComponentFactory.Krypton.Toolkit
Imports PREHerramientaBuscarAG
Imports PREHerramientaBuscar


Namespace PREPresupuesto
Partial Public Class Presupuesto_F_General
    Inherits FormFichaFinanciero

    ''' <summary>
    ''' Starts False, so the guarded searches refuse to act until comprobarEstado runs in Load and
    ''' finds an editable state.
    ''' </summary>
    Private Modificable As Boolean
    ''' <summary>
    ''' Read in Load only after comprobarParametros has run. When it is False, the internal quantity
    ''' box of the line tab is switched to plain text.
    ''' </summary>
    Private PPUI As Boolean

    'Para comprobar la cantidad ya servida antes de modificar cantidad
    Private CanMenSer As Boolean


    ''' <summary>
    ''' Writes "0" into each listed header box whose text is exactly empty. Boxes holding spaces or
    ''' any other text are left as they are, so "" becomes "0" while "12,5" stays "12,5". It covers
    ''' both the boxes CalculoDatosCabecera passes in and the ones it fills. An exception is only
    ''' shown in a message box and is not rethrown.
    ''' </summary>
    Private Sub AsignarValorCajasCabecera()

        Try
            'Empiezo validando los textBox
            If text_9.Text = "" Then
                text_9.Text = "0"
            End If
            If text_10.Text = "" Then
                text_10.Text = "0"
            End If
            If text_11.Text = "" Then
                text_11.Text = "0"
            End If
            If text_12.Text = "" Then
                text_12.Text = "0"
            End If
            If text_14.Text = "" Then
                text_14.Text = "0"
            End If
            If text_15.Text = "" Then
                text_15.Text = "0"
            End If
            If text_16.Text = "" Then
                text_16.Text = "0"
            End If
            If text_17.Text = "" Then
                text_17.Text = "0"
            End If

            If text_19.Text = "" Then
                text_19.Text = "0"
            End If
            If text_18.Text = "" Then
                text_18.Text = "0"
            End If
            If text_27.Text = "" Then
                text_27.Text = "0"
            End If
            If text_28.Text = "" Then
                text_28.Text = "0"
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "AsignarValorCajasCabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub


    ''' <summary>
    ''' Does nothing until FormularioCargado is set, so changes made while the form is still loading
    ''' do not trigger a calculation. It sums the PreLinea rows for the current idTabla and
    ''' normalises the empty boxes. It then passes that sum with text_10, text_15, text_17, text_27
    ''' and the third column of text_13's selected item to CalcularCabeceraFinanciero. Eight boxes
    ''' are filled by column name from the first returned row. If no row comes back, Rows(0) throws,
    ''' the message is shown, and the boxes keep their old values.
    ''' </summary>
    Private Sub CalculoDatosCabecera()
        Dim dtDatosPPto As New DataTable
        Dim dblSumatorioLineas As Double
        Try

            If FormularioCargado Then
                dblSumatorioLineas = negFichaFinanciero.CalcularSubTotalFactura("Presupuesto", "PreLinea", idTabla)

                AsignarValorCajasCabecera()
                dtDatosPPto = negFichaFinanciero.CalcularCabeceraFinanciero(dblSumatorioLineas, text_10.Text, text_13.SelectedItem(2), text_15.Text, text_17.Text, text_27.Text)

                text_9.Text = dtDatosPPto.Rows(0).Item("SUBTOTAL").ToString()
                text_11.Text = dtDatosPPto.Rows(0).Item("DESCEUROS").ToString()
                text_28.Text = dtDatosPPto.Rows(0).Item("PROPAGOEUROS").ToString()
                text_12.Text = dtDatosPPto.Rows(0).Item("BASEIMPONIBLE").ToString()
                text_14.Text = dtDatosPPto.Rows(0).Item("IVAEUROS").ToString()
                text_18.Text = dtDatosPPto.Rows(0).Item("RFEUROS").ToString()
                text_16.Text = dtDatosPPto.Rows(0).Item("REEUROS").ToString()
                text_19.Text = dtDatosPPto.Rows(0).Item("TOTALCAB").ToString()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CalculoDatosCabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Runs each time the form becomes active, not just once, so UsuarioAutomatico and
    ''' comprobarAnexo repeat on every return to this form.
    ''' </summary>
    Private Sub PRESUPUESTO_F_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Try
            ' VB's And evaluates both sides, so ultimoBoton.Name is read even when
            ' abiertoDesdeBusqueda is False. If reading it throws, the catch below shows the
            ' message and the two calls after it are skipped.
            If abiertoDesdeBusqueda And Not ultimoBoton.Name = "" Then
                abiertoDesdeBusqueda = False
            End If
            UsuarioAutomatico()

            comprobarAnexo()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "PRESUPUESTO_F_General_Activated", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    ''' <summary>
    ''' The order matters. The counter is checked first, and its number and id are then copied into
    ''' NumOficial and idCfgContador for the report. The edit state is applied before the
    ''' client-specific box types, and comprobarParametros must run before PPUI is read.
    ''' </summary>
    Private Sub Presupuesto_F_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ComprobarContador()
            'Empiezo guardando el contador:
            NumOficial = text_1.Text
            idCfgContador = text_20.Text

            If text_7.Text = "" Then
                text_32.Text = ""
            End If
            If text_29.Text = "" Then
                text_29.Text = "1"
            End If

            'Haces una primera comprobación para saber si es editable o no.
            'No es, esperar para ver si se abre en el boton buscar
            comprobarEstado()

            ' comprobarTextoEditable converts text_2 with CInt, so it is only called when a client
            ' id is present.
            If Not text_2.Text = "" Then
                comprobarTextoEditable()
            End If


            comprobarParametros()

            If PPUI = False Then
                txtprelinea_20.CbTipoTexto = TipTexto.Normal
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    'Funcion para comprobar si el estado del presupuesto habilita o no a poder editarlo. 
    Private Sub comprobarEstado()
        ' Reads the third column of the selected state item. False locks the header boxes and the
        ' New, Edit and Delete toolbar buttons and clears Modificable. True reverses all of that.
        ' This method has no Try block, so an exception reaches the caller.
        Dim estadoModificable As Object
        estadoModificable = text_5.SelectedItem(2)

        If estadoModificable = False Then
            Me.Modificable = False
            'Se va a bloquear todo
            text_1.Enabled = False
            text_21.Enabled = False
            text_30.Enabled = False
            text_6.Enabled = False
            text_8.Enabled = False
            TBtnNuevo.Enabled = False
            TBtnEditar.Enabled = False
            TBtnEliminar.Enabled = False
        ElseIf estadoModificable = True Then
            Me.Modificable = True
            text_1.Enabled = True
            text_21.Enabled = True
            text_30.Enabled = True
            text_6.Enabled = True
            text_8.Enabled = True
            TBtnEditar.Enabled = True
            TBtnEliminar.Enabled = True
            TBtnNuevo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Re-applies the lock on every state change, so picking a non-editable state immediately
    ''' blocks the searches guarded by Modificable.
    ''' </summary>
    Private Sub text_5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_5.SelectedIndexChanged
        'Cada vez que cambia el estado hay que comprobar si es modificable, para bloquear los textbox
        comprobarEstado()

    End Sub

    ''' <summary>
    ''' tablaRel is upper-cased before the Select, so the PRELINEA tab matches in any letter case.
    ''' Other tabs do nothing here.
    ''' </summary>
    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click

        Try
            Select Case tablaRel.toUpper.ToString
                Case "PRELINEA"
                    CalculoDatosCabecera()
                Case Else
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnAceptar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Collects every failed check into one message instead of stopping at the first. Only the
    ''' PRELINEA tab has checks, so other tabs pass as long as nothing throws. Ret starts False, so
    ''' an exception makes the method return False after showing the message.
    ''' </summary>
    Public Overrides Function validarDatosTab() As Boolean
        Dim sMsg As String = "Para poder continuar debe comprobar la siguiente información: " & vbNewLine & vbNewLine
        Dim Ret As Boolean
        Dim Validado As Boolean = True
        Dim dblSuma As Double
        Try
            'Ahora depende de la tabla relaciona hago unas validaciones u otras:
            Select Case tablaRel.toUpper.ToString
                Case "PRELINEA"
                    If txtprelinea_5.Text = "" Then
                        sMsg = sMsg + "   - La linea ha de asignarse a un material o a un concepto facturable." & vbNewLine
                        Validado = False
                    End If
                    ' A value of just "-" counts as a missing quantity, while a real negative
                    ' number such as "-3" passes.
                    If txtprelinea_6.Text = "-" Then
                        sMsg = sMsg + "   - La cantidad de venta (C.V.) ha de tener un valor, ya sea positivo o negativo." & vbNewLine
                        Validado = False
                    Else
                        'Comprobamos que la suma de cantidad productor más cantidad subalquilada sea igual a cantidad de venta.
                        If txtprelinea_19.Text = "" Then
                            ' Empty boxes become "0" before CDbl, so with 18 = "3" and 19 = "" the
                            ' sum is 3. Non-numeric text makes CDbl throw, and the method then
                            ' returns False.
                            txtprelinea_19.Text = "0"
                        End If
                        If txtprelinea_18.Text = "" Then
                            txtprelinea_18.Text = "0"
                        End If
                        dblSuma = CDbl(txtprelinea_18.Text) + CDbl(txtprelinea_19.Text)
                        If Not txtprelinea_6.Text = dblSuma.ToString Then
                            'Pasaría a quedar en las cantiades productor y subcontrata
                        End If
                    End If
                    If txtprelinea_20.Text = "-" Then
                        sMsg = sMsg + "   - La cantidad de interna (C.I.) ha de tener un valor, ya sea positivo o negativo." & vbNewLine
                        Validado = False
                    End If

                    ' comprobarCantPteServir must run first because it sets the CanMenSer flag
                    ' checked on the next line.
                    comprobarCantPteServir()
                    If CanMenSer = True Then
                        sMsg = sMsg + "   - No se puede modificar la cantidad a un valor inferior de la cantidad ya servida." & vbNewLine
                        Validado = False
                    End If

                Case Else
            End Select

            If Not Validado Then
                MessageBox.Show(sMsg, "Validar información", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                ' The line and header are recalculated only when every check passed, with the line
                ' done before the header.
                If tablaRel.toUpper.ToString = "PRELINEA" Then
                    CalcularDatosLinea()
                    CalculoDatosCabecera()
                End If


            End If
            Ret = Validado
        Catch ex As Exception
            MessageBox.Show(ex.Message, "validarDatosTab", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return Ret
    End Function

    ''' <summary>
    ''' Even though nothing is saved, the PRELINEA tab still recalculates the header so its totals
    ''' match the stored lines.
    ''' </summary>
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Try
            Select Case tablaRel.ToUpper.ToString
                Case "PRELINEA"
                    'aunque no guardemos debemos llamar a los campos calculados.
                    CalculoDatosCabecera()
                Case Else
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnCancelar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Needs an editable state and a client in text_2. The client id is put into the procedure call
    ''' with CInt, so non-numeric text throws and ends in the message box. The first five columns of
    ''' the chosen row fill text_22 to text_26 in order. Closing the dialog without a row leaves
    ''' them unchanged.
    ''' </summary>
    Private Sub BtnBuscarCliDomicilio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarCliDomicilio.Click
        'Lo primero preguntar que hay datos en text_2, es decir, que haya cliente.
        Try
            If Modificable Then
                If text_2.Text = "" Then
                    MessageBox.Show("Ha de seleccionar un cliente antes de escoger un domicilio.", "Selección Domicilio", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    Dim frm As New PREHerramientaBuscarAG.frmBuscar(1, "PBuscar_clidomicilioespecial " & CInt(text_2.Text) & ", 'Domicilio'", "Buscar Domicilio Cliente", tabla.ToString)
                    frm.ShowDialog(Me)

                    'Si se devuelve una fila rellenar los datos 
                    If Not IsNothing(frm.FilaADevolver) Then
                        text_22.Text = frm.FilaADevolver.Item(0).ToString
                        text_23.Text = frm.FilaADevolver.Item(1).ToString
                        text_24.Text = frm.FilaADevolver.Item(2).ToString
                        text_25.Text = frm.FilaADevolver.Item(3).ToString
                        text_26.Text = frm.FilaADevolver.Item(4).ToString
                    End If
                End If
            Else
                'Si el estado del presupuesto no es editable se avisa de ello.
                MessageBox.Show("El estado actual del presupuesto no permite editarlo.", "NO EDITABLE", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarCliDomicilio_Click_1", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Unlike the client, address and counter searches, this one does not check Modificable. The
    ''' first four columns of the chosen row go into the staff boxes by position.
    ''' </summary>
    Private Sub BusquedaPersonal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscarPersonal.Click

        Try
            Dim frm As New PREHerramientaBuscarAG.frmBuscar(0, "Personal", "Buscar Personal", tabla.ToString)
            frm.ShowDialog(Me)
            'Si se devuelve una fila rellenar los datos 
            If Not IsNothing(frm.FilaADevolver) Then
                txtprepersonal_2.Text = frm.FilaADevolver.Item(0).ToString
                personal_1.Text = frm.FilaADevolver.Item(1).ToString
                personal_2.Text = frm.FilaADevolver.Item(2).ToString
                personal_3.Text = frm.FilaADevolver.Item(3).ToString

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BusquedaPersonal_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The header boxes are cleared before the dialog opens, so cancelling still leaves them empty.
    ''' The recalculation at the end runs whether or not a client was picked.
    ''' </summary>
    Private Sub BusquedaCliente_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscarCliente.Click
        Dim dtFormaCondPago As New DataTable
        Try
            'Lo primero que hubiera que hacer es poder escoger un cliente activo.
            If Modificable Then
                LimpiarCajasCabecera()
                Dim frm As New PREHerramientaBuscarAG.frmBuscar(1, "PBuscar_clienteActivo 0, 'Cliente'", "Buscar Cliente", tabla.ToString)
                frm.ShowDialog(Me)
                'Si se devuelve una fila rellenar los datos 
                If Not IsNothing(frm.FilaADevolver) Then
                    text_2.Text = frm.FilaADevolver.Item(0).ToString
                    text_3.Text = frm.FilaADevolver.Item(1).ToString
                    text_4.Text = frm.FilaADevolver.Item(2).ToString

                    If Not text_2.Text = "" Then
                        dtFormaCondPago = negFichaFinanciero.EnlazarFormaCondicionPago(CInt(text_2.Text))

                        If dtFormaCondPago.Rows.Count > 0 Then

                            ' Columns are read by position: 0 to text_6, 1 to text_32, 2 (D.P.P.) to
                            ' text_27, 3 (R.F.) to text_17, 4 to text_13 and 5 to text_7. Reordering the
                            ' result of EnlazarFormaCondicionPago shifts every box.
                            text_6.SelectedValue = dtFormaCondPago.Rows(0).Item(0)
                            text_32.Text = dtFormaCondPago.Rows(0).Item(1).ToString

                            text_17.Text = dtFormaCondPago.Rows(0).Item(3).ToString
                            text_27.Text = dtFormaCondPago.Rows(0).Item(2).ToString
                            ' Defaults to "0" so a DBNull in column 5 never leaves the previous
                            ' client's value in the box.
                            text_7.Text = "0"
                            If dtFormaCondPago.Rows(0).Item(5) IsNot DBNull.Value Then
                                text_7.Text = dtFormaCondPago.Rows(0).Item(5).ToString
                            End If

                            text_13.SelectedValue = dtFormaCondPago.Rows(0).Item(4).ToString
                            ' Runs only when a payment-condition row exists, after the payment
                            ' values are set.
                            EnlazarDomicilioPredeterminado()

                        End If
                        ' Runs whether or not payment conditions were found, so the box types
                        ' always follow the newly chosen client.
                        comprobarTextoEditable()

                    End If


                End If

                CalculoDatosCabecera()
            Else
                'Si el estado del presupuesto no es editable se avisa de ello.
                MessageBox.Show("El estado actual del presupuesto no permite editarlo.", "NO EDITABLE", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BusquedaCliente_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub

    ''' <summary>
    ''' Looks up the client by the id in text_2. When its TextoEditable column is true, the name and
    ''' address boxes become address-type text, the address search is disabled and the NIF button is
    ''' enabled. Otherwise all three are reversed. If no client row is found, the controls are left
    ''' as they are. There is no Try block, so a non-numeric id or a DBNull in TextoEditable throws
    ''' to the caller.
    ''' </summary>
    Private Sub comprobarTextoEditable()
        Dim DtSQL As New DataTable
        DtSQL = ngSQL.EjecutarSelect("SELECT * FROM CLIENTE WHERE idCliente=" & CInt(text_2.Text), NEGGeneralAdvGrid.Grid.tipoAcceso.edicion)
        If DtSQL.Rows.Count > 0 Then
            If CBool(DtSQL.Rows(0).Item("TextoEditable")) Then
                ' Si el texto del cliente es editable se podran editar las direcciones y los nifs
                text_4.CbTipoTexto = TipTexto.Direccion
                BtnBuscarCliDomicilio.Enabled = False
                text_23.CbTipoTexto = TipTexto.Direccion
                text_24.CbTipoTexto = TipTexto.Direccion
                text_26.CbTipoTexto = TipTexto.Direccion
                BtnNIFCliVarios.Enabled = True
            Else
                text_4.CbTipoTexto = TipTexto.Normal
                BtnBuscarCliDomicilio.Enabled = True
                text_23.CbTipoTexto = TipTexto.Normal
                text_24.CbTipoTexto = TipTexto.Normal
                text_26.CbTipoTexto = TipTexto.Normal
                BtnNIFCliVarios.Enabled = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Stores the table name in casoBusqueda before opening the window. The host container is
    ''' chosen from the button's parent type: a splitter panel gives SplitContainer4, and a tab page
    ''' gives JTab. The relation table, the user's security table and the user id are passed along.
    ''' For any other parent, Nothing is passed to AbrirVentana.
    ''' </summary>
    Public Sub LanzarVentanaBusqueda(ByVal nombretabla As String, ByVal boton As ComponentFactory.Krypton.Toolkit.KryptonButton)
        casoBusqueda = nombretabla

        Dim frm As PREHerramientaBuscar.FRMBuscar
        If TypeOf boton.Parent Is System.Windows.Forms.SplitterPanel Then
            frm = New PREHerramientaBuscar.FRMBuscar(nombretabla, SplitContainer4, tablaRel, dtSeguridadUsuarioFicha, idUsuario)
        ElseIf TypeOf boton.Parent Is Janus.Windows.UI.Tab.UITabPage Then
            frm = New PREHerramientaBuscar.FRMBuscar(nombretabla, Me.JTab, tablaRel, dtSeguridadUsuarioFicha, idUsuario)

        Else
            frm = Nothing
        End If
        NegGeneral.AbrirVentana(frm, Me, 1)

    End Sub

    ''' <summary>
    ''' Lists only the counters for idCfgCampo. After a pick, text_1 gets a new number generated
    ''' from the chosen counter id and table. NumOficial and idCfgContador are then updated the same
    ''' way as in Load, so the report follows the new counter.
    ''' </summary>
    Private Sub BtnBuscarCfgContador_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarCfgContador.Click

        Try
            If Modificable Then
                Dim frm As New PREHerramientaBuscarAG.frmBuscar(1, "PBuscar_cfgcontador_especifico " & idCfgCampo & ", 'Contador'", "Buscar Contador", tabla.ToString)
                frm.ShowDialog(Me)
                'Si se devuelve una fila rellenar los datos 

                If Not IsNothing(frm.FilaADevolver) Then
                    text_20.Text = frm.FilaADevolver.Item(0).ToString
                    text_33.Text = frm.FilaADevolver.Item(1).ToString

                    'Y esto sería un poco más complicado, para hacer un mix.
                    'Primero comprobar si el titulo contador y el orden se refieren al mismo campo.
                    text_1.Text = NegFicha.Contador(CInt(text_20.Text), tabla)

                    'Esto lo hacemos para generar informe
                    NumOficial = text_1.Text
                    idCfgContador = text_20.Text
                End If

            Else
                'Si el estado del presupuesto no es editable se avisa de ello.
                MessageBox.Show("El estado actual del presupuesto no permite editarlo.", "NO EDITABLE", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarCfgContador_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Keeps NumOficial equal to text_1 after each key release, so a number typed by hand reaches
    ''' the report.
    ''' </summary>
    Private Sub text_1_KeyUp1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles text_1.KeyUp
        Try
            'Esto lo hacemos para generar informe
            NumOficial = text_1.Text
        Catch ex As Exception
            MessageBox.Show(ex.Message, "text_1_KeyUp1", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
End Class
End Namespace
