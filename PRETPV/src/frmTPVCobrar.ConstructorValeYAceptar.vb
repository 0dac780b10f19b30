' Payment dialog for the TPV sale form: it either issues a voucher for the parent form's total or
' settles the current sale, handing out change or a refund. The constructor sets Origen to "EMITIR
' VALE", and btnAceptar_Click branches on Origen first, then on the sign of txtTotal. Each
' settling path runs in the same order: it asks the parent for a delivery number (CrearAlbaran),
' saves the sale with CrearAlVentaTPV, posts till movements for the filled payment boxes, writes a
' diary entry, refreshes the parent grid, prints the ticket and closes. The fields frmAlventaTPV,
' Origen, numOficial, formapago, FormaDevolucion, cliente and dni carry state between these steps.
Partial Public Class frmTPVCobrar
    Inherits System.Windows.Forms.Form


#Region "DECLARAICONES FORM"

#End Region


#Region "DECLARAICONES VARIABLES"

#End Region

    ''' <summary>
    ''' Opens the dialog in voucher-issuing mode. It fills the voucher amount from the parent form's
    ''' total and shows the seller's full name. If no PERSONAL row matches idVendedor, Rows(0)
    ''' throws, the catch shows the message and hands the error on to the caller, so no voucher is
    ''' issued without its amount and idAV.
    ''' </summary>
    Public Sub New(ByVal pfrmAlventaTPV As AlVenta_F_TPV, ByVal idVendedor As Integer, ByVal pidAlVenta As Integer)

        Try
            ' Llamada necesaria para el diseñador.
            Me.InitializeComponent()
            ' Origen is the value btnAceptar_Click tests, so "EMITIR VALE" makes Accept open the
            ' customer panel instead of settling a sale.
            emitirVale = True
            Origen = "EMITIR VALE"
            ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
            txtCheque.Text = "0"
            ' Payment boxes start at "0" because Accept's loop skips any box whose text is exactly
            ' "0", so untouched boxes add nothing to formapago and post no till movement.
            txtCredito.Text = "0"
            txtCheque.Text = "0"
            txtTarjeta.Text = "0"
            txtEfectivo.Text = "0"
            txtDevolucion.Text = "0"

            txtCheque.CbTipoTexto = CLPTextBox.TipTexto.Entero
            txtCredito.CbTipoTexto = CLPTextBox.TipTexto.Entero
            txtDevolucion.CbTipoTexto = CLPTextBox.TipTexto.Entero
            txtCheque.CbTipoTexto = CLPTextBox.TipTexto.Entero
            txtTarjeta.CbTipoTexto = CLPTextBox.TipTexto.Entero

            txtVale.Focus()

            frmAlventaTPV = pfrmAlventaTPV
            Dim dtPersonal As DataTable
            Dim nomVendedor As String
            ' Accept's cash-posting branch skips boxes named txt_idVendedor and txt_desVendedor,
            ' so these display fields never become money movements.
            txt_idVendedor.Text = idVendedor

            ' idVendedor is an Integer, so the text joined into the query is always digits.
            dtPersonal = ngFicha.EjecutarSelect("SELECT * FROM PERSONAL WHERE IDPERSONAL=" & idVendedor)
            ' The seller's name is built as Nombre, Apellido1 and Apellido2, joined by single
            ' spaces.
            nomVendedor = dtPersonal.Rows(0).Item("Nombre") & " " & dtPersonal.Rows(0).Item("Apellido1") & " " & dtPersonal.Rows(0).Item("Apellido2")

            txt_desVendedor.Text = nomVendedor


            ' Origen was set to "EMITIR VALE" above, so this branch always runs here, and txtVale
            ' takes the parent's total text unchanged.
            If Origen = "EMITIR VALE" Then
                txtVale.Focus()
                txtVale.Text = frmAlventaTPV.txtTotal.Text
            End If
            ChkRegalo.Visible = False
            ' idAV is assigned last, so if anything above throws it is never set.
            idAV = pidAlVenta

        Catch ex As Exception
            ' Throw rethrows the same exception after the message, so the caller still sees the
            ' original error.
            MessageBox.Show(ex.Message, "CONSTRUCTOR 2", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Closes without saving the sale or touching the till.
    ''' </summary>
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click

        Me.Close()
    End Sub

    ''' <summary>
    ''' Handles three cases: voucher mode, a negative total (money owed to the customer), and a
    ''' normal sale. One outer catch reports any error, and nothing here undoes steps that have
    ''' already run.
    ''' </summary>
    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click


        Try
            ' In voucher mode Accept saves nothing. It shows the customer group and hides all
            ' three buttons, so Accept cannot be pressed again.
            If Origen = "EMITIR VALE" Then
                GBCliente.Visible = True
                btnFacturar.Visible = False
                btnAceptar.Visible = False
                btnCancelar.Visible = False
            Else
                ' The text is compared through VB's implicit conversion, and non-numeric text
                ' throws into the outer catch. A total of -12.50 means 12.50 € is owed to the
                ' customer.
                If txtTotal.Text < 0 Then
                    If MessageBox.Show(" ¿Desea generar un vale? " & vbNewLine & " · Sí, Generará un vale de devolución por importe de " & txtTotal.Text & " €." & vbNewLine &
                                   " · No, Realizaremos la devolución en efectivo.", "A devolver al cliente " & txtTotal.Text & " €.", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                        FormaDevolucion = "CAMBIO EN VALE DEVOLUCIÓN"
                        Dim datos As New frmDatosClienteVale

                        ' The name and DNI are read after the modal dialog closes, then cleared
                        ' before the dialog is disposed.
                        datos.ShowDialog()
                        cliente = datos.txt_nomape.Text
                        dni = datos.txt_dni.Text
                        datos.txt_nomape.Text = ""
                        datos.txt_dni.Text = ""
                        datos.Dispose()

                        ' numOficial must be set before CrearAlVentaTPV runs, and formapago is
                        ' cleared so no payment list is recorded for a voucher refund.
                        numOficial = frmAlventaTPV.CrearAlbaran

                        formapago = ""

                        ' If saving the sale fails, the handler leaves before any diary entry,
                        ' ticket or voucher is produced.
                        If Not CrearAlVentaTPV() Then Exit Sub
                        'GENERAR E IMPRIMIR EL VALE DE DEVOLUCION
                        frmAlventaTPV.refrescarGrid()
                        Dim Operacion As String = "VENTA VALE"

                        ' The ticket is printed before the dependent voucher record is created,
                        ' and the voucher is printed only after that record exists.
                        crearMovDiario(Operacion, False)
                        ImprimirTicket()
                        CrearAlVentaTPVValeDependiente()
                        ImprimirVale()
                        Me.Close()
                    Else
                        FormaDevolucion = "CAMBIO EN EFECTIVO"
                        Dim Devolucion As Double
                        ' Devolucion is the positive amount owed: a total of -12.50 gives 12.50.
                        Devolucion = txtTotal.Text * -1
                        numOficial = frmAlventaTPV.CrearAlbaran

                        formapago = ""
                        If CrearAlVentaTPV() = True Then


                            ' Only CLPTextBox boxes in PanelControl3 are considered, and boxes
                            ' with text "0" or Tag "-1" are skipped.
                            For Each ctrl In PanelControl3.Controls


                                If TypeOf (ctrl) Is CLPTextBox.TextBoxEx Then
                                    If ctrl.Text <> "0" And ctrl.tag <> "-1" Then


                                        ' A Tag 5 box is named in formapago only when it is
                                        ' non-empty, while other boxes are named even when empty.
                                        ' With txtEfectivo and txtTarjeta filled, formapago
                                        ' becomes " - Efectivo - Tarjeta".
                                        If ctrl.tag = 5 Then
                                            If ctrl.text <> "" Then
                                                formapago = formapago & " - " & Replace(ctrl.name, "txt", "")
                                            End If
                                        Else
                                            formapago = formapago & " - " & Replace(ctrl.name, "txt", "")
                                        End If

                                        ' The Tag "2" box posts at most Devolucion: 20 typed
                                        ' against 12.50 owed posts 12.50, and 10 typed posts 10.
                                        If ctrl.Tag = "2" Then

                                            If ctrl.text > Devolucion Then


                                                Try
                                                    ngTPV.ActualizarCaja(Devolucion, NEGTPV.General.tipMovimiento.ingreso, ctrl.tag, Devolucion)

                                                Catch ex As Exception
                                                    MessageBox.Show(ex.Message, "ActualizarCaja_total", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                                End Try
                                            Else

                                                Try
                                                    ngTPV.ActualizarCaja(ctrl.text, NEGTPV.General.tipMovimiento.ingreso, ctrl.tag, Devolucion)

                                                Catch ex As Exception
                                                    MessageBox.Show(ex.Message, "ActualizarCaja_Caja", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                                End Try

                                            End If
                                        Else
                                            ' Other boxes post their own text, except the two
                                            ' seller fields, and nothing is posted when
                                            ' txtDevolucion is empty.
                                            If ctrl.Name = "txt_idVendedor" Or ctrl.Name = "txt_desVendedor" Or txtDevolucion.Text = "" Then

                                            Else
                                                ngTPV.ActualizarCaja(ctrl.Text, NEGTPV.General.tipMovimiento.ingreso, ctrl.tag, Devolucion)

                                            End If

                                        End If

                                    End If

                                End If

                            Next

                            ' GENERAR MOVIMIENTO EN LA CAJA POR DEVOLUCION EN EFECTIVO
                            If Cambio <> 0 And txtEfectivo.Text = "0" Then
                                ' When change is due and the cash box was left at "0", the change
                                ' is paid out of the till as a "CAMBIO" disbursement.
                                ngTPV.MovimientoCaja(Cambio, "CAMBIO", 1, NEGTPV.General.tipMovimiento.desembolso, 1)

                            End If

                            ' A positive change with a filled return box asks whether to issue a
                            ' new voucher for the change. No pays the change in cash and closes
                            ' the voucher being used.
                            If txtCambio.Text > 0 And txtDevolucion.Text.Length > 0 Then
                                Dim opcionvale As MsgBoxResult
                                opcionvale = MsgBox("¿Desearía generar otro vale de " & txtCambio.Text & "? (Sí, genera un nuevo vale. No, daremos el cambio en metalico.)", MsgBoxStyle.YesNo, "SELECCION DE OPERACION")
                                If opcionvale = MsgBoxResult.Yes Then
                                    Dim Operacion As String = "VENTA NUEVO VALE"
                                    crearMovDiario(Operacion, False)
                                    CrearAlVentaTPVVale()
                                    ImprimirVale()
                                Else
                                    Dim Operacion As String = "VENTA"
                                    crearMovDiario(Operacion, False)

                                    ' Quotes in the voucher number are doubled before it goes into
                                    ' the SQL. The voucher is marked used with nothing pending, so
                                    ' it cannot be redeemed again.
                                    ngFicha.EjecutarSQL("UPDATE ALVENTATPVVALE SET USADO=1, IMPORTEPENDIENTE=0  WHERE NUMOFICIAL='" & Replace(txtNumVale.Text, "'", "''") & "'")
                                End If
                            Else
                                Dim Operacion As String = "VENTA"
                                crearMovDiario(Operacion, False)
                            End If

                            ' The grid is refreshed and the ticket printed only after all till and
                            ' diary entries have been written.
                            frmAlventaTPV.refrescarGrid()
                            ImprimirTicket()

                            Me.Close()
                        End If
                    End If
                Else
                    ' Normal sale: the same steps as the cash refund, but amounts are capped by
                    ' Total instead of Devolucion.
                    numOficial = frmAlventaTPV.CrearAlbaran
                    formapago = ""

                    If CrearAlVentaTPV() = True Then

                        For Each ctrl In PanelControl3.Controls


                            If TypeOf (ctrl) Is CLPTextBox.TextBoxEx Then
                                If ctrl.Text <> "0" And ctrl.tag <> "-1" Then

                                    If ctrl.tag = 5 Then

                                        If ctrl.text <> "" Then
                                            formapago = formapago & " - " & Replace(ctrl.name, "txt", "")
                                        End If
                                    Else
                                        formapago = formapago & " - " & Replace(ctrl.name, "txt", "")
                                    End If

                                    ' The Tag "2" box posts at most Total, with Total or the box
                                    ' text as the last argument: a total of 20 with 50 typed posts
                                    ' 20.
                                    If ctrl.Tag = "2" Then

                                        If ctrl.text > Total Then

                                            Try
                                                ngTPV.ActualizarCaja(Total, NEGTPV.General.tipMovimiento.ingreso, ctrl.tag, Total)

                                            Catch ex As Exception
                                                MessageBox.Show(ex.Message, "ActualizarCaja_total", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                            End Try
                                        Else

                                            Try
                                                ngTPV.ActualizarCaja(ctrl.text, NEGTPV.General.tipMovimiento.ingreso, ctrl.tag, ctrl.text)

                                            Catch ex As Exception
                                                MessageBox.Show(ex.Message, "ActualizarCaja_Caja", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                            End Try

                                        End If
                                    Else

                                        ' Unlike the refund path, here it is the box's own text
                                        ' that must be non-empty for it to be posted.
                                        If ctrl.Name = "txt_idVendedor" Or ctrl.Name = "txt_desVendedor" Or ctrl.Text = "" Then

                                        Else
                                            ngTPV.ActualizarCaja(ctrl.Text, NEGTPV.General.tipMovimiento.ingreso, ctrl.tag, ctrl.Text)

                                        End If

                                    End If

                                End If

                            End If

                        Next

                        ' GENERAR MOVIMIENTO EN LA CAJA POR DEVOLUCION EN EFECTIVO
                        If Cambio <> 0 And txtEfectivo.Text = "0" Then
                            ' The same change disbursement as in the cash refund path.
                            ngTPV.MovimientoCaja(Cambio, "CAMBIO", 1, NEGTPV.General.tipMovimiento.desembolso, 1)

                        End If


                        ' consultar cambio

                        If txtCambio.Text > 0 And txtDevolucion.Text.Length > 0 Then

                            Dim totaldevolucion As Double
                            Dim totalcompra As Double

                            If txtDevolucion.Text = "" Then

                                totaldevolucion = 0

                            Else

                                totaldevolucion = txtDevolucion.Text

                            End If

                            If txtTotal.Text = "" Then

                                totalcompra = 0

                            Else
                                totalcompra = txtTotal.Text

                            End If

                            ' A new voucher is offered only when the returned amount exceeds the
                            ' purchase: a return of 30 against a total of 20 asks, while 15
                            ' against 20 just records "VENTA".
                            If totaldevolucion > totalcompra Then

                                If MessageBox.Show("¿Desearía generar otro vale de " & txtCambio.Text & "? " & vbNewLine & "(Sí, genera un nuevo vale. No, daremos el cambio en metálico.)", "SELECCION DE OPERACION", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                                    Dim Operacion As String = "VENTA NUEVO VALE"
                                    crearMovDiario(Operacion, False)
                                    CrearAlVentaTPVVale()
                                    ImprimirVale()
                                Else
                                    Dim Operacion As String = "VENTA"
                                    ' This is the only call in the handler that passes True to
                                    ' crearMovDiario.
                                    crearMovDiario(Operacion, True)

                                    ' Choosing cash change closes the voucher in txtNumVale,
                                    ' leaving nothing pending on it.
                                    ngFicha.EjecutarSQL("UPDATE ALVENTATPVVALE SET USADO=1, IMPORTEPENDIENTE=0  WHERE NUMOFICIAL='" & Replace(txtNumVale.Text, "'", "''") & "'")
                                End If
                            Else
                                Dim Operacion As String = "VENTA"
                                crearMovDiario(Operacion, False)
                            End If
                        Else
                            Dim Operacion As String = "VENTA"
                            crearMovDiario(Operacion, False)
                        End If

                        ' The order here matters: refresh the grid, then print the ticket, then
                        ' close the form.
                        frmAlventaTPV.refrescarGrid()

                        ImprimirTicket()

                        Me.Close()

                    End If
                End If
            End If

        Catch ex As Exception
            ' Any error from any branch ends here, and only the message is shown.
            MessageBox.Show(ex.Message, "btnAceptar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


End Class
