' Fills, clears and defaults the header and line text boxes of the sales order form. The
' default-address routine loads one customer address into five header boxes. The search routine
' resets the line boxes, opens a search dialog and copies the chosen row's id and description
' back. The zero-filling routines put "0" into empty numeric boxes so later CDbl and CInt
' conversions don't fail on empty text, which is why CalcularDatosLinea calls
' AsignarValorDatosLinea before converting. Each routine catches its own errors and shows them in
' an information message box.
Imports CLPComboBox.ComboBoxEx
Imports NEGFichas.SubEntidad
Imports CLPTextBox.TextBoxEx
Imports NEGFichas.Entidades
Imports ComponentFactory.Krypton.Toolkit

Imports NEGFichas.FichaFinanciero
Imports NEGGeneral
Imports NEGGeneral.General
Imports NEGGeneral.FilDir

Imports PREFormFichaFinanciero.FormFichaFinanciero
Imports PREHerramientaBuscarAG.frmBuscar
Imports PREHerramientaBuscar.frmBuscar


Partial Public Class PedVenta_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    Private Sub EnlazarDomicilioPredeterminado()
        Dim Tabla As New DataTable
        Dim idCliente As New Object

        Try
            ' Runs only when text_3 holds a customer id. CLng throws on non-numeric text, and the
            ' catch below reports it.
            If text_3.Text <> "" Then
                ' Only addresses flagged Predeterminado = 1 with address type 5 match, and only
                ' the first returned row is used. Column order is id, Direccion, Poblacion,
                ' province description, CP, which the index reads below depend on.
                Tabla = NegFicha.EjecutarSelect(" SELECT        CliDomicilio.idCliDomicilio,        CliDomicilio.Direccion,       CliDomicilio.Poblacion,        TipProvincia.DesTipProvincia,        CliDomicilio.CP " & _
                "FROM        CliDomicilio LEFT OUTER JOIN        TipProvincia ON CliDomicilio.idTipProvincia = TipProvincia.idTipProvincia        LEFT OUTER JOIN TIPDOMICILIOCLIENTE ON CLIDOMICILIO.IDTIPDOMICILIOCLIENTE = TIPDOMICILIOCLIENTE.IDTIPDOMICILIOCLIENTE  WHERE        (CliDomicilio.idCliente = " & CLng(text_3.Text) & ") AND       (CliDomicilio.Predeterminado = 1) AND        (TIPDOMICILIOCLIENTE.IDTIPDOMICILIOCLIENTE=5) ", Global.NEGGeneral.General.tipoAcceso.Desarrollo)
                ' The five boxes are cleared before the row check, so a customer without a default
                ' address leaves them empty instead of keeping the previous customer's values.
                text_24.Text = ""
                text_25.Text = ""
                text_26.Text = ""
                text_27.Text = ""
                text_28.Text = ""
                If Tabla.Rows.Count > 0 Then
                    text_24.Text = Tabla.Rows(0).Item(0).ToString
                    text_25.Text = Tabla.Rows(0).Item(1).ToString
                    text_26.Text = Tabla.Rows(0).Item(2).ToString
                    ' The mapping follows the column indices, not box order: text_28 receives
                    ' column 4 (CP) and text_27 receives column 3 (province).
                    text_28.Text = Tabla.Rows(0).Item(4).ToString
                    text_27.Text = Tabla.Rows(0).Item(3).ToString

                Else
                    MessageBox.Show("El Cliente " & text_5.Text & vbCrLf & " no tiene ningún domicilio como predeterminado ", "Enlazar Domicilio Predeterminado", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EnlazarDomicilioPredeterminado", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the line before searching: _6 and _20 become "1", _21 is cleared, and both id boxes
    ''' _3 and _4 become "-1". Afterwards only the id box matching the searched table gets a real
    ''' value. "Material" is mapped to the tag "MaterialVenta" and the entity "MaterialVenta_PV";
    ''' any other name is used unchanged.
    ''' </summary>
    Private Sub BusquedaRadioButton(ByVal NombraTabla As String, ByVal sender As System.Object)
        Try
            txtpedventalinea_6.Text = "1"
            txtpedventalinea_20.Text = txtpedventalinea_6.Text
            txtpedventalinea_21.Text = ""
            txtpedventalinea_4.Text = "-1"
            txtpedventalinea_3.Text = "-1"
            txtpedventalinea_5.CbBuscarPosicion = 2
            If NombraTabla = "Material" Then
                BtnBusquedaEspecial.Tag = NombraTabla & "Venta"
                txtpedventalinea_5.CbBuscarEntidad = NombraTabla & "Venta_PV"

            Else
                BtnBusquedaEspecial.Tag = NombraTabla
                txtpedventalinea_5.CbBuscarEntidad = NombraTabla
            End If


            ' The dialog's tag comes from the sender, not from BtnBusquedaEspecial. A sender that
            ' is not a KryptonButton makes CType throw, and the catch reports it.
            Dim TAG As String = CType(sender, KryptonButton).Tag.ToString

            Dim cadenaTag As String = TAG.ToString

            ' The search procedure text is built from the entity, e.g. "PBuscar_MaterialVenta_PV
            ' 0, 0" when NombraTabla is "Material".
            Dim carga As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.SinTags, "PBuscar_" & txtpedventalinea_5.CbBuscarEntidad & " 0, 0", cadenaTag, tabla.ToString)
            carga.ShowDialog(Me)

            ' With no returned row, the id boxes keep "-1". Column 0 goes to _3 for Material and
            ' to _4 otherwise; column 2 fills _5 in both cases.
            If Not IsNothing(carga.FilaADevolver) Then
                If NombraTabla = "Material" Then
                    txtpedventalinea_3.Text = carga.FilaADevolver(0).ToString
                    txtpedventalinea_5.Text = carga.FilaADevolver(2).ToString
                Else
                    txtpedventalinea_4.Text = carga.FilaADevolver(0).ToString
                    txtpedventalinea_5.Text = carga.FilaADevolver(2).ToString
                End If
            End If
            ' A form shown with ShowDialog is not disposed on close, so it is released here after
            ' its result has been read.
            carga.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BusquedaRadioButton", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub LimpiarCajasCabecera()
        Try
            For Each Ctrl As Object In SplitContainer4.Panel2.Controls
                If TypeOf (Ctrl) Is CLPTextBox.TextBoxEx Then
                    ' Clears only direct children of Panel2 that are search-linked (position >= 0
                    ' and a non-empty entity) and of normal text type. "CfgContador" boxes are
                    ' excluded, so the counter values survive. Controls nested inside other
                    ' containers in Panel2 are not visited.
                    If CType(Ctrl, CLPTextBox.TextBoxEx).CbBuscarPosicion >= 0 And Not CType(Ctrl, CLPTextBox.TextBoxEx).CbBuscarEntidad = "CfgContador" And CType(Ctrl, CLPTextBox.TextBoxEx).CbTipoTexto = CLPTextBox.TipTexto.Normal And CType(Ctrl, CLPTextBox.TextBoxEx).CbBuscarEntidad <> "" Then
                        CType(Ctrl, CLPTextBox.TextBoxEx).Text = ""
                    End If
                End If
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "LimpiarCajasCabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub ComprobarContador()

        Try
            'Comprobar contadores
            If CInt(estadoPrincipal) = 1 Then 'Se puede permitir modificaciones
                ' The counter check runs only when estadoPrincipal is 1. Copying text_1 and
                ' text_20 into NumOficial and idCfgContador happens in every state.
                NegFicha.ComprobarContadorPredefinido(text_1, text_20, text_32, idCfgCampo, Me.tabla)
            End If

            'Asignar numerador principal
            NumOficial = text_1.Text
            ' An empty or non-numeric text_20 makes CInt throw, which leaves idCfgContador
            ' unchanged and shows the message.
            idCfgContador = CInt(text_20.Text)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Comprobar Contador", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Puts "0" into empty line amount boxes so CalcularDatosLinea and later conversions can parse
    ''' them.
    ''' </summary>
    Private Sub AsignarValorDatosLinea()
        Try
            If txtpedventalinea_6.Text = "" Then
                txtpedventalinea_6.Text = "0"
            End If
            If txtpedventalinea_7.Text = "" Then
                txtpedventalinea_7.Text = "0"
            End If
            If txtpedventalinea_8.Text = "" Then
                txtpedventalinea_8.Text = "0"
            End If
            If txtpedventalinea_9.Text = "" Then
                txtpedventalinea_9.Text = "0"
            End If
            If txtpedventalinea_10.Text = "" Then
                txtpedventalinea_10.Text = "0"
            End If
            If txtpedventalinea_12.Text = "" Then
                txtpedventalinea_12.Text = "0"
            End If
            If txtpedventalinea_13.Text = "" Then
                txtpedventalinea_13.Text = "0"
            End If
            If txtpedventalinea_25.Text = "" Then
                txtpedventalinea_25.Text = "0"
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "AsignarValorDatosLinea", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub CalcularDatosLinea()
        Dim dtLinea As New DataTable

        Try
            AsignarValorDatosLinea()
            ' A box holding only "-" (a negative number still being typed) skips the calculation,
            ' because CDbl("-") would throw.
            If txtpedventalinea_6.Text <> "-" And txtpedventalinea_25.Text <> "-" Then
                ' Chooses the first argument for the calculation. Example with _6 = "3" and _25 =
                ' "5": for billable concepts the call uses 3 and then _25 becomes "3"; when PPUI
                ' is True it uses 5; otherwise it uses 3. The other arguments are _7 and _9 in
                ' every case.
                If RadioButConceptosFacturables.Checked = True Then
                    dtLinea = negFichaFinanciero.CalcularLineaFinanciero(CDbl(txtpedventalinea_6.Text), _
                                                                         CDbl(txtpedventalinea_7.Text), _
                                                                         CDbl(txtpedventalinea_9.Text), NEGEntidad)
                    txtpedventalinea_25.Text = txtpedventalinea_6.Text

                ElseIf PPUI = True Then
                    dtLinea = negFichaFinanciero.CalcularLineaFinanciero(CDbl(txtpedventalinea_25.Text), _
                                                                         CDbl(txtpedventalinea_7.Text), _
                                                                         CDbl(txtpedventalinea_9.Text), NEGEntidad)

                Else
                    dtLinea = negFichaFinanciero.CalcularLineaFinanciero(CDbl(txtpedventalinea_6.Text), _
                                                                         CDbl(txtpedventalinea_7.Text), _
                                                                         CDbl(txtpedventalinea_9.Text), NEGEntidad)
                End If

                ' The result columns are read by name from the first row, so the returned table
                ' must contain at least one row with SUBTOTAL, DESCEUROS and TOTALLINEA.
                txtpedventalinea_8.Text = dtLinea.Rows(0).Item("SUBTOTAL").ToString
                txtpedventalinea_10.Text = dtLinea.Rows(0).Item("DESCEUROS").ToString
                txtpedventalinea_13.Text = dtLinea.Rows(0).Item("TOTALLINEA").ToString
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CalcularDatosLinea", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Only the header boxes tested here are defaulted to "0"; every other header box keeps
    ''' whatever text it has, even when empty.
    ''' </summary>
    Private Sub AsignarValorCajasCabecera()
        Try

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
            If text_22.Text = "" Then
                text_22.Text = "0"
            End If
            If text_23.Text = "" Then
                text_23.Text = "0"
            End If
            If text_31.Text = "" Then
                text_31.Text = "0"
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "AsignarValorCajasCabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class
