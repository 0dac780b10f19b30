Partial Public Class FaVenta_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    Private EstadoGBFactor As Boolean
    Private ContadorActivo As Boolean

#Region " Procedimientos "

    ' Rellena cada caja de la ficha cuya entidad de búsqueda es la indicada con la columna de su
    ' posición en la fila elegida.
    Private Sub RellenarCajasBusqueda(ByVal contenedor As Control, ByVal entidad As String, ByVal fila As DataRow)
        ' Walks the control tree depth-first, so a box is reached wherever it sits: directly on
        ' the form, or inside a panel, group box or split container.
        For Each ctrl As Control In contenedor.Controls
            If TypeOf ctrl Is CLPTextBox.TextBoxEx Then
                Dim caja As CLPTextBox.TextBoxEx = CType(ctrl, CLPTextBox.TextBoxEx)
                ' The entity is compared without regard to case, so "MTRTALLA" matches a box set
                ' to "mtrtalla". The position must lie inside the row's columns. A box with
                ' position 4 against a three-column row is skipped rather than throwing
                ' IndexOutOfRange.
                If caja.CbBuscarEntidad IsNot Nothing AndAlso caja.CbBuscarEntidad.ToUpper = entidad.ToUpper AndAlso caja.CbBuscarPosicion >= 0 AndAlso caja.CbBuscarPosicion < fila.Table.Columns.Count Then
                    ' For a box with position 1 and a row ("7", "XL", "Talla grande"), the box
                    ' gets "XL". A DBNull cell becomes an empty string through ToString.
                    caja.Text = fila(caja.CbBuscarPosicion).ToString()
                End If
            End If
            ' Recursion into children happens for every control, including a TextBoxEx that has
            ' children of its own.
            If ctrl.HasChildren Then RellenarCajasBusqueda(ctrl, entidad, fila)
        Next
    End Sub

    'llamadas a ventana de búsqueda: el Tag del botón da el procedimiento PBuscar_<Tag>
    Private Function LanzarVentanaBusquedaAG(ByVal pNameBoton As ComponentFactory.Krypton.Toolkit.KryptonButton, ByVal pidCaso As Integer, ByVal pCaso As String, ByVal pTitulo As String) As Boolean
        Try
            ' The procedure text is built from the button's Tag. A Tag of "Cliente" gives
            ' "PBuscar_Cliente @idCaso, @Caso", whose two parameters are filled by name just
            ' below. A button without a Tag throws here, and the Catch reports it.
            Dim formuBusqueda As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Procedimiento, "PBuscar_" & pNameBoton.Tag.ToString & " @idCaso, @Caso", pTitulo, tabla)
            formuBusqueda.Parametros("idCaso") = pidCaso
            formuBusqueda.Parametros("Caso") = pCaso
            formuBusqueda.ShowDialog(Me)
            ' FilaADevolver stays Nothing when the dialog closes without a pick. In that case the
            ' function falls through and returns False.
            If formuBusqueda.FilaADevolver IsNot Nothing Then
                ' The same Tag serves as the entity name that picks which boxes receive the row.
                ' The button's Tag and the boxes' CbBuscarEntidad must therefore agree, or the row
                ' is silently dropped.
                RellenarCajasBusqueda(Me, pNameBoton.Tag.ToString, formuBusqueda.FilaADevolver)
                Return True
            End If
        Catch ex As Exception
            ' Any error is only shown. Callers then receive False, the same value as a cancelled
            ' search, so they cannot tell the two apart.
            MessageBox.Show(ex.Message, "LanzarVentanaBusquedaAG", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return False
    End Function

    ' Las búsquedas que dependen del cliente lo piden antes.
    Private Function ClienteSeleccionado(ByVal titulo As String) As Boolean
        ' text_3 holds the client id that callers pass through CInt. Only emptiness is checked
        ' here, so non-numeric text passes and the caller's CInt throws into its own Catch.
        If text_3.Text = "" Then
            MessageBox.Show("Seleccione antes un cliente.", titulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If
        Return True
    End Function

    ' Forma y condición de pago, IVA y banco predeterminados del cliente.
    Private Sub EnlazarFormaCondicionPago()
        Try
            ' The result columns are read by position 0 to 5. The query's column order fixes which
            ' box gets what, for example item 4 going to the text_19 combo.
            Dim dt As DataTable = NegFichaFin.EnlazarFormaCondicionPago(CInt(text_3.Text))
            If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
                ' The combos are set through SelectedValue, so the value must match a key already
                ' loaded in the combo, otherwise the selection does not take.
                text_13.SelectedValue = dt.Rows(0).Item(0)
                text_38.Text = dt.Rows(0).Item(1).ToString
                text_29.Text = dt.Rows(0).Item(2).ToString
                text_23.Text = dt.Rows(0).Item(3).ToString
                text_19.SelectedValue = dt.Rows(0).Item(4)
                text_14.Text = dt.Rows(0).Item(5).ToString
            End If
            ' The bank lookup runs independently of the payment lookup. An empty first table still
            ' lets text_28 and text_40 be filled.
            Dim dtBanco As DataTable = NegFichaFin.BuscarBancoPredeterminado(CInt(text_3.Text))
            If dtBanco IsNot Nothing AndAlso dtBanco.Rows.Count > 0 Then
                text_28.Text = dtBanco.Rows(0).Item(0).ToString
                text_40.Text = dtBanco.Rows(0).Item(1).ToString
            End If
        Catch ex As Exception
            ' A failure in either lookup stops the rest of this method. The boxes filled before
            ' the error keep their new values.
            MessageBox.Show(ex.Message, "EnlazarFormaCondicionPago", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#Region " Eventos "

    Private Sub FaVenta_F_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' The "Error" column is added only when the table has no columns. A second Load
            ' therefore does not try to add a duplicate column name, which DataTable would reject.
            If dterror.Columns.Count = 0 Then dterror.Columns.Add("Error")
            comprobarEspecifico()
            ' ComprobarContador runs after comprobarEspecifico. It fills the default counter for a
            ' new invoice and warns when there is still no official number.
            ComprobarContador()
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnBuscarCliente_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscarCliente.Click
        Try
            ' The header search boxes are cleared before the dialog opens. Cancelling the search
            ' therefore leaves those boxes empty rather than restoring the previous client's
            ' values.
            LimpiarCajasCabecera()
            ' ultimoBoton keeps the clicked button. It is passed on as the KryptonButton whose Tag
            ' names the search.
            ultimoBoton = sender
            ' The follow-up loads run only when a row was picked and it put a client id into
            ' text_3.
            If LanzarVentanaBusquedaAG(ultimoBoton, 0, "GENERAL", "Buscar Cliente") AndAlso text_3.Text <> "" Then
                ' dterror is emptied first, so the messages shown below come only from this
                ' client's three loads.
                dterror.Rows.Clear()
                EnlazarDomicilioPredeterminado()
                DiaDePago()
                EnlazarFormaCondicionPago()
                ' Each row collected in dterror during the three loads is shown in its own dialog,
                ' one after another. This happens before the header totals are recalculated.
                For Each fila As DataRow In dterror.Rows
                    MessageBox.Show(fila(0).ToString, "Comprobar Datos Cliente", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Next
                ' Recalculated after the payment and VAT data are in place, because those boxes
                ' feed the header totals.
                CalculoDatosCabecera()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarCliente_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnBuscarclidomiciliofact_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscarclidomiciliofact.Click
        Try
            If Not ClienteSeleccionado("Buscar Domicilio") Then Exit Sub
            ' idCaso carries the client id and Caso the text "0". The search procedure named by
            ' the button's Tag therefore receives the selected client.
            LanzarVentanaBusquedaAG(CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton), CInt(text_3.Text), "0", "Buscar Domicilio Facturación")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarclidomiciliofact_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnBuscarCliBanco_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscarCliBanco.Click
        Try
            If Not ClienteSeleccionado("Selección Banco") Then Exit Sub
            ' Same client filter as the address search, but with Caso "GENERAL".
            LanzarVentanaBusquedaAG(CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton), CInt(text_3.Text), "GENERAL", "Buscar Banco Cliente")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarCliBanco_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ' Líneas de albarán de venta del cliente de la factura.
    Private Sub BtnBuscarAlVenta_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscarAlVenta.Click
        Try
            If Not ClienteSeleccionado("Buscar Albarán") Then Exit Sub
            ' The selected client's id limits the search through idCaso, with Caso "0".
            LanzarVentanaBusquedaAG(CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton), CInt(text_3.Text), "0", "Buscar Línea de Albarán")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarAlVenta_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnBuscarPry_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscarPry.Click
        Try
            ' The project search needs no client. idCaso is 0 and Caso is empty, so it can run
            ' before a client is chosen.
            LanzarVentanaBusquedaAG(CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton), 0, "", "Seleccione Proyecto / Obra")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarPry_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub btnbuscarpersonal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbuscarpersonal.Click
        Try
            ' A fixed procedure name with no parameters. Its columns 0 and 1 go straight to two
            ' named boxes instead of through RellenarCajasBusqueda.
            Dim buscarFrm As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Procedimiento, "PBuscar_personalActivo ", "Buscar Personal", tabla.ToString)
            buscarFrm.ShowDialog(Me)
            If Not IsNothing(buscarFrm.FilaADevolver) Then
                txtfaventaanexo_7.Text = buscarFrm.FilaADevolver(0).ToString
                personal_1.Text = buscarFrm.FilaADevolver(1).ToString
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnbuscarpersonal_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnBuscarCfgContador_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarCfgContador.Click
        Try
            ' idCfgCampo is concatenated into the call text. A value of 5 gives
            ' "PBuscar_cfgcontador_especifico 5, 'Contador'".
            Dim frm As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Procedimiento, "PBuscar_cfgcontador_especifico " & idCfgCampo & ", 'Contador'", "Buscar Contador", tabla.ToString)
            frm.ShowDialog(Me)
            If Not IsNothing(frm.FilaADevolver) Then
                text_11.Text = frm.FilaADevolver.Item(0).ToString
                text_37.Text = frm.FilaADevolver.Item(1).ToString
                ' The official number is requested from NegFicha.Contador for the picked counter
                ' id. NumOficial and idCfgContador are then set so the stored values match the
                ' boxes.
                text_1.Text = NegFicha.Contador(CInt(text_11.Text), tabla)
                NumOficial = text_1.Text
                idCfgContador = CInt(text_11.Text)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarCfgContador_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub text_1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles text_1.KeyUp
        ' Each key release copies the typed text into NumOficial, so a hand-edited official number
        ' is what the form keeps.
        NumOficial = text_1.Text
    End Sub

    Private Sub BtnVerContador_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnVerContador.Click
        ' ContadorActivo starts False. The first click raises text_37 over the controls it
        ' overlaps and relabels the field "Contador"; the next click sends it back and restores
        ' "Nº Oficial".
        If ContadorActivo = False Then
            text_37.BringToFront()
            ContadorActivo = True
            LabelEx20.Text = "Contador"
        Else
            text_37.SendToBack()
            ContadorActivo = False
            LabelEx20.Text = "Nº Oficial"
        End If
    End Sub

    'Busqueda de Condiciones de Pago
    Private Sub BtnCnPago_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCnPago.Click
        Try
            ' The button's Tag names the table loaded with TipoCarga.Nuevo.
            Dim tablaHerencia As String = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString()
            Dim formuBusqueda As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Nuevo, tablaHerencia, "Condición de Pago", tabla.ToString())
            formuBusqueda.ShowDialog(Me)
            If Not IsNothing(formuBusqueda.FilaADevolver) Then
                ' Columns 0 to 3 fill the same four boxes that EnlazarFormaCondicionPago fills.
                ' Here text_14 takes column 0, whereas there it takes item 5.
                text_14.Text = formuBusqueda.FilaADevolver(0).ToString()
                text_38.Text = formuBusqueda.FilaADevolver(1).ToString()
                text_29.Text = formuBusqueda.FilaADevolver(2).ToString()
                text_23.Text = formuBusqueda.FilaADevolver(3).ToString()
            End If
            ' The header is recalculated even when the search was cancelled.
            CalculoDatosCabecera()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnCnPago_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnDiaPago_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDiaPago.Click
        Try
            ' Unlike the payment-condition search, the picked row is spread by entity name. Every
            ' box whose CbBuscarEntidad equals this Tag receives its column.
            Dim entidad As String = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString()
            Dim formuBusqueda As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Nuevo, entidad, "Día de Pago", tabla.ToString())
            formuBusqueda.ShowDialog(Me)
            If Not IsNothing(formuBusqueda.FilaADevolver) Then
                RellenarCajasBusqueda(Me, entidad, formuBusqueda.FilaADevolver)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnDiaPago_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnBusquedaEspecial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBusquedaEspecial.Click
        Try
            ' Only the two radio buttons start a search. With neither checked no dialog opens, but
            ' the tariff step and the line recalculation below still run.
            If RadioButMaterial.Checked = True Then
                BusquedaRadioButton("Material", sender)
            ElseIf RadioButConceptosFacturables.Checked = True Then
                BusquedaRadioButton("CntFacturable", sender)
            End If
            ' The -1 "empty id" markers are blanked while AplicarTarifas runs and put back
            ' afterwards. For example, a picked material id 12 leaves txtfaventalin_3 at "12",
            ' while txtfaventalin_4 goes from "-1" to "" and back to "-1".
            If txtfaventalin_3.Text = "-1" Then txtfaventalin_3.Text = ""
            If txtfaventalin_4.Text = "-1" Then txtfaventalin_4.Text = ""
            AplicarTarifas()
            ' Any id still empty after the tariffs becomes -1 again, so the line always carries -1
            ' for an unused id.
            If txtfaventalin_3.Text = "" Then txtfaventalin_3.Text = -1
            If txtfaventalin_4.Text = "" Then txtfaventalin_4.Text = -1
            ' Runs last, once the ids, the description and any tariff values are final.
            CalcularDatosLinea()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBusquedaEspecial_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnBuscarTalla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarTalla.Click
        Try
            ' A plain table load. The entity "mtrtalla" passed below must equal the talla boxes'
            ' CbBuscarEntidad, compared without regard to case.
            Dim busq As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Tabla, "mtrtalla", "Buscar Calibre / Talla", tabla.ToString())
            busq.ShowDialog(Me)
            If Not IsNothing(busq.FilaADevolver) Then
                RellenarCajasBusqueda(Me, "mtrtalla", busq.FilaADevolver)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarTalla_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub CMTalla_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMTalla.ItemClicked
        ' Only the AddCalibreItem entry is handled. After the calibre dialog closes, the talla
        ' boxes are left as they were.
        If e.ClickedItem.Name = "AddCalibreItem" Then
            Dim frm As New frmCalibre()
            frm.ShowDialog(Me)
        End If
    End Sub

    Private Sub BtnFactor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnFactor.Click
        ' EstadoGBFactor mirrors whether GBFactor is showing. Each click flips it and hides or
        ' shows the group box to match.
        If EstadoGBFactor = True Then
            EstadoGBFactor = False
            GBFactor.SendToBack()
            GBFactor.Visible = False
        Else
            EstadoGBFactor = True
            GBFactor.BringToFront()
            GBFactor.Visible = True
            Dim IdMat As Integer = 0
            ' A missing or non-numeric material id becomes 0 here, whereas BtnUnidades and
            ' BtnComercial use -1 for the same case.
            If txtfaventalin_3.Text <> "" AndAlso IsNumeric(txtfaventalin_3.Text) Then IdMat = CInt(txtfaventalin_3.Text)
            ' Both A boxes read 1, so the B boxes show the conversion in each direction. With a
            ' factor of 4, FactorB_1 shows 4 and FactorB_2 shows 0.25.
            FactorA_1.Text = 1
            FactorB_1.Text = ObtenerFactor(IdMat)
            FactorA_2.Text = 1
            FactorB_2.Text = 1 / ObtenerFactor(IdMat)
        End If
    End Sub

    Private Sub BtnUnidades_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnUnidades.Click
        Try
            ' -1 stands for no material on the line.
            Dim IdMat As Integer = -1
            Dim CantPte As Double = 0
            If txtfaventalin_3.Text <> "" Then IdMat = CInt(txtfaventalin_3.Text)
            ' CDbl throws on a non-numeric quantity. The Catch below then shows the message with
            ' the Asterisk icon.
            If txtfaventalin_6.Text <> "" Then CantPte = CDbl(txtfaventalin_6.Text)
            Dim Formulario As New frmUnidades(IdMat, CantPte)
            Formulario.ShowDialog()
            ' After the dialog, the quantity is read from the TMPCantVenta table rather than from
            ' the form, taking the Cantidad column of the first row.
            Dim dthunidades As DataTable = NegFicha.EjecutarSelect("SELECT * FROM TMPCantVenta ", Global.NEGGeneral.General.tipoAcceso.Empresa)
            If dthunidades.Rows.Count > 0 Then
                ' The line quantity is replaced and the line recalculated only when the table
                ' holds a row. With no row, the quantity box keeps its value.
                txtfaventalin_6.Text = CDbl(dthunidades.Rows(0)("Cantidad"))
                CalcularDatosLinea()
                ' The rows are deleted after use, so a later opening does not pick up this
                ' quantity again.
                NegFicha.EjecutarSQL("DELETE FROM TMPCantVenta ", Global.NEGGeneral.General.tipoAcceso.Empresa)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnUnidades_Click", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Private Sub BtnNIFCliVarios_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnNIFCliVarios.Click
        Try
            ' CInt(idTabla) throws when the invoice has no numeric id yet, and the Catch shows
            ' that message.
            Dim frm As New frmNIFCliVarios(CInt(idTabla))
            frm.ShowDialog(Me)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnNIFCliVarios_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ' Comisión del comercial sobre la línea.
    Private Sub BtnComercial_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnComercial.Click
        Try
            Dim idMat As Integer = -1
            If txtfaventalin_3.Text <> "" Then idMat = CInt(txtfaventalin_3.Text)
            ' Passes the line id, the line amount from txtfaventalin_13, the material id (-1 if
            ' none) and the client id. An empty amount or client box makes the conversion throw
            ' into the Catch.
            Dim frm As New frmComercialComision(CInt(idTablaRel), CDbl(txtfaventalin_13.Text), idMat, CInt(text_3.Text))
            frm.ShowDialog(Me)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnComercial_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Btn_Pry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Pry.Click
        Try
            ' Passes the invoice and line ids, the line quantity, both table names and the line
            ' description.
            Dim frm As New PREAsignacionProyectos.frmAsignacionProyectos(CInt(idTabla), CInt(idTablaRel), CDbl(txtfaventalin_6.Text), tabla, tablaRel, txtfaventalin_5.Text)
            frm.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Btn_Pry_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnMasUtilidades_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMasUtilidades.Click
        ' Cursor.Position is in screen coordinates, so the menu opens at the mouse pointer.
        Me.CMSMasUtilidades.Show(Cursor.Position)
    End Sub

    Private Sub CMSMasUtilidades_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMSMasUtilidades.ItemClicked
        Try
            ' Item names are compared in upper case, so the Case labels are written in upper case.
            Select Case e.ClickedItem.Name.ToUpper
                Case "IENVIAREMAIL"
                    If text_3.Text = "" Then
                        MessageBox.Show("La factura ha de tener cliente para poder enviar un email.", "Comprobar Cliente", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    ElseIf MessageBox.Show("¿Desea enviar un email con la factura al cliente?", "Enviar email", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                        Dim frmEmail As New PREEnviarEmail.PREEnviarEmail(CInt(idTabla), "FaVenta", CInt(text_3.Text))
                    End If
                Case "IASIGNARALLPRY"
                    ' ShowDialog does not dispose a form when it closes, so the form is disposed
                    ' explicitly once the dialog returns.
                    Dim frm As New PREAsignacionProyectos.frmAllToPry(CInt(idTabla), tabla, tablaRel)
                    frm.ShowDialog(Me)
                    frm.Dispose()
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CMSMasUtilidades_ItemClicked", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub CMCombo_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMCombo.ItemClicked
        Try
            ' The menu is shared among combos, and SourceControl is the combo it was opened on.
            ' Opening it on any other kind of control makes the cast throw into the Catch.
            Dim cmbCombo As CLPComboBox.ComboBoxEx = CType(CType(sender, ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx)
            Dim tablaCombo As String = cmbCombo.CbBuscarEntidad
            Select Case e.ClickedItem.Name
                Case "NuevoMenuItem"
                    ' The combo's search entity doubles as the table name for the editing form.
                    Dim frmTablaTipo As New PREFormTablaTipo.FormTablaTipo(tablaCombo, Me.Width, Me.Height, Me.Top)
                    frmTablaTipo.ShowInTaskbar = False
                    frmTablaTipo.Dock = DockStyle.Fill
                    frmTablaTipo.Owner = Me
                    frmTablaTipo.ShowDialog()
                    frmTablaTipo.Dispose()
                    ' The combo is reloaded after editing so new entries appear. The key and text
                    ' columns are the entity name prefixed with "id" and "des"; an entity "X"
                    ' gives idX and desX.
                    NegFicha.CargarCombo(tablaCombo, "id" & tablaCombo, "des" & tablaCombo, 0, cmbCombo, Global.NEGGeneral.General.tipoConsulta.General, Global.NEGGeneral.General.tipoAcceso.FichaGeneral)
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CMCombo_ItemClicked", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub CMTHerramientaBuscar_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMTHerramientaBuscar.ItemClicked
        Try
            Select Case e.ClickedItem.Name
                Case "CMTNuevo"
                    ' The table comes from BtnDiaPago's Tag, whichever control opened this menu.
                    Dim formulario As New PREFormTablaTipo.FormTablaTipo(BtnDiaPago.Tag.ToString, Me.Width, Me.Height, Me.Top)
                    formulario.ShowInTaskbar = False
                    formulario.Dock = DockStyle.Fill
                    formulario.Owner = Me
                    formulario.NomFormularioLlamador = Me.Name
                    formulario.ShowDialog()
                    formulario.Dispose()
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CMTHerramientaBuscar_ItemClicked", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ' Provincia del domicilio de facturación.
    Private Sub text_9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles text_9.Click
        ' The search opens only while text_9 is in numeric mode. The box then takes column 1 of
        ' the chosen TipProvincia row.
        If text_9.CbTipoTexto = CLPTextBox.TipTexto.Numerico Then
            Dim frm As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Tabla, "TipProvincia", "Seleccione una provincia", tabla.ToString)
            frm.ShowDialog(Me)
            If Not IsNothing(frm.FilaADevolver) Then
                text_9.Text = frm.FilaADevolver(1).ToString
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each key release in the quantity, price or amount boxes of the line recalculates the line at
    ''' once.
    ''' </summary>
    Private Sub txtfaventalin_keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtfaventalin_6.KeyUp, txtfaventalin_7.KeyUp, txtfaventalin_8.KeyUp, txtfaventalin_9.KeyUp, txtfaventalin_10.KeyUp, txtfaventalin_13.KeyUp
        CalcularDatosLinea()
    End Sub

    ''' <summary>
    ''' Each key release in these header boxes recalculates the header totals.
    ''' </summary>
    Private Sub text_cabecera_keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles text_16.KeyUp, text_17.KeyUp, text_21.KeyUp, text_23.KeyUp, text_29.KeyUp, text_12.KeyUp
        CalculoDatosCabecera()
    End Sub

    ' A line saved, dropped or removed (Eliminar): the header totals are rebuilt from the lines, as the order's and the note's forms do.
    Private Sub btnAceptarLinea_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAceptar.Click, btnCancelar.Click, TBtnEliminar.Click
        CalculoDatosCabecera()
    End Sub

    Private Sub text_19_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles text_19.SelectedIndexChanged
        ' FormularioCargado keeps selection changes made while the form is being filled from
        ' triggering a recalculation.
        If Me.FormularioCargado Then
            ' The selected item is read as a row. Column 0 above zero marks a real choice, whose
            ' column 3 is copied into text_21 before the totals are rebuilt.
            If text_19.SelectedItem IsNot Nothing AndAlso text_19.SelectedItem(0) > 0 Then
                text_21.Text = text_19.SelectedItem(3)
            End If
            CalculoDatosCabecera()
        End If
    End Sub

    Private Sub text_31_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles text_31.SelectedIndexChanged
        ' Same load guard as text_19, but only the totals are recalculated.
        If Me.FormularioCargado Then CalculoDatosCabecera()
    End Sub

    ' Marcada, la factura está contabilizada.
    Private Sub text_34_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles text_34.CheckedChanged
        If text_34.Checked = True Then
            text_34.Text = "CONTABILIZADA"
            text_34.BackColor = Color.Red
            text_34.ForeColor = Color.White
        Else
            text_34.Text = "Sin Contabilizar"
            text_34.BackColor = Color.Transparent
            text_34.ForeColor = Color.Black
        End If
    End Sub

#End Region

End Class
