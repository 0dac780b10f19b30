Partial Public Class PedCompra_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    ' The header and line helpers the order form calls, as its delivery-note sibling
    ' AlCompraCab_F_General holds them. Header boxes: text_4 supplier id, text_5 its name, text_7 supplier
    ' type, text_9 payment condition, text_10 payment form, text_11 to text_24 the totals; line boxes
    ' txtpedcompralinea_6 quantity, _7 price, _8 subtotal, _9 discount %, _10 discount, _13 line total.

    Private Sub LimpiarCajasCabecera()
        Dim ctrls As IEnumerator = SplitContainer4.Panel2.Controls.GetEnumerator()
        While ctrls.MoveNext
            Dim cajaActual As Object = ctrls.Current
            ' Only search-linked plain boxes are cleared; counter boxes keep their values.
            If TypeOf (cajaActual) Is CLPTextBox.TextBoxEx Then
                If (cajaActual.CbBuscarPosicion >= 0) And (cajaActual.CbBuscarEntidad <> "CfgContador") And _
                   (cajaActual.CbTipoTexto = CLPTextBox.TipTexto.Normal) And (cajaActual.CbBuscarEntidad <> "") Then
                    cajaActual.Text = ""
                End If
            End If
        End While
    End Sub

    Private Sub DescripcionCondicionPago()
        'Pone la descripcion de la condicion de pago en la caja correspondiente
        Try
            If Not text_9.Text = "" Then
                Dim con As New DATConSQLServer.ConexionSQLSERVER
                con.AgregarParametro("idCnPago", CInt(text_9.Text))
                Dim dts As DataTable = con.CargarDataTable("SELECT Descripcion,RecargoFinanciero,DtoProntoPago FROM CnPago WHERE (idCnPago = @idCnPago)", , Global.NEGGeneral.General.tipoAcceso.FichaGeneral)
                If dts.Rows.Count > 0 Then
                    text_28.Text = dts.Rows(0).Item(0).ToString
                    text_19.Text = dts.Rows(0).Item(1).ToString
                    text_23.Text = dts.Rows(0).Item(2).ToString
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "DescripcionCondicionPago", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub EnlazarFormaCondicionCobro()
        'Busca la condición de pago y la forma de pago del proveedor
        Try
            If Not text_4.Text = "" Then
                Dim con As New DATConSQLServer.ConexionSQLSERVER
                con.AgregarParametro("idProveedor", CInt(text_4.Text))
                Dim dtsCondiciones As DataTable = con.CargarDataTable(" SELECT  ProAnexo.idTipFormaPago, CnPago.Descripcion, CnPago.DtoProntoPago, CnPago.RecargoFinanciero, " & _
                         " ProAnexo.idCnPago, ProAnexo.idTipIva FROM ProAnexo INNER JOIN CnPago ON ProAnexo.idCnPago = CnPago.idCnPago " & _
                         " WHERE (idProveedor = @idProveedor)", , Global.NEGGeneral.General.tipoAcceso.FichaGeneral)
                ' The payment fields are reset first, so a supplier with no terms keeps none of the previous one's.
                text_9.Text = "0"
                text_10.SelectedValue = 0
                text_15.SelectedValue = 0
                text_28.Text = "0"
                text_19.Text = "0"
                text_23.Text = "0"
                text_17.Text = "0"
                If dtsCondiciones.Rows.Count > 0 Then
                    text_10.SelectedValue = dtsCondiciones.Rows(0).Item(0)
                    text_28.Text = dtsCondiciones.Rows(0).Item(1).ToString
                    text_19.Text = dtsCondiciones.Rows(0).Item(3).ToString
                    text_23.Text = dtsCondiciones.Rows(0).Item(2).ToString
                    text_9.Text = dtsCondiciones.Rows(0).Item(4).ToString
                    text_15.SelectedValue = dtsCondiciones.Rows(0).Item(5).ToString
                    Dim dtsTipo As DataTable = con.CargarDataTable(" SELECT idTipProveedor FROM Proveedor WHERE (idProveedor = @idProveedor)", , Global.NEGGeneral.General.tipoAcceso.FichaGeneral)
                    If dtsTipo.Rows.Count > 0 Then text_7.SelectedValue = dtsTipo.Rows(0).Item(0)
                Else
                    MessageBox.Show("El Proveedor " & text_5.Text & " " & vbCrLf & _
                                    "no tiene ni forma de pago ni condición de pago asignada", "EnlazarFormaCondicionCobro", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EnlazarFormaCondicionCobro", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BusquedaRadioButton(ByVal NombraTabla As String, ByVal sender As Object)
        txtpedcompralinea_6.Text = 1
        txtpedcompralinea_4.Text = -1
        txtpedcompralinea_3.Text = -1
        txtpedcompralinea_5.CbBuscarPosicion = 2
        ' Material searches go to the MaterialCompra entity; the tag and the entity stay the same.
        If NombraTabla = "Material" Then
            BtnBusquedaEspecial.Tag = NombraTabla & "Compra"
            txtpedcompralinea_5.CbBuscarEntidad = NombraTabla & "Compra"
        Else
            BtnBusquedaEspecial.Tag = NombraTabla
            txtpedcompralinea_5.CbBuscarEntidad = NombraTabla
        End If
        ultimoBoton = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton)
        LanzarVentanaBusqueda(CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString, CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton))
    End Sub

    Private Sub CalcularDatosLinea()
        ' Empty boxes count as 0, so CDbl does not throw on a blank quantity, price or discount.
        For Each caja As CLPTextBox.TextBoxEx In New CLPTextBox.TextBoxEx() {txtpedcompralinea_6, txtpedcompralinea_7, txtpedcompralinea_8, txtpedcompralinea_9, txtpedcompralinea_10, txtpedcompralinea_12, txtpedcompralinea_13}
            If caja.Text = "" Then caja.Text = 0
        Next
        Try
            Dim dts As DataTable = negFichaFinanciero.CalcularLineaFinanciero(CDbl(txtpedcompralinea_6.Text), CDbl(txtpedcompralinea_7.Text), CDbl(txtpedcompralinea_9.Text), NEGFichas.Financiero.Entidad.COMPRAS)
            txtpedcompralinea_8.Text = dts.Rows(0).Item("SUBTOTAL")
            txtpedcompralinea_10.Text = dts.Rows(0).Item("DESCEUROS")
            txtpedcompralinea_13.Text = dts.Rows(0).Item("TOTALLINEA")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CalcularDatosLinea", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub CalculoDatosCabecera()
        ' Skipped while the form loads, so events fired while it is filled do not total half-loaded data.
        If FormularioCargado Then
            Dim SubTotalPedido As Double = negFichaFinanciero.CalcularSubTotalFactura("PedCompra", "PedCompraLinea", idTabla)
            For Each caja As CLPTextBox.TextBoxEx In New CLPTextBox.TextBoxEx() {text_11, text_12, text_13, text_14, text_16, text_17, text_18, text_19, text_20, text_21, text_23, text_24}
                If caja.Text = "" Then caja.Text = 0
            Next
            Try
                Dim dts As DataTable = negFichaFinanciero.CalcularCabeceraFinanciero(SubTotalPedido, CDbl(text_12.Text), CDbl(text_15.SelectedItem(2)), CDbl(text_17.Text), CDbl(text_19.Text), CDbl(text_23.Text))
                text_11.Text = dts.Rows(0).Item("SUBTOTAL")
                text_13.Text = dts.Rows(0).Item("DESCEUROS")
                text_14.Text = dts.Rows(0).Item("BASEIMPONIBLE")
                text_16.Text = dts.Rows(0).Item("IVAEUROS")
                text_24.Text = dts.Rows(0).Item("PROPAGOEUROS")
                text_20.Text = dts.Rows(0).Item("RFEUROS")
                text_18.Text = dts.Rows(0).Item("REEUROS")
                text_21.Text = dts.Rows(0).Item("TOTALCAB").ToString
            Catch ex As Exception
                MessageBox.Show(ex.Message, "CalculoDatosCabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try
        End If
    End Sub

End Class
