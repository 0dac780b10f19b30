' Fills and clears the header fields of the purchase form. It clears the search-bound text boxes
' in the header panel, takes the counter number when estadoPrincipal is 1, and loads the
' description, surcharge and discount of a payment condition from CnPago. It also loads a
' supplier's payment form, condition and tax type from ProAnexo joined to CnPago. All methods
' share the form's text_ controls, and each one catches its own exceptions and shows them in a
' message box.
Imports NEGGeneral
Imports CLPComboBox
Imports CLPTextBox

Imports NEGFichas
Imports ComponentFactory.Krypton.Toolkit
Imports System.Windows.Forms
Imports CLPDateTimePicker
Imports CLPCheckBox
Imports Janus.Windows.GridEX
Imports CLPLabel
Imports C1.Win.C1TrueDBGrid
Imports PREFormFichaFinanciero

Partial Public Class AlCompraCab_F_General
    Inherits FormFichaFinanciero

    ''' <summary>
    ''' Clears only text boxes in SplitContainer4.Panel2 that have a search position of zero or
    ''' more, a non-empty search entity other than "CfgContador", and normal text type. Every other
    ''' control keeps its value.
    ''' </summary>
    Private Sub LimpiarCajasCabecera()
        Try
            For Each C As Object In SplitContainer4.Panel2.Controls
                If TypeOf C Is TextBoxEx Then
                    If DirectCast(C, TextBoxEx).CbBuscarPosicion >= 0 And DirectCast(C, TextBoxEx).CbBuscarEntidad <> "CfgContador" And _
                            DirectCast(C, TextBoxEx).CbTipoTexto = CLPTextBox.TipTexto.Normal And _
                            DirectCast(C, TextBoxEx).CbBuscarEntidad <> "" Then
                        DirectCast(C, TextBoxEx).Text = ""
                    End If
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Limpiar Cajas Cabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub ComprobarContador()
        Try
            ' NegFicha fills text_1 and text_22, and their values are then copied to NumOficial
            ' and idCfgContador. If text_22 is not numeric, CInt throws and the error goes to the
            ' message box.
            If CInt(estadoPrincipal) = 1 Then
                NegFicha.ComprobarContadorPredefinido(text_1, text_22, text_27, idCfgCampo, tabla)
                NumOficial = text_1.Text
                idCfgContador = CInt(text_22.Text)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Comprobar Contador", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub DescripcionCondicionPago()

        Dim consulta As String
        Dim dt As New DataTable
        Try
            If text_9.Text <> "" Then
                ' CInt turns text_9 into a whole number before the query is built, so text that is
                ' not numeric fails here. The columns come back in the order text_28, text_19,
                ' text_23.
                consulta = "SELECT Descripcion,RecargoFinanciero,DtoProntoPago FROM CnPago WHERE (idCnPago = " + CInt(text_9.Text).ToString() + ")"
                dt = NegFicha.EjecutarSelect(consulta, General.tipoAcceso.Datos)
                ' With no matching row, the three boxes keep their earlier values.
                If dt.Rows.Count > 0 Then
                    text_28.Text = dt.Rows.Item(0).Item(0).ToString
                    text_19.Text = dt.Rows.Item(0).Item(1).ToString
                    text_23.Text = dt.Rows.Item(0).Item(2).ToString
                End If

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "DescripcionCondicionPago", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub EnlazarFormaCondicionCobro()
        Dim dt As New DataTable
        Dim stringSql As String
        Try
            If text_3.Text <> "" Then

                stringSql = " SELECT  ProAnexo.idTipFormaPago, CnPago.Descripcion,  " & _
                            "     CnPago.DtoProntoPago, CnPago.RecargoFinanciero, " & _
                            "       ProAnexo.idCnPago,ProAnexo.idTipIva  FROM " & _
                            " ProAnexo " & _
                            " INNER JOIN  CnPago ON ProAnexo.idCnPago = CnPago.idCnPago " & _
                            " WHERE     (idProveedor = " + CInt(text_3.Text).ToString() + ")"
                dt = NegFicha.EjecutarSelect(stringSql, General.tipoAcceso.Datos)
                ' Everything is reset to zero first, so a supplier with no annex row does not keep
                ' the previous supplier's payment data.
                text_7.SelectedValue = 0
                text_9.Text = "0"
                text_10.SelectedValue = 0
                text_15.SelectedValue = 0
                text_28.Text = "0"
                text_19.Text = "0"
                text_23.Text = "0"
                text_17.Text = "0"
                If dt.Rows.Count > 0 Then
                    ' Only the first row is used. Column 0 goes to text_10, 1 to text_28, 3 to
                    ' text_19, 2 to text_23, 4 to text_9 and 5 to text_15.
                    text_10.SelectedValue = dt.Rows.Item(0).Item(0)
                    text_28.Text = dt.Rows(0).Item(1).ToString()
                    text_19.Text = dt.Rows(0).Item(3).ToString()
                    text_23.Text = dt.Rows(0).Item(2).ToString()
                    text_9.Text = dt.Rows(0).Item(4).ToString()
                    text_15.SelectedValue = dt.Rows(0).Item(5).ToString()
                    ' TipoProveedor runs only when the supplier has an annex row.
                    TipoProveedor(CInt(text_3.Text))
                Else
                    MessageBox.Show("El Proveedor " + text_4.Text + " " + ControlChars.NewLine + "no tiene ni forma de pago ni condición de pago asignada", "EnlazarFormaCondicionCobro", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Enlazar Forma Condición Cobro", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class
