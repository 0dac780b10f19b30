' Loads client defaults, picks a line price from the client's tariffs and recalculates line and
' header totals for a billing form with header and line boxes. The client id in text_3 drives SQL
' lookups for the default billing address and the payment day. When either is missing, a message
' is queued in dterror instead of being shown. AplicarTarifas decides by tariff count whether to
' apply the normal price, the single tariff, or a user prompt that opens a search over the
' tarifaprecio procedure. Line and header amounts come from NegFichaFin after blank boxes are set
' to 0, and ObtenerFactor keeps the sale-unit and internal-unit quantities in step.
Imports System.Data.SqlClient
Imports NEGGeneral.General
Imports CLPTextBox.TextBoxEx
Imports NEGGeneralAdvGrid
Imports PREHerramientaBuscarAG.FrmBuscar

Imports PREHerramientaBuscar.FRMBuscar

Imports PREAsignacionProyectos.Utilidades

Partial Public Class FaVenta_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    ''' <summary>
    ''' Last line total from CalcularDatosLinea, converted from the text placed in txtfaventalin_13.
    ''' </summary>
    Private totLinea As Double
    ''' <summary>
    ''' When True, and the billable-concepts option is not checked, CalcularDatosLinea takes its
    ''' quantity from txtfaventalin_21 instead of txtfaventalin_6.
    ''' </summary>
    Private PPUI As Boolean

    ''' <summary>
    ''' Fills address boxes text_6 to text_10 from the client's default address, or queues an error
    ''' when there is none.
    ''' </summary>
    Private Sub EnlazarDomicilioPredeterminado()
        Try
            If Me.text_3.Text <> "" Then
                Dim ssql As String

                ' Only rows with Predeterminado = 1 and address type 4 match. The WHERE tests the
                ' outer-joined type table, so addresses with no type row drop out as well. CInt
                ' throws on non-numeric client text, and the catch reports that.
                ssql = " SELECT CliDomicilio.idCliDomicilio, CliDomicilio.Direccion, CliDomicilio.Poblacion, TipProvincia.DesTipProvincia, CliDomicilio.CP " & _
                       "FROM CliDomicilio LEFT OUTER JOIN  TipProvincia ON CliDomicilio.idTipProvincia = TipProvincia.idTipProvincia " & _
                       " LEFT OUTER JOIN TIPDOMICILIOCLIENTE ON CLIDOMICILIO.IDTIPDOMICILIOCLIENTE = TIPDOMICILIOCLIENTE.IDTIPDOMICILIOCLIENTE " & _
                       " WHERE (CliDomicilio.idCliente = " & CInt(Me.text_3.Text) & ") " & _
                       " AND (CliDomicilio.Predeterminado = 1)" & _
                       " AND  (TIPDOMICILIOCLIENTE.IDTIPDOMICILIOCLIENTE=4) "

                Dim dt As DataTable = NegFicha.EjecutarSelect(ssql, tipoAcceso.SinTransaccion)

                ' The boxes are cleared first so a previous client's address does not remain when
                ' this client has none.
                LimpiarCajasDomicilioPredeterminado(True)

                If dt.Rows.Count > 0 Then

                    ' Column order follows the SELECT: id, address, town, province, postcode.
                    ' Province (column 3) goes to text_9 and postcode (column 4) goes to text_10.
                    Me.text_6.Text = dt.Rows(0).Item(0).ToString
                    Me.text_7.Text = dt.Rows(0).Item(1).ToString
                    Me.text_8.Text = dt.Rows(0).Item(2).ToString
                    Me.text_10.Text = dt.Rows(0).Item(4).ToString
                    Me.text_9.Text = dt.Rows(0).Item(3).ToString


                Else
                    ' The message is added to dterror rather than shown, so it can be reported
                    ' together with other missing data.
                    dterror.Rows.Add(Me.text_5.Text & " no tiene ningún domicilio de facturación predeterminado. Revise Cliente-Domicilio.")

                End If

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EnlazarDomicilioPredeterminado", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    ''' <summary>
    ''' Reads the client's payment day from CliAnexo and puts its description in text_39 and its id
    ''' in text_26.
    ''' </summary>
    Private Sub DiaDePago()
        Try
            If Me.text_3.Text <> "" Then

                Dim idcliente As Integer
                Dim dt As New DataTable
                Dim ssql As String
                idcliente = CInt(Me.text_3.Text)

                ssql = " Select TipDiaPago.DesTipDiaPago,CliAnexo.idTipDiaPago " & _
                        " FROM CliAnexo " & _
                        " INNER JOIN  TipDiaPago ON CliAnexo.idTipDiaPago = TipDiaPago.idTipDiaPago " & _
                        " WHERE idCliente = " & idcliente & ""

                dt = NegFicha.EjecutarSelect(ssql, tipoAcceso.SinTransaccion)

                If dt.Rows.Count > 0 Then
                    ' If a row exists but its description is null, neither box is changed and no
                    ' error is queued.
                    If dt.Rows(0).Item(0) IsNot DBNull.Value Then

                        Me.text_39.Text = dt.Rows(0).Item(0).ToString
                        Me.text_26.Text = dt.Rows(0).Item(1).ToString
                    End If

                Else
                    dterror.Rows.Add(Me.text_5.Text & " no tiene día de pago definido. Revise Cliente-Anexo.")


                End If

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "DiaDePago", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Clears the discount box (9) and the price box (7) before a new price is assigned.
    ''' </summary>
    Private Sub BorrarDatosPrecio()
        Me.txtfaventalin_9.Text = ""
        Me.txtfaventalin_7.Text = ""

    End Sub
    ''' <summary>
    ''' Points both boxes at the tarifaprecio search entity, position 3 for the discount box and
    ''' position 2 for the price box. Each entity is blanked before it is set again.
    ''' </summary>
    Private Sub DarPosicionyEntidadCajas()
        Me.txtfaventalin_9.CbBuscarEntidad = ""
        Me.txtfaventalin_7.CbBuscarEntidad = ""

        Me.txtfaventalin_9.CbBuscarEntidad = "tarifaprecio"
        Me.txtfaventalin_9.CbBuscarPosicion = 3

        Me.txtfaventalin_7.CbBuscarEntidad = "tarifaprecio"
        Me.txtfaventalin_7.CbBuscarPosicion = 2

    End Sub
    ''' <summary>
    ''' Both Doubles are written into the text boxes through implicit conversion to String.
    ''' </summary>
    Private Sub UnaSolaTarifa(ByVal PrecioMaterial As Double, ByVal DescuentoMaterial As Double)
        Try

            BorrarDatosPrecio()

            txtfaventalin_9.Text = DescuentoMaterial
            txtfaventalin_7.Text = PrecioMaterial

        Catch ex As Exception
            MessageBox.Show(ex.Message, "UnaSolaTarifa", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Asks the user before a tariff is chosen. The question is shown outside the Try, so an error
    ''' there is not caught here.
    ''' </summary>
    Private Sub VariasTarifas(ByVal idTarifa As Integer, ByVal desctar As String)
        Dim respuesta As DialogResult
        respuesta = MessageBox.Show(" El Material / CntFacturable : " + txtfaventalin_5.Text.ToString + "tiene varias tarífas. " + Chr(13) + _
                    Chr(10) + " ¿ Desea  ver las tarifas que tiene ? " + Chr(13) + Chr(10) + " Si eligue NO se le aplicara el precio normal del producto", " Ver Tarífas", MessageBoxButtons.YesNo, _
                    MessageBoxIcon.Information)
        Try
            If respuesta = Windows.Forms.DialogResult.Yes Then
                BorrarDatosPrecio()
                DarPosicionyEntidadCajas()

                Dim ssql As String
                ' Any single quote in the tariff description is doubled, so the text stays one SQL
                ' string literal inside the EXEC.
                ssql = "EXEC PBuscar_tarifaprecio  " + CInt(Me.text_3.Text).ToString() + ",'" + Replace(desctar, "'", "''") + "'"

                Dim frm As PREHerramientaBuscar.FRMBuscar
                ' The search form runs the procedure and is opened with this form as its owner.
                ' The boxes set up by DarPosicionyEntidadCajas are the ones meant to receive the
                ' chosen tariff.
                frm = New PREHerramientaBuscar.FRMBuscar(ssql, "tarifaprecio", Me.JTab, Me.tablaRel.ToString(), Nothing)
                NegGeneral.AbrirVentana(frm, Me, tipoFormulario.Formulario)
            Else
                ' Answering No falls back to the product's normal price.
                AsignarPrecioNormal()

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "VariasTarifas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the material (box 3) before the billable concept (box 4). For a material, column 1 of
    ''' the returned row is the discount and column 0 is the price.
    ''' </summary>
    Private Sub AsignarPrecioNormal()
        Dim dt As New DataTable
        Try
            If Me.txtfaventalin_3.Text <> "" Then
                dt = NegFichaFin.PrecioCliente(Me.text_3.Text, Me.txtfaventalin_3.Text, "MATERIAL")
                Me.txtfaventalin_9.Text = dt.Rows(0).Item(1).ToString
            ElseIf Me.txtfaventalin_4.Text <> "" Then
                dt = NegFichaFin.PrecioCntFacturable(Me.txtfaventalin_4.Text)
            End If
            ' The quantity is reset to 1 together with the price.
            Me.txtfaventalin_6.Text = "1"
            ' If both boxes are empty, dt stays empty and reading row 0 throws, which the catch
            ' reports.
            Me.txtfaventalin_7.Text = dt.Rows(0).Item(0).ToString
        Catch ex As Exception
            MessageBox.Show(ex.Message, "AsignarPrecioNormal", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' The tariff lookup is keyed on material when box 3 has a value, otherwise on billable
    ''' concept, and only when a client is set.
    ''' </summary>
    Private Sub AplicarTarifas()
        Dim dt As New DataTable
        Try
            If Me.text_3.Text <> "" Then

                If Me.txtfaventalin_3.Text <> "" Then
                    dt = NegFichaFin.TarifasCliente(Me.text_3.Text, Me.txtfaventalin_3.Text, "Material")
                ElseIf Me.txtfaventalin_4.Text <> "" Then
                    dt = NegFichaFin.TarifasCliente(Me.text_3.Text, Me.txtfaventalin_4.Text, "CntFacturable")
                End If
                ' If both boxes are empty, dt stays the empty new table, the count is 0 and the
                ' normal-price path runs.
                Dim numfilasTarifas As Integer = dt.Rows.Count

                Select Case numfilasTarifas
                    Case 0
                        AsignarPrecioNormal()

                    Case 1

                        ' Column 0 of the tariff row is the price and column 1 is the discount.
                        UnaSolaTarifa(dt.Rows(0).Item(0), dt.Rows(0).Item(1))

                    Case Is > 1

                        ' Passes column 0 and the text of column 5 from the first tariff row.
                        ' Column 5 becomes the description argument of the search procedure.
                        VariasTarifas(dt.Rows(0).Item(0), dt.Rows(0).Item(5).ToString)
                End Select
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "AplicarTarifas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Blank line boxes become 0 so the numeric conversions in CalcularDatosLinea do not fail on
    ''' empty text.
    ''' </summary>
    Private Sub AsignarValorDatosLinea()

        If Me.txtfaventalin_6.Text = "" Then Me.txtfaventalin_6.Text = 0
        If Me.txtfaventalin_7.Text = "" Then Me.txtfaventalin_7.Text = 0
        If Me.txtfaventalin_8.Text = "" Then Me.txtfaventalin_8.Text = 0
        If Me.txtfaventalin_9.Text = "" Then Me.txtfaventalin_9.Text = 0
        If Me.txtfaventalin_10.Text = "" Then Me.txtfaventalin_10.Text = 0

        If Me.txtfaventalin_12.Text = "" Then Me.txtfaventalin_12.Text = 0
        If Me.txtfaventalin_13.Text = "" Then Me.txtfaventalin_13.Text = 0
        If Me.txtfaventalin_21.Text = "" Then Me.txtfaventalin_21.Text = 0

    End Sub
    ''' <summary>
    ''' Recomputes subtotal, discount amount and line total from quantity, price (7) and discount
    ''' (9).
    ''' </summary>
    Private Sub CalcularDatosLinea()
        AsignarValorDatosLinea()
        Try
            Dim dt As New DataTable
            ' A lone minus sign in either quantity box is not yet a number, so the calculation is
            ' skipped until more is typed.
            If Not Me.txtfaventalin_6.Text = "-" And Not Me.txtfaventalin_21.Text = "-" Then
                ' For billable concepts, the sale quantity is used and copied to the internal
                ' quantity, so both boxes agree.
                If Me.RadioButConceptosFacturables.Checked = True Then
                    dt = NegFichaFin.CalcularLineaFinanciero(Me.txtfaventalin_6.Text, Me.txtfaventalin_7.Text, Me.txtfaventalin_9.Text, NEGFichas.Financiero.Entidad.FaVenta)
                    Me.txtfaventalin_21.Text = Me.txtfaventalin_6.Text
                ElseIf PPUI Then
                    ' With PPUI set, the internal-unit quantity (21) is the one priced.
                    dt = NegFichaFin.CalcularLineaFinanciero(Me.txtfaventalin_21.Text, Me.txtfaventalin_7.Text, Me.txtfaventalin_9.Text, NEGFichas.Financiero.Entidad.FaVenta)
                Else
                    dt = NegFichaFin.CalcularLineaFinanciero(Me.txtfaventalin_6.Text, Me.txtfaventalin_7.Text, Me.txtfaventalin_9.Text, NEGFichas.Financiero.Entidad.FaVenta)

                End If

                ' The result row is read by column name, and each value is converted to text when
                ' assigned.
                Me.txtfaventalin_8.Text = dt.Rows(0).Item("SUBTOTAL")
                Me.txtfaventalin_10.Text = dt.Rows(0).Item("DESCEUROS")
                Me.txtfaventalin_13.Text = dt.Rows(0).Item("TOTALLINEA")
                Me.totLinea = Me.txtfaventalin_13.Text
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CalcularDatosLinea", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Blank header boxes become 0 before they are passed as numbers to CalcularCabeceraFinanciero.
    ''' </summary>
    Private Sub AsignarValorCajasCabecera()
        If Me.text_15.Text = "" Then Me.text_15.Text = 0
        If Me.text_16.Text = "" Then Me.text_16.Text = 0
        If Me.text_17.Text = "" Then Me.text_17.Text = 0
        If Me.text_18.Text = "" Then Me.text_18.Text = 0
        If Me.text_20.Text = "" Then Me.text_20.Text = 0
        If Me.text_21.Text = "" Then Me.text_21.Text = 0

        If Me.text_22.Text = "" Then Me.text_22.Text = 0
        If Me.text_23.Text = "" Then Me.text_23.Text = 0
        If Me.text_25.Text = "" Then Me.text_25.Text = 0
        If Me.text_24.Text = "" Then Me.text_24.Text = 0
        If Me.text_29.Text = "" Then Me.text_29.Text = 0
        If Me.text_30.Text = "" Then Me.text_30.Text = 0
        If Me.text_31.Text = "" Then Me.text_31.Text = 0
        If Me.text_32.Text = "" Then Me.text_32.Text = 0
        If Me.text_33.Text = "" Then Me.text_33.Text = 0
    End Sub
    ''' <summary>
    ''' Recomputes header amounts (subtotal, discount, tax base, taxes, retentions and totals) and
    ''' writes them back into the header boxes.
    ''' </summary>
    Private Sub CalculoDatosCabecera()
        Dim dt As New DataTable
        ' Nothing runs until FormularioCargado is set.
        If FormularioCargado Then
            Try
                Dim SubTotal As Double
                ' The subtotal is taken from CalcularSubTotalFactura for the FaVenta and
                ' FaVentaLin tables and the current idTabla, not from the line boxes on screen.
                SubTotal = NegFichaFin.CalcularSubTotalFactura("FaVenta", "FaVentaLin", Me.idTabla)

                AsignarValorCajasCabecera()

                ' The two combo boxes pass column 2 of their selected item, so each needs a
                ' selection or the call throws and the catch reports it.
                dt = NegFichaFin.CalcularCabeceraFinanciero(SubTotal, Me.text_16.Text, Me.text_19.SelectedItem(2), Me.text_21.Text, Me.text_23.Text, Me.text_29.Text, Me.text_31.SelectedItem(2))
                Me.text_15.Text = dt.Rows(0).Item("SUBTOTAL")
                Me.text_17.Text = dt.Rows(0).Item("DESCEUROS")
                Me.text_18.Text = dt.Rows(0).Item("BASEIMPONIBLE")
                Me.text_20.Text = dt.Rows(0).Item("IVAEUROS")
                Me.text_30.Text = dt.Rows(0).Item("PROPAGOEUROS")
                Me.text_24.Text = dt.Rows(0).Item("RFEUROS")
                Me.text_25.Text = dt.Rows(0).Item("TOTALCAB")
                Me.text_22.Text = dt.Rows(0).Item("REEUROS")
                Me.text_32.Text = dt.Rows(0).Item("IRPFEUROS")
                Me.text_33.Text = dt.Rows(0).Item("TOTALSINRETENCION")

            Catch ex As Exception
                MessageBox.Show(ex.Message, "CalculoDatosCabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Shows or hides the size and txtfaventalin_20 controls together, based on whether
    ''' EmpEspecifico has any row for this idCfgCampo.
    ''' </summary>
    Private Sub comprobarEspecifico()
        Dim dt As New DataTable
        Try
            dt = Me.ngSQL.EjecutarSelect("SELECT * FROM EmpEspecifico WHERE idcfgcampo=" & Me.idCfgCampo, Grid.tipoAcceso.SinTransaccion)
            If dt.Rows.Count > 0 Then

                Me.cmbfaventalin_19.Visible = True
                Me.Talla_3.Visible = True
                Me.BtnBuscarTalla.Visible = True
                Me.LabelEx83.Visible = True
                Me.LabelEx82.Visible = True
                Me.txtfaventalin_20.Visible = True

            Else
                Me.cmbfaventalin_19.Visible = False
                Me.Talla_3.Visible = False
                Me.BtnBuscarTalla.Visible = False
                Me.LabelEx83.Visible = False
                Me.LabelEx82.Visible = False
                Me.txtfaventalin_20.Visible = False

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarEspecifico", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Syncs the two quantities of a material line, using Origen to say which box the user edited.
    ''' Other Origen values change nothing.
    ''' </summary>
    Private Sub comprobarCantidades(ByVal Origen As String)
        Dim factor As Double
        Dim mat As Integer
        Dim cuv As Double
        Dim cui As Double

        ' Non-numeric material text raises here with no local catch, so the error reaches the
        ' caller.
        If Me.txtfaventalin_3.Text = "" Then
            mat = 0
        Else
            mat = Me.txtfaventalin_3.Text
        End If

        If mat > 0 Then

            If Me.txtfaventalin_21.Text = "" Then
                cui = 0
            Else
                cui = Me.txtfaventalin_21.Text
            End If

            If Me.txtfaventalin_6.Text = "" Then
                cuv = 0
            Else
                ' CInt rounds the sale quantity to a whole number.
                cuv = CInt(Me.txtfaventalin_6.Text)
            End If
            ' The factor is the number of sale units per internal unit, as ObtenerFactor derives
            ' it.
            factor = Me.ObtenerFactor(mat)
            Select Case Origen
                Case "CUI"
                    Dim resul As Double
                    Dim resuli As Integer
                    resul = cui * factor
                    ' -Int(-x) rounds up. For example, cui 2.5 with factor 3 gives 7.5, and
                    ' -Int(-7.5) = 8 sale units.
                    resuli = -Int(-resul)
                    Me.txtfaventalin_6.Text = resuli
                Case "CUV"
                    ' Division back to internal units is not rounded. For example, 8 sale units
                    ' with factor 3 gives about 2.667.
                    Me.txtfaventalin_21.Text = Me.txtfaventalin_6.Text / factor

            End Select

        End If
    End Sub
    ''' <summary>
    ''' Returns an Object holding the conversion factor, and falls back to 1 whenever it cannot be
    ''' found.
    ''' </summary>
    Private Function ObtenerFactor(ByVal idMat As Integer)
        Dim dt As New DataTable
        ' Only the first unit row flagged Venta is used, and the first flagged Interna is used
        ' below. -1 marks that a unit is missing.
        dt = ngSQL.EjecutarSelect("SELECT * FROM RLMatUdMedida WHERE idMaterial=" & idMat & " AND Venta=1", Grid.tipoAcceso.SinTransaccion)
        Dim uv As Integer
        If dt.Rows.Count > 0 Then
            uv = dt.Rows(0).Item("idTipUnidadMedida")
        Else
            uv = -1
        End If
        Dim dti As New DataTable
        dti = ngSQL.EjecutarSelect("SELECT * FROM RLMatUdMedida WHERE idMaterial=" & idMat & " AND Interna=1", Grid.tipoAcceso.SinTransaccion)
        Dim ui As Integer
        If dti.Rows.Count > 0 Then
            ui = dti.Rows(0).Item("idTipUnidadMedida")
        Else
            ui = -1
        End If
        Dim factor As Double

        If ui = -1 Or uv = -1 Then
            factor = 1
        Else
            Dim dtu1 As New DataTable
            ' A row keyed internal A to sale B gives its Factor directly. For example, Factor 12
            ' returns 12.
            dtu1 = ngSQL.EjecutarSelect("SELECT * FROM MatUdMedidaAB WHERE idMaterial=" & idMat & " AND idTipUniMedA=" & ui & " AND idTipUniMedB=" & uv, Grid.tipoAcceso.SinTransaccion)
            If dtu1.Rows.Count > 0 Then
                factor = dtu1.Rows(0).Item("Factor")
            Else
                Dim dtu2 As New DataTable
                dtu2 = ngSQL.EjecutarSelect("SELECT * FROM MatUdMedidaAB WHERE idMaterial=" & idMat & " AND idTipUniMedA=" & uv & " AND idTipUniMedB=" & ui, Grid.tipoAcceso.SinTransaccion)
                If dtu2.Rows.Count > 0 Then
                    ' Only the reverse pair exists, so its Factor is inverted. For example, a
                    ' Factor of 12 gives 1/12, about 0.0833.
                    factor = 1 / dtu2.Rows(0).Item("Factor")
                Else
                    ' With no pair in either direction the units are treated as equal.
                    factor = 1
                End If
            End If
        End If
        Return factor
    End Function

End Class
