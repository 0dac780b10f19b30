Imports PREFormTablaTipo

Partial Public Class FaCompra_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

#Region " Procedimientos "

    ' Rellena cada caja de la ficha cuya entidad de búsqueda es la del botón con la columna de su
    ' posición en la fila elegida.
    Private Sub RellenarCajasBusqueda(ByVal contenedor As Control, ByVal entidad As String, ByVal fila As DataRow)
        ' Walks the control tree depth-first. Each TextBoxEx whose CbBuscarEntidad equals entidad,
        ' ignoring case, gets the column at its CbBuscarPosicion, so entidad "proveedor" and a box
        ' with position 1 receive fila(1).
        For Each ctrl As Control In contenedor.Controls
            If TypeOf ctrl Is CLPTextBox.TextBoxEx Then
                Dim caja As CLPTextBox.TextBoxEx = CType(ctrl, CLPTextBox.TextBoxEx)
                ' A box without an entity, or with a position outside the row's columns, is
                ' skipped instead of throwing. One search row can therefore serve boxes that
                ' expect more columns.
                If caja.CbBuscarEntidad IsNot Nothing AndAlso caja.CbBuscarEntidad.ToUpper = entidad.ToUpper AndAlso caja.CbBuscarPosicion >= 0 AndAlso caja.CbBuscarPosicion < fila.Table.Columns.Count Then
                    caja.Text = fila(caja.CbBuscarPosicion).ToString()
                End If
            End If
            ' Controls lists only direct children, so the recursion reaches boxes inside group
            ' boxes, panels and tabs.
            If ctrl.HasChildren Then RellenarCajasBusqueda(ctrl, entidad, fila)
        Next
    End Sub

    'llamadas a ventana de búsqueda: el Tag del botón da el procedimiento PBuscar_<Tag>
    Private Function LanzarVentanaBusquedaAG(ByVal pNameBoton As ComponentFactory.Krypton.Toolkit.KryptonButton, ByVal pidCaso As Integer, ByVal pCaso As String) As Boolean
        Try
            ' The button's Tag names the procedure. For example, Tag "Proveedor" gives
            ' "PBuscar_Proveedor @idCaso, @Caso", and both parameters are filled by name below.
            Dim formuBusqueda As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Procedimiento, "PBuscar_" & pNameBoton.Tag.ToString & " @idCaso, @Caso", ToolTip1.GetToolTip(pNameBoton), tabla)
            formuBusqueda.Parametros("idCaso") = pidCaso
            formuBusqueda.Parametros("Caso") = pCaso
            formuBusqueda.ShowDialog(Me)
            ' True only when a row was chosen. Closing without a choice, or any exception after
            ' its message, returns False.
            If formuBusqueda.FilaADevolver IsNot Nothing Then
                ' The same Tag is passed as the entity, so only boxes bound to that search are
                ' filled.
                RellenarCajasBusqueda(Me, pNameBoton.Tag.ToString, formuBusqueda.FilaADevolver)
                Return True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "LanzarVentanaBusquedaAG", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return False
    End Function

    Private Sub ComprobarContador()
        Try
            ' The predefined counter is applied only to a new record. An existing record keeps the
            ' number and counter it already shows.
            If estadoPrincipal = tipestadoPrincipal.Nuevo Then
                NegFicha.ComprobarContadorPredefinido(text_1, text_22, text_33, idCfgCampo, tabla)
            End If
            NumOficial = text_1.Text
            ' An empty counter box leaves idCfgContador unchanged. Non-numeric text makes CInt
            ' throw, and the Catch shows the message.
            If text_22.Text <> "" Then idCfgContador = CInt(text_22.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Comprobar Contador", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BusquedaRadioButton(ByVal NombraTabla As String)
        ' Before searching, quantity is reset to 1 and both the material id (3) and the concept id
        ' (4) to -1. The line points at neither until a row is chosen.
        txtfacompralin_6.Text = 1
        txtfacompralin_4.Text = -1
        txtfacompralin_3.Text = -1
        txtfacompralin_5.CbBuscarPosicion = 2
        If NombraTabla = "Material" Then
            ' Materials use the PBuscar_MaterialCompra procedure. Any other table uses
            ' PBuscar_<table>, for example PBuscar_CntFacturable.
            BtnBusquedaEspecial.Tag = NombraTabla & "Compra"
        Else
            BtnBusquedaEspecial.Tag = NombraTabla
        End If
        ' The description box is bound to this search's entity at column 2, so a later fill with
        ' the same tag writes the description there too.
        txtfacompralin_5.CbBuscarEntidad = BtnBusquedaEspecial.Tag.ToString
        Dim fBuscar As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Procedimiento, "PBuscar_" & BtnBusquedaEspecial.Tag.ToString & " 0, 0 ", "Buscar Material / Concepto Facturable", tabla)
        fBuscar.ShowDialog(Me)
        ' On cancel, the ids stay -1 and the quantity stays 1. BtnBusquedaEspecial_Click checks
        ' the material id for -1.
        If Not IsNothing(fBuscar.FilaADevolver) Then
            If NombraTabla = "Material" Then
                txtfacompralin_3.Text = fBuscar.FilaADevolver(0).ToString
            Else
                txtfacompralin_4.Text = fBuscar.FilaADevolver(0).ToString
            End If
            txtfacompralin_5.Text = fBuscar.FilaADevolver(2).ToString
        End If
        fBuscar.Dispose()
    End Sub

    Private Sub AsignarValorDatosLinea()
        For Each caja As CLPTextBox.TextBoxEx In New CLPTextBox.TextBoxEx() {txtfacompralin_6, txtfacompralin_7, txtfacompralin_8, txtfacompralin_9, txtfacompralin_10, txtfacompralin_12, txtfacompralin_13}
            ' Empty boxes become 0 so that the CDbl calls in CalcularDatosLinea do not throw on an
            ' empty string.
            If caja.Text = "" Then caja.Text = 0
        Next
    End Sub

    ' La línea de factura de compra lleva su IVA (cmbfacompralin_11, columna 2 = porcentaje).
    Private Sub CalcularDatosLinea()
        AsignarValorDatosLinea()
        Try
            ' A lone "-" is what the box holds while a negative number is being typed, and CDbl
            ' would throw on it. The recalculation waits for more input.
            If txtfacompralin_6.Text = "-" Then Exit Sub
            Dim ivaPorcen As Double = 0
            ' Column 2 of the selected IVA row is the percentage. With nothing selected the line
            ' is computed at 0 %.
            If cmbfacompralin_11.SelectedItem IsNot Nothing Then ivaPorcen = CDbl(cmbfacompralin_11.SelectedItem(2))
            ' Only boxes 6, 7 and 9 are inputs. Boxes 8, 10, 12 and 13 are overwritten from the
            ' returned row, so a value typed into them is replaced on the next key press.
            Dim dts As DataTable = negFichaFinanciero.CalcularLineaFinanciero(CDbl(txtfacompralin_6.Text), CDbl(txtfacompralin_7.Text), CDbl(txtfacompralin_9.Text), ivaPorcen, NEGFichas.Financiero.Entidad.COMPRAS)
            txtfacompralin_8.Text = dts.Rows(0).Item("SUBTOTAL")
            txtfacompralin_10.Text = dts.Rows(0).Item("DESCEUROS")
            txtfacompralin_12.Text = dts.Rows(0).Item("IVAEUROS")
            txtfacompralin_13.Text = dts.Rows(0).Item("TOTALLINEA")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CalcularDatosLinea", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub AsignarValorCajasCabecera()
        For Each caja As CLPTextBox.TextBoxEx In New CLPTextBox.TextBoxEx() {text_11, text_12, text_13, text_14, text_16, text_17, text_18, text_19, text_20, text_21, text_25, text_26, text_28, text_29}
            If caja.Text = "" Then caja.Text = 0
        Next
    End Sub

    ' Totales: 11 subtotal, 12/13 descuento, 25/26 pronto pago, 14 base, 15/16 IVA, 17/18 RE,
    ' 19/20 recargo financiero, 27/28 IRPF, 29 total sin retención, 21 total.
    Private Sub CalculoDatosCabecera()
        ' Combo and text events fire while the form loads. Without this guard the header would be
        ' computed before the record is in place.
        If FormularioCargado Then
            Try
                ' The subtotal and line IVA come from the invoice tables for idTabla, not from the
                ' line boxes on screen.
                SubTotal = negFichaFinanciero.CalcularSubTotalFactura("FaCompra", "FaCompraLin", idTabla)
                Dim ivaLineas As Double = negFichaFinanciero.CalcularIVAFacturaLinea("FaCompra", "FaCompraLin", idTabla)
                AsignarValorCajasCabecera()
                Dim iva As Double = 0, irpf As Double = 0
                ' No selected IVA or IRPF row counts as 0.
                If text_15.SelectedItem IsNot Nothing Then iva = CDbl(text_15.SelectedItem(2))
                If text_27.SelectedItem IsNot Nothing Then irpf = CDbl(text_27.SelectedItem(2))
                ' The inputs are line IVA, subtotal, discount % (12), IVA, RE % (17), financial
                ' surcharge % (19), prompt-payment % (25) and IRPF. Each euro box below is then
                ' overwritten, so typing into text_18 does not keep the typed value.
                Dim dts As DataTable = negFichaFinanciero.CalcularCabeceraFinancieroFacCompra(ivaLineas, SubTotal, CDbl(text_12.Text), iva, CDbl(text_17.Text), CDbl(text_19.Text), CDbl(text_25.Text), irpf)
                text_11.Text = dts.Rows(0).Item("SUBTOTAL")
                text_13.Text = dts.Rows(0).Item("DESCEUROS")
                text_14.Text = dts.Rows(0).Item("BASEIMPONIBLE")
                text_16.Text = dts.Rows(0).Item("IVAEUROS")
                text_26.Text = dts.Rows(0).Item("PROPAGOEUROS")
                text_20.Text = dts.Rows(0).Item("RFEUROS")
                text_18.Text = dts.Rows(0).Item("REEUROS")
                text_28.Text = dts.Rows(0).Item("IRPFEUROS")
                text_29.Text = dts.Rows(0).Item("TOTALSINRETENCION")
                text_21.Text = dts.Rows(0).Item("TOTALCAB")
            Catch ex As Exception
                MessageBox.Show(ex.Message, "CalculoDatosCabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try
        End If
    End Sub

#End Region

#Region " Eventos "

    Private Sub FaCompra_F_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The counter is checked once, when the form loads.
        ComprobarContador()
    End Sub

    Private Sub FaCompra_F_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Try
            ' The flag is cleared only while it is set and a search button has been recorded in
            ' ultimoBoton.
            If abiertoDesdeBusqueda And Not ultimoBoton.Name = "" Then
                abiertoDesdeBusqueda = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "FaCompra_F_General_Activated", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnBuscarProveedor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscarProveedor.Click
        Try
            ' The discount is cleared first. If no provider comes back it stays empty, and
            ' CalculoDatosCabecera turns it into 0.
            text_12.Text = ""
            ultimoBoton = sender
            LanzarVentanaBusquedaAG(ultimoBoton, 0, "GENERAL")
            ' text_3 is filled through the search's box binding. It stays empty when the search
            ' was cancelled and was empty before.
            If text_3.Text <> "" Then
                text_12.Text = negFichaFinanciero.DescuentoProveedor(CInt(text_3.Text))
                ' La forma y la condición de pago del proveedor (ProAnexo), como las toma el albarán de compra.
                Dim con As New DATConSQLServer.ConexionSQLSERVER
                con.AgregarParametro("idProveedor", CInt(text_3.Text))
                Dim condiciones As DataTable = con.CargarDataTable("SELECT ProAnexo.idTipFormaPago, CnPago.idCnPago, CnPago.Descripcion, CnPago.DtoProntoPago, CnPago.RecargoFinanciero FROM ProAnexo LEFT OUTER JOIN CnPago ON ProAnexo.idCnPago = CnPago.idCnPago WHERE ProAnexo.idProveedor = @idProveedor", , Global.NEGGeneral.General.tipoAcceso.FichaGeneral)
                ' A provider without a ProAnexo row gets a placeholder row: payment method 0, no
                ' condition, and zero prompt-payment and surcharge. The boxes are therefore reset
                ' rather than keeping the previous provider's values.
                If condiciones.Rows.Count = 0 Then condiciones.Rows.Add(0, DBNull.Value, "", 0, 0)
                text_10.SelectedValue = condiciones.Rows(0)(0)
                ' A null idCnPago becomes an empty string through ToString.
                text_9.Text = condiciones.Rows(0)(1).ToString()
                text_34.Text = condiciones.Rows(0)(2).ToString()
                text_25.Text = condiciones.Rows(0)(3).ToString()
                text_19.Text = condiciones.Rows(0)(4).ToString()
            End If
            ' Runs even when the search was cancelled, so the cleared discount is reflected in the
            ' totals.
            CalculoDatosCabecera()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarProveedor_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ' Líneas de albarán de compra del proveedor de la factura.
    Private Sub BtnBuscarAlCompra_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscarAlCompra.Click
        Try
            ' The provider id is passed as idCaso, so it must be known before the delivery-note
            ' search.
            If text_3.Text = "" Then
                MessageBox.Show("Seleccione un proveedor antes de buscar un albarán.", "Buscar Albarán", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            ultimoBoton = sender
            LanzarVentanaBusquedaAG(ultimoBoton, CInt(text_3.Text), "0")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarAlCompra_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnBuscarCfgContador_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscarCfgContador.Click
        Try
            Dim tablaHerencia As String = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString()
            Dim busqueda As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Nuevo, tablaHerencia, "Contadores de factura", tabla.ToString())
            busqueda.ShowDialog(Me)
            If Not IsNothing(busqueda.FilaADevolver) Then
                text_22.Text = busqueda.FilaADevolver(0).ToString()
                text_33.Text = busqueda.FilaADevolver(1).ToString()
                ' The new official number comes from the chosen counter (column 0). Column 1 is
                ' shown in text_33.
                text_1.Text = NegFicha.Contador(CInt(text_22.Text), tabla)
                NumOficial = text_1.Text
                idCfgContador = CInt(text_22.Text)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarCfgContador_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub text_1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles text_1.KeyUp
        ' Keeps NumOficial in step with hand-typed numbers. BtnFactor_Click passes it on.
        NumOficial = text_1.Text
    End Sub

    Private Sub BtnVerContador_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnVerContador.Click
        ' text_33 sits over the official-number box. Bringing it to the front shows the counter
        ' instead, and the label follows ContadorActivo.
        If ContadorActivo = False Then
            text_33.BringToFront()
            ContadorActivo = True
            LabelEx8.Text = "Contador"
        Else
            text_33.SendToBack()
            ContadorActivo = False
            LabelEx8.Text = "Nº Oficial"
        End If
    End Sub

    Private Sub BtnBusquedaEspecial_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBusquedaEspecial.Click
        Try
            If RadioButMaterial.Checked = True Then
                BusquedaRadioButton("Material")
            ElseIf RadioButConceptosFacturables.Checked = True Then
                BusquedaRadioButton("CntFacturable")
            End If
            ' Price lookup needs a material actually chosen. "" and the -1 set by
            ' BusquedaRadioButton are both skipped, so concepts never reach it.
            If RadioButMaterial.Checked = True AndAlso txtfacompralin_3.Text <> "" AndAlso txtfacompralin_3.Text <> "-1" Then
                If text_3.Text <> "" Then
                    Dim preciosTabla As DataTable = negFichaFinanciero.PrecioProveedor(CInt(text_3.Text), CInt(txtfacompralin_3.Text))
                    If preciosTabla.Rows.Count > 0 Then
                        ' Column 0 is the price, formatted with two decimals and thousands
                        ' grouping in the current culture. Columns 1 to 3 fill boxes 9, 17 and 18.
                        txtfacompralin_7.Text = Format(CDbl(preciosTabla.Rows(0).Item(0)), "#,##0.00")
                        txtfacompralin_9.Text = preciosTabla.Rows(0).Item(1).ToString()
                        txtfacompralin_17.Text = preciosTabla.Rows(0).Item(2).ToString()
                        txtfacompralin_18.Text = preciosTabla.Rows(0).Item(3).ToString()
                    Else
                        ' A material with no price for this provider gets price 0 and 0 in box 9.
                        txtfacompralin_7.Text = "0"
                        txtfacompralin_9.Text = "0"
                        txtfacompralin_17.Text = ""
                        txtfacompralin_18.Text = ""
                    End If
                Else
                    MessageBox.Show("Debería haber seleccionado antes el proveedor", "Asignar Precio", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
            ' Runs after every outcome, including a cancelled search, so the line totals match the
            ' boxes left on screen.
            CalcularDatosLinea()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBusquedaEspecial_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    'Busqueda de Condiciones de Pago
    Private Sub BtnCnPago_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCnPago.Click
        Try
            Dim tablaHerencia As String = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString()
            Dim formuBusqueda As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Nuevo, tablaHerencia, "Condición de Pago", tabla.ToString())
            formuBusqueda.ShowDialog(Me)
            If Not IsNothing(formuBusqueda.FilaADevolver) Then
                ' Column order is id, description, prompt-payment and surcharge, the same boxes
                ' the provider search fills. Whichever runs last wins.
                text_9.Text = formuBusqueda.FilaADevolver(0).ToString()
                text_34.Text = formuBusqueda.FilaADevolver(1).ToString()
                text_25.Text = formuBusqueda.FilaADevolver(2).ToString()
                text_19.Text = formuBusqueda.FilaADevolver(3).ToString()
            End If
            ' Recomputes even when nothing was chosen.
            CalculoDatosCabecera()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnCnPago_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnDiaPago_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDiaPago.Click
        Try
            ' The Tag is both the entity searched and the binding used to fill boxes.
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

    Private Sub BtnBuscarTalla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarTalla.Click
        Try
            ' Always searches the mtrtalla table, and fills boxes bound to that same name.
            Dim busq As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Tabla, "mtrtalla", "Buscar Calibre / Talla", tabla.ToString())
            busq.ShowDialog(Me)
            If Not IsNothing(busq.FilaADevolver) Then
                RellenarCajasBusqueda(Me, "mtrtalla", busq.FilaADevolver)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarTalla_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnAsignarProyecto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAsignarProyecto.Click
        Try
            ' The quantity comes from box 6 and the description from box 5. An empty quantity
            ' makes CDbl throw, and the Catch reports it.
            Using Form As New PREAsignacionProyectos.frmAsignacionProyectos(CInt(idTabla), CInt(idTablaRel), CDbl(txtfacompralin_6.Text), tabla.ToString, tablaRel.ToString, txtfacompralin_5.Text)
                Form.ShowDialog(Me)
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnAsignarProyecto_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ' Factor entre la unidad de compra y la interna del material de la línea.
    Private Sub BtnFactor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnFactor.Click
        Try
            ' Toggles the factor panel. EstadoGBFactor records whether it is showing.
            If EstadoGBFactor = True Then
                EstadoGBFactor = False
                GBFactor.SendToBack()
                GBFactor.Visible = False
            Else
                EstadoGBFactor = True
                GBFactor.BringToFront()
                GBFactor.Visible = True
                Dim IdMat As Integer = 0
                If txtfacompralin_3.Text <> "" Then IdMat = CInt(txtfacompralin_3.Text)
                FactorA_1.Text = 1
                ' Both conversions are for one unit, with material id 0 when no material is
                ' chosen.
                FactorB_1.Text = negFichaFinanciero.ConversionCompras(NumOficial, IdMat, 1, "COMPRA")
                FactorA_2.Text = 1
                FactorB_2.Text = negFichaFinanciero.ConversionCompras(NumOficial, IdMat, 1, "INTERNA")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnFactor_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnMasUtilidades_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMasUtilidades.Click
        ' The menu opens at the mouse position, not under the button.
        Me.CMSMasUtilidades.Show(Cursor.Position)
    End Sub

    Private Sub CMSMasUtilidades_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMSMasUtilidades.ItemClicked
        Try
            ' Item names are upper-cased, so their casing does not matter here.
            Select Case e.ClickedItem.Name.ToUpper
                Case "IENVIAREMAIL"
                    ' The provider id is required for the e-mail.
                    If text_3.Text = "" Then
                        MessageBox.Show("La factura ha de tener proveedor para poder enviar un email.", "Comprobar Proveedor", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    ElseIf MessageBox.Show("¿Desea enviar un email con la factura al proveedor?", "Enviar email", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                        ' Only the constructor is called, with the invoice id, "FaCompra" and the
                        ' provider id.
                        Dim envioEmail As New PREEnviarEmail.PREEnviarEmail(CInt(idTabla), "FaCompra", CInt(text_3.Text))
                    End If
                Case "IASIGNARALLPRY"
                    ' The dialog gets the invoice id and both table names, and is disposed once
                    ' closed.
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
            ' SourceControl is the combo the menu was opened from. Its CbBuscarEntidad names the
            ' table to maintain.
            Dim cmbCombo As CLPComboBox.ComboBoxEx = CType(CType(sender, ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx)
            Dim tablaCombo As String = cmbCombo.CbBuscarEntidad
            Select Case e.ClickedItem.Name
                Case "NuevoMenuItem"
                    Dim frmTablaTipo As New FormTablaTipo(tablaCombo, Me.Width, Me.Height, Me.Top)
                    frmTablaTipo.ShowInTaskbar = False
                    frmTablaTipo.Dock = DockStyle.Fill
                    frmTablaTipo.Owner = Me
                    frmTablaTipo.ShowDialog()
                    ' The combo is reloaded afterwards so a new entry shows at once. For example,
                    ' entity "TipFormaPago" reads idTipFormaPago and desTipFormaPago.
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
                    ' The type table edited is the one named by the payment-day button's Tag.
                    Dim formulario As New FormTablaTipo(BtnDiaPago.Tag.ToString, Me.Width, Me.Height, Me.Top)
                    formulario.ShowInTaskbar = False
                    formulario.Dock = DockStyle.Fill
                    formulario.Owner = Me
                    formulario.NomFormularioLlamador = Me.Name
                    formulario.ShowDialog()
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CMTHerramientaBuscar_ItemClicked", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ' "Añadir Calibre": la tabla de tallas se mantiene con el formulario de tablas tipo.
    Private Sub CMTalla_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMTalla.ItemClicked
        Try
            ' Only the "AddCalibreItem" entry acts.
            If e.ClickedItem.Name = "AddCalibreItem" Then
                Dim formulario As New FormTablaTipo("mtrtalla", Me.Width, Me.Height, Me.Top)
                formulario.ShowInTaskbar = False
                formulario.Owner = Me
                formulario.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CMTalla_ItemClicked", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub txtfacompralin_keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtfacompralin_6.KeyUp, txtfacompralin_7.KeyUp, txtfacompralin_8.KeyUp, txtfacompralin_9.KeyUp, txtfacompralin_10.KeyUp, txtfacompralin_13.KeyUp
        ' Every key press recalculates the whole line from boxes 6, 7 and 9.
        CalcularDatosLinea()
    End Sub

    Private Sub text_cabecera_keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles text_12.KeyUp, text_17.KeyUp, text_18.KeyUp, text_19.KeyUp, text_25.KeyUp
        ' Key presses in these boxes recompute all header totals.
        CalculoDatosCabecera()
    End Sub

    ' Una línea grabada, descartada o borrada: los totales de la cabecera se rehacen con sus líneas, como en la factura de venta.
    Private Sub btnAceptarLinea_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAceptar.Click, btnCancelar.Click, TBtnEliminar.Click
        CalculoDatosCabecera()
    End Sub

    Private Sub text_15_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles text_15.SelectedIndexChanged
        If Me.FormularioCargado Then
            ' Column 0 above 0 means a real IVA rate was chosen. Its column 3 is copied to the RE
            ' percentage (17); otherwise box 17 keeps its value.
            If text_15.SelectedItem IsNot Nothing AndAlso text_15.SelectedItem(0) > 0 Then
                text_17.Text = text_15.SelectedItem(3)
            End If
            ' Recomputes on every selection change once the form is loaded, even when box 17 was
            ' left unchanged.
            CalculoDatosCabecera()
        End If
    End Sub

#End Region

End Class
