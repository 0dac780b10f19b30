' Supports a budget form's header and line editing: clearing lookup boxes, checking the predefined
' counter, loading the client's default shipping address, picking an item for a budget line and
' recalculating that line's amounts. The line flow runs from BusquedaRadioButton, which resets the
' line boxes and fills the chosen item, to CalcularDatosLinea, which first fills empty numeric
' boxes with zero through AsignarValorDatosLinea. Every method here catches its own exceptions and
' shows them in a message box instead of passing them to the caller.
Imports CLPTextBox
Imports NEGFichas.Financiero
Namespace PREPresupuesto
Partial Public Class Presupuesto_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

#Region "Declaraciones"
    Dim ngSQL As New NEGGeneralAdvGrid.SQL
    Dim NegGeneral As New NEGGeneral.General
    Dim NegFicha As New NEGFichas.General
    Dim negFichaFinanciero As New NEGFichas.Financiero
    Dim ultimoBoton As New ComponentFactory.Krypton.Toolkit.KryptonButton
    Dim ContadorActivo, EstadoGBFactor As Boolean
    Dim idPersonalRelizador As String
#End Region

#Region "Load Form"
    Public Sub New()

        ValidarCabecera = True

        ' Llamada necesaria para el diseñador.
        Try
            InitializeComponent()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CONSTRUCTOR", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#Region "Funciones"
    Private Sub LimpiarCajasCabecera()
        Dim Control As New Object

        Try

            For Each Control In SplitContainer4.Panel2.Controls

                If TypeOf (Control) Is TextBoxEx Then
                    ' The position is converted to text and compared as a string, so the test
                    ' follows string ordering, not numeric order. Because And does not
                    ' short-circuit, all four conditions are evaluated. Only Normal boxes with a
                    ' non-empty search entity other than the counter entity are cleared.
                    If CType(Control, TextBoxEx).CbBuscarPosicion.ToString >= "0" And CType(Control, TextBoxEx).CbBuscarEntidad <> "CfgContador" And CType(Control, TextBoxEx).CbTipoTexto = TipTexto.Normal And CType(Control, TextBoxEx).CbBuscarEntidad <> "" Then
                        CType(Control, TextBoxEx).Text = ""
                    End If
                End If
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "LimpiarCajasCabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub

    Private Sub ComprobarContador()
        Try


            ' The counter check runs only when the main state equals 1.
            If CInt(estadoPrincipal) = 1 Then
                NegFicha.ComprobarContadorPredefinido(text_1, text_20, text_33, idCfgCampo, tabla)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Comprobar Contador", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub


    Private Sub LimpiarCajasDomicilioPredeterminado(ByVal limpiar As Boolean)
        Try
            If limpiar = True Then

                text_22.Text = ""
                text_23.Text = ""
                text_24.Text = ""
                text_26.Text = ""
                text_25.Text = ""
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "LimpiarCajasDomicilioPredeterminado", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub


    Private Sub EnlazarDomicilioPredeterminado()
        Dim dt As New DataTable
        Try
            If text_2.Text <> "" Then


                ' The client id comes from text_2 through CLng, so non-numeric text throws and
                ' ends in the catch below. The query keeps only the client's default address with
                ' idTipDomicilioCliente 5, returning id, address, town, province and postcode in
                ' that column order.
                dt = NegFicha.EjecutarSelect(" SELECT        CliDomicilio.idCliDomicilio,        CliDomicilio.Direccion,        CliDomicilio.Poblacion,        TipProvincia.DesTipProvincia,        CliDomicilio.CP FROM        CliDomicilio LEFT OUTER JOIN        TipProvincia ON CliDomicilio.idTipProvincia = TipProvincia.idTipProvincia  WHERE        (CliDomicilio.idCliente = " & CLng(text_2.Text).ToString & ") AND        (CliDomicilio.Predeterminado = 1) AND    " & vbTab & "(CliDomicilio.idTipDomicilioCliente= 5 )", Global.NEGGeneral.General.tipoAcceso.Normal)
                ' The address boxes are cleared before the row count is checked, so an address
                ' from an earlier client never remains when none is found.
                LimpiarCajasDomicilioPredeterminado(True)

                If dt.Rows.Count > 0 Then
                    text_22.Text = dt.Rows(0)(0).ToString
                    text_23.Text = dt.Rows(0)(1).ToString
                    text_24.Text = dt.Rows(0)(2).ToString
                    ' Only the first row is used. Column 4 (postcode) goes to text_26 and column 3
                    ' (province) goes to text_25, so the box order differs from the column order.
                    text_26.Text = dt.Rows(0)(4).ToString
                    text_25.Text = dt.Rows(0)(3).ToString


                Else
                    MessageBox.Show("El Cliente " & text_4.Text.ToLower & "  no tiene ningún domicilio que sea de envio.", "Enlazar Domicilio de Tipo Envio", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If


            End If
        Catch ex As Exception

            MessageBox.Show(ex.Message, "EnlazarDomicilioPredeterminado", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub BusquedaRadioButton(ByVal NombraTabla As String, ByVal sender As Object)

        Try


            ' Each search starts from fixed defaults. Quantity 1 is copied to txtprelinea_18, and
            ' both id boxes hold -1 until a row is chosen.
            txtprelinea_6.Text = "1"
            txtprelinea_18.Text = txtprelinea_6.Text
            txtprelinea_19.Text = "0"
            txtprelinea_4.Text = "-1"
            txtprelinea_3.Text = "-1"

            txtprelinea_5.CbBuscarPosicion = 2

            ' Material searches use the entity name with "Venta" appended. The same name is stored
            ' in the button's Tag and used to build the procedure call below.
            If NombraTabla = "Material" Then
                BtnBusquedaEspecial.Tag = NombraTabla & "Venta"
                txtprelinea_5.CbBuscarEntidad = NombraTabla & "Venta"
            Else
                BtnBusquedaEspecial.Tag = NombraTabla
                txtprelinea_5.CbBuscarEntidad = NombraTabla
            End If


            ' For Material the call text becomes "PBuscar_MaterialVenta 0, 'Material_CF'". Other
            ' tables use their own name in place of MaterialVenta.
            Dim frm As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.AsignarDatos, "PBuscar_" & BtnBusquedaEspecial.Tag & " 0, 'Material_CF'", "Buscar " & NombraTabla, tabla.ToString)
            frm.ShowDialog(Me)


            ' FilaADevolver is Nothing when no row was picked, and the -1 defaults then stay in
            ' place. Column 0 goes to the Material id box or to the other id box, with -1 in the
            ' one not used.
            If Not (IsNothing(frm.FilaADevolver)) Then

                If NombraTabla = "Material" Then
                    txtprelinea_3.Text = frm.FilaADevolver(0).ToString
                    txtprelinea_4.Text = -1
                Else
                    txtprelinea_3.Text = -1
                    txtprelinea_4.Text = frm.FilaADevolver(0).ToString

                End If

                txtprelinea_5.Text = frm.FilaADevolver(2).ToString
            End If
            frm.Dispose()

        Catch ex As Exception

            MessageBox.Show(ex.Message, "BusquedaRadioButton", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub AsignarValorDatosLinea()

        Try

            ' Empty boxes become "0" so the calculation receives numeric text instead of an empty
            ' string.
            If txtprelinea_6.Text = "" Then txtprelinea_6.Text = "0"

            If txtprelinea_7.Text = "" Then txtprelinea_7.Text = "0"

            If txtprelinea_8.Text = "" Then txtprelinea_8.Text = "0"

            If txtprelinea_9.Text = "" Then txtprelinea_9.Text = "0"

            If txtprelinea_10.Text = "" Then txtprelinea_10.Text = "0"


            If txtprelinea_12.Text = "" Then txtprelinea_12.Text = "0"

            If txtprelinea_13.Text = "" Then txtprelinea_13.Text = "0"


        Catch ex As Exception

            MessageBox.Show(ex.Message, "AsignarValorDatosLinea", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub CalcularDatosLinea()

        Dim dtLineaCalculada As New DataTable

        Try


            AsignarValorDatosLinea()

            ' A "-" in either quantity box skips the whole calculation and leaves the results
            ' unchanged.
            If Not (txtprelinea_6.Text = "-") And Not (txtprelinea_20.Text = "-") Then

                ' For billable concepts the calculation uses txtprelinea_6 and mirrors it into
                ' txtprelinea_20. When PPUI is set it uses txtprelinea_20, defaulting to 0 when
                ' empty. Otherwise it uses txtprelinea_6 without touching txtprelinea_20.
                If RadioButConceptosFacturables.Checked = True Then

                    dtLineaCalculada = negFichaFinanciero.CalcularLineaFinanciero(txtprelinea_6.Text, txtprelinea_7.Text, txtprelinea_9.Text, Entidad.Presupuesto)
                    txtprelinea_20.Text = txtprelinea_6.Text
                ElseIf PPUI = True Then

                    If txtprelinea_20.Text = "" Then txtprelinea_20.Text = 0

                    dtLineaCalculada = negFichaFinanciero.CalcularLineaFinanciero(txtprelinea_20.Text, txtprelinea_7.Text, txtprelinea_9.Text, Entidad.Presupuesto)
                Else
                    dtLineaCalculada = negFichaFinanciero.CalcularLineaFinanciero(txtprelinea_6.Text, txtprelinea_7.Text, txtprelinea_9.Text, Entidad.Presupuesto)
                End If
                ' Only the first row of the result table is read. Its SUBTOTAL, DESCEUROS and
                ' TOTALLINEA columns fill the subtotal, discount and line-total boxes.
                txtprelinea_8.Text = dtLineaCalculada.Rows(0).Item("SUBTOTAL").ToString
                txtprelinea_10.Text = dtLineaCalculada.Rows(0).Item("DESCEUROS").ToString
                txtprelinea_13.Text = dtLineaCalculada.Rows(0).Item("TOTALLINEA").ToString

            End If


        Catch ex As Exception

            MessageBox.Show(ex.Message, "CalcularDatosLinea", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
#End Region

End Class
End Namespace
