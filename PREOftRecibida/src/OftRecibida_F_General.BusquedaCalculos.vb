Imports NEGFichas
Partial Public Class OftRecibida_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'Evento click en el botón que activa la búsqueda especial para rellanar el precio y costo
    'en el caso de materiales tenemos que buscar también el proveedor
    Private Sub BtnBusquedaEspecial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBusquedaEspecial.Click
        ' Starts empty so that when no lookup runs (no material or no supplier), the row count is
        ' zero and price and cost are set to "0".
        Dim dt = New DataTable()
        Try
            If (RadioButMaterial.Checked = True) Then
                BusquedaRadioButton("Material", sender)
            ElseIf (RadioButConceptosFacturables.Checked = True) Then
                BusquedaRadioButton("CntFacturable", sender)
            End If
            Dim precio As Double


            'En el caso de materiales
            If RadioButMaterial.Checked = True Then
                If txtoftlinea_3.Text <> "" Then
                    If text_3.Text <> "" Then
                        ' CInt throws on non-numeric supplier or material codes; the exception is
                        ' caught below and shown as a message.
                        dt = negFichaFinanciero.PrecioProveedor(CInt(text_3.Text), CInt(txtoftlinea_3.Text))
                    Else
                        MessageBox.Show("Debería haber seleccionado antes el proveedor", "Asignar Precio", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                End If

                If dt.Rows.Count > 0 Then
                    ' Column 0 is the price and column 1 the cost; 1234.5 shows as "1,234.50",
                    ' with separators from the current culture.
                    precio = CDbl(dt.Rows(0).Item(0))
                    txtoftlinea_7.Text = Format(precio, "#,##0.00")
                    txtoftlinea_9.Text = dt.Rows(0).Item(1).ToString
                Else
                    txtoftlinea_7.Text = "0"
                    txtoftlinea_9.Text = "0"
                End If
                'En el caso de conceptos facturables
            ElseIf RadioButConceptosFacturables.Checked = True Then
                If txtoftlinea_4.Text <> "" Then
                    ' The concept's price needs no supplier.
                    dt = negFichaFinanciero.PrecioCntFacturable(CInt(txtoftlinea_4.Text))

                    If dt.Rows.Count > 0 Then
                        precio = CDbl(dt.Rows(0).Item(0))
                        txtoftlinea_7.Text = Format(precio, "#,##0.00")
                    Else
                        txtoftlinea_7.Text = "0"
                    End If
                    ' Billable concepts never carry a cost, so it is always reset to zero.
                    txtoftlinea_9.Text = "0"
                End If
            End If

            'Calculamos los porcentajes y datos de margen de ganacia
            CalcularDatosLinea()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBusquedaEspecial_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    'Al aceptar en el formulario de coincidencias recalculamos los datos de la cabecera si estamos en las líneas
    Private Sub btnAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Dim nombreTabla As String = tablaRel.ToString

        ' Header totals are recalculated only when accepting from the lines tab.
        Select Case nombreTabla
            Case "oftlinea"
                CalculoDatosCabecera()

        End Select
    End Sub


    Private Sub Cabecera(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles text_5.KeyUp, text_10.KeyUp, _
                                                                                                               text_12.KeyUp
        'Cada ver que metemos datos en alguno de los campos de la cabecera tenemos que calcular algunos datos
        'en el grid de datos
        CalculoDatosCabecera()
    End Sub

    'Nada más quitar el foco a un campo calculamos los datos de la línea del grid de líneas
    Private Sub Lineas(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles _
                        txtoftlinea_6.KeyUp, _
                        txtoftlinea_7.KeyUp, _
                        txtoftlinea_9.KeyUp
        ' Runs on every key release, so it also sees partially typed figures.
        CalcularDatosLinea()
    End Sub


    Private Sub TDBGridBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDBGridBTN.Click
        Try
            'No tiene sentido emplear la herramienta de conincidencias en la pestación de nuevo
            If CInt(JTab.TabPages(tablaRel.ToString).Tag) = -1 Then
                SplitContainer3.Panel2Collapsed = True
            Else
                SplitContainer3.Panel2Collapsed = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TDBGridBTN_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    ' The line is reset and the search for the chosen catalogue (materials for purchase, or billable
    ' concepts) fills it, the description from the search's third column, as in the other purchase
    ' documents.
    Private Sub BusquedaRadioButton(ByVal NombraTabla As String, ByVal sender As Object)
        txtoftlinea_6.Text = "1"
        txtoftlinea_4.Text = "-1"
        txtoftlinea_3.Text = "-1"
        txtoftlinea_5.CbBuscarPosicion = 2
        If NombraTabla = "Material" Then NombraTabla &= "Compra"
        BtnBusquedaEspecial.Tag = NombraTabla
        txtoftlinea_5.CbBuscarEntidad = NombraTabla
        casoBusqueda = NombraTabla
        ultimoBoton = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton)
        NegGeneral.AbrirVentana(New PREHerramientaBuscar.FRMBuscar(NombraTabla, JTab, tablaRel, dtSeguridadUsuarioFicha, idUsuario), Me, Global.NEGGeneral.General.tipoFormulario.Busqueda)
    End Sub

    ' Line: quantity _6, unit price _7 and discount % _9 give subtotal _8, discount _10 and total _13.
    Private Sub CalcularDatosLinea()
        Try
            For Each caja As Control In New Control() {txtoftlinea_6, txtoftlinea_7, txtoftlinea_9}
                If caja.Text = "" Then caja.Text = "0"
            Next
            Dim dts As DataTable = negFichaFinanciero.CalcularLineaFinanciero(CDbl(txtoftlinea_6.Text), CDbl(txtoftlinea_7.Text), CDbl(txtoftlinea_9.Text), NEGFichas.Financiero.Entidad.COMPRAS)
            txtoftlinea_8.Text = dts.Rows(0).Item("SUBTOTAL").ToString
            txtoftlinea_10.Text = dts.Rows(0).Item("DESCEUROS").ToString
            txtoftlinea_13.Text = dts.Rows(0).Item("TOTALLINEA").ToString
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CalcularDatosLinea", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ' Header totals from the sum of the lines and the percentages: discount _5, VAT type _8, R.E. _10,
    ' R.F. _12 and prompt payment _15.
    Private Sub CalculoDatosCabecera()
        If Not FormularioCargado Then Exit Sub
        Try
            For Each caja As Control In New Control() {text_5, text_10, text_12, text_15}
                If caja.Text = "" Then caja.Text = "0"
            Next
            Dim dts As DataTable = negFichaFinanciero.CalcularCabeceraFinanciero(negFichaFinanciero.CalcularSubTotalFactura("OftRecibida", "OftLinea", idTabla), CDbl(text_5.Text), CDbl(text_8.SelectedItem(2)), CDbl(text_10.Text), CDbl(text_12.Text), CDbl(text_15.Text))
            text_4.Text = dts.Rows(0).Item("SUBTOTAL").ToString
            text_6.Text = dts.Rows(0).Item("DESCEUROS").ToString
            text_16.Text = dts.Rows(0).Item("PROPAGOEUROS").ToString
            text_7.Text = dts.Rows(0).Item("BASEIMPONIBLE").ToString
            text_9.Text = dts.Rows(0).Item("IVAEUROS").ToString
            text_11.Text = dts.Rows(0).Item("REEUROS").ToString
            text_13.Text = dts.Rows(0).Item("RFEUROS").ToString
            text_14.Text = dts.Rows(0).Item("TOTALCAB").ToString
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CalculoDatosCabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnBuscarProveedor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarProveedor.Click
        ultimoBoton = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton)
        casoBusqueda = ultimoBoton.Tag.ToString
        NegGeneral.AbrirVentana(New PREHerramientaBuscar.FRMBuscar(casoBusqueda, SplitContainer4, tablaRel, dtSeguridadUsuarioFicha, idUsuario), Me, Global.NEGGeneral.General.tipoFormulario.Busqueda)
        If text_3.Text <> "" Then
            text_5.Text = negFichaFinanciero.DescuentoProveedor(CInt(text_3.Text))
            CalculoDatosCabecera()
        End If
    End Sub

    ' Back from a record opened from the search window, the search is opened again.
    Private Sub OftRecibida_F_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If abiertoDesdeBusqueda = True And ultimoBoton.Name <> "" Then
            If ultimoBoton Is BtnBusquedaEspecial Then
                NegGeneral.AbrirVentana(New PREHerramientaBuscar.FRMBuscar(casoBusqueda, JTab, tablaRel, dtSeguridadUsuarioFicha, idUsuario), Me, Global.NEGGeneral.General.tipoFormulario.Busqueda)
            Else
                NegGeneral.AbrirVentana(New PREHerramientaBuscar.FRMBuscar(casoBusqueda, SplitContainer4, tablaRel, dtSeguridadUsuarioFicha, idUsuario), Me, Global.NEGGeneral.General.tipoFormulario.Busqueda)
            End If
            abiertoDesdeBusqueda = False
        End If
    End Sub

    ' The VAT type brings its R.E. % (column 3) and the header totals are recalculated.
    Private Sub text_8_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles text_8.SelectedIndexChanged
        If FormularioCargado = True Then
            If text_8.SelectedItem(0) > 0 Then
                text_10.Text = text_8.SelectedItem(3)
            End If
            CalculoDatosCabecera()
        End If
    End Sub

End Class
