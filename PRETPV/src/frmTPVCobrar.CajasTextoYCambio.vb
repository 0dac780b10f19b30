' Handles the payment step of a point-of-sale checkout, built around six payment boxes: credit,
' cheque, cash, card, voucher and returned voucher. CalcularCambio sums these boxes against Total
' into the change box after every key release and on entry, and each box is formatted on leave. A
' returned voucher is picked from the unused vouchers, and its pending amount is deducted from
' cash first and then from card. CrearAlVentaTPV checks the voucher fields, writes the sale's
' payment row and updates the vouchers, and crearMovDiario appends the matching cash-register
' movement while a cash session is open. BtnContinuar_Click records the customer, creates and
' prints a new voucher, then closes the form and refreshes the parent sale grid.
Imports CLPTextBox
Imports CLPLabel
Imports CLPComboBox
Imports NEGTPV
Imports PREHerramientaBuscarAG.frmBuscar
Imports CLPCheckBox
Imports CLPDateTimePicker
Imports ComponentFactory.Krypton.Toolkit
Imports NEGGeneralAdvGrid
Imports NEGGeneral
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports PRERecepcionarEnvioInterno
Imports PRETraspasoAlmacen
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Drawing.Text
Imports NEGPrilaLin

Partial Public Class frmTPVCobrar
    Inherits System.Windows.Forms.Form

#Region "Funciones"

    ''' <summary>
    ''' Appends one row to TPVDIARIO for the current sale, with donde stored as the reason (MOTIVO).
    ''' RestoValeEfectivo selects how the running cash total is carried forward.
    ''' </summary>
    Private Sub crearMovDiario(ByVal donde As String, Optional ByVal RestoValeEfectivo As Boolean = False)
        Try
            ' The newest row comes first, so row 0 supplies both the previous running cash total
            ' and the base for the new id. If the table is empty, Rows(0) throws, the catch block
            ' reports it, and nothing is inserted.
            Dim dtTPVDiario As DataTable = ngFicha.EjecutarSelect("SELECT * FROM TPVDIARIO ORDER BY IDTPVDIARIO DESC")
            ' The new id is the highest existing id plus one.
            Dim idTPVDIARIO As Integer = dtTPVDiario.Rows(0).Item("idTPVDiario") + 1
            Dim valeDev As Double

            If txtDevolucion.Text = "" Then
                valeDev = 0
            Else
                valeDev = CDbl(txtDevolucion.Text)
            End If


            ' Example: previous cash 100, total 30 and returned voucher 10 give 100 + 30 - 10 =
            ' 120. With RestoValeEfectivo set and change 5, the result is 100 - 5 = 95.
            Dim CantidadCaja As Double
            If RestoValeEfectivo = False Then
                CantidadCaja = dtTPVDiario.Rows(0).Item("CantidadCaja") + CDbl(txtTotal.Text) - valeDev
            Else
                CantidadCaja = dtTPVDiario.Rows(0).Item("CantidadCaja") - CDbl(txtCambio.Text)
            End If

            ' A movement is stored only while a cash session is open (ApeCie=1). With no open
            ' session, the user is told and nothing is written.
            Dim dtApeCie As DataTable = ngFicha.EjecutarSelect("SELECT idTPVApeCie FROM TPVApeCie WHERE ApeCie=1")
            If dtApeCie.Rows.Count > 0 Then
                Dim idTPVApeCie As Integer = dtApeCie.Rows(0).Item("idTPVApeCie")

                Select Case donde
                    ' A voucher sale records every amount as zero and repeats the previous cash
                    ' total unchanged, so the drawer balance does not move.
                    Case "VENTA VALE"
                        ngFicha.EjecutarSQL("INSERT INTO TPVDIARIO (IDTPVDIARIO, FECHA, HORA, IDVENDEDOR, CREDITO, CHEQUE, EFECTIVO, CAMBIO, TARJETA, VALE, VALEDEVOLUCION, MOTIVO, CANTIDADCAJA, IDALVENTA, ESTADOTURNO, idTPVApeCie, idAlVentaTPV, idAlVentaTPVVale) VALUES(" & idTPVDIARIO & ", '" & Today.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', '" & Now.ToShortTimeString & "', " & CInt(txt_idVendedor.Text) & ", 0,0,0,0,0,0,0, '" & donde & "', " & ngFicha.FormatoSql(dtTPVDiario.Rows(0).Item("CantidadCaja")) & ", " & frmAlventaTPV.idAlventa & ", 1, " & idTPVApeCie & ", " & idAlventaTPVZ & ",  " & idAlventaTPVValeZ & ")")
                    ' A new-voucher sale puts Total into the VALEDEVOLUCION column, and the cash
                    ' total again stays unchanged.
                    Case "VENTA NUEVO VALE"
                        ngFicha.EjecutarSQL("INSERT INTO TPVDIARIO (IDTPVDIARIO, FECHA, HORA, IDVENDEDOR, CREDITO, CHEQUE, EFECTIVO, CAMBIO, TARJETA, VALE, VALEDEVOLUCION, MOTIVO, CANTIDADCAJA, IDALVENTA, ESTADOTURNO, idTPVApeCie, idAlVentaTPV, idAlVentaTPVVale) VALUES(" & idTPVDIARIO & ", '" & Today.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', '" & Now.ToShortTimeString & "', " & CInt(txt_idVendedor.Text) & ", 0,0,0,0,0,0," & ngFicha.FormatoSql(Total) & ", '" & donde & "', " & ngFicha.FormatoSql(dtTPVDiario.Rows(0).Item("CantidadCaja")) & ", " & frmAlventaTPV.idAlventa & ", 1, " & idTPVApeCie & ", " & idAlventaTPVZ & ",  " & idAlventaTPVValeZ & ")")
                    ' Every other reason stores the six payment boxes, the change and the running
                    ' cash total computed above.
                    Case Else
                        ngFicha.EjecutarSQL("INSERT INTO TPVDIARIO (IDTPVDIARIO, FECHA, HORA, IDVENDEDOR, CREDITO, CHEQUE, EFECTIVO, CAMBIO, TARJETA, VALE, VALEDEVOLUCION, MOTIVO, CANTIDADCAJA, IDALVENTA, ESTADOTURNO, idTPVApeCie, idAlVentaTPV, idAlVentaTPVVale) VALUES(" & idTPVDIARIO & ", '" & Today.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', '" & Now.ToShortTimeString & "', " & CInt(txt_idVendedor.Text) & ", " & ngFicha.FormatoSql(txtCredito.Text) & ",  " & ngFicha.FormatoSql(txtCheque.Text) & ", " & ngFicha.FormatoSql(txtEfectivo.Text) & ", " & ngFicha.FormatoSql(txtCambio.Text) & ", " & ngFicha.FormatoSql(txtTarjeta.Text) & ", " & ngFicha.FormatoSql(txtVale.Text) & ",  " & ngFicha.FormatoSql(CStr(valeDev)) & ", '" & donde & "', " & ngFicha.FormatoSql(CantidadCaja) & ", " & frmAlventaTPV.idAlventa & ", 1, " & idTPVApeCie & ", " & idAlventaTPVZ & ",  " & idAlventaTPVValeZ & ")")
                End Select
            Else
                MessageBox.Show("No se guardara ya que no hay una caja abierta.", "NO HAY UNA CAJA ABIERTA", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CrearMovDiario", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

#End Region

#Region "Botones"

    ''' <summary>
    ''' Lets the cashier pick an unused voucher to pay with, then takes its pending amount off the
    ''' cash and card already entered.
    ''' </summary>
    Private Sub BtnBuscarVale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarVale.Click
        Try
            Dim lbl As String
            Dim val As String
            Dim frmB As PREHerramientaBuscarAG.frmBuscar
            val = (CType(sender, KryptonButton).Tag).ToString
            lbl = "VALES"

            ' Column positions matter: the code below reads FilaADevolver by index, with 0 as the
            ' id, 1 as NumOficial and 6 as ImportePendiente.
            cadenaSQL = " SELECT idAlVentaTPVVale, NumOficial, Fecha, cliente, dni, Importe, ImportePendiente " & _
            " FROM AlVentaTPVVale " & _
            " WHERE Usado=0"


            frmB = New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.ConSQL, cadenaSQL, lbl, "AlVentaTPVVale")

            frmB.ShowDialog(Me)

            Dim Devol As Double

            ' The grid is only changed when the dialog returned a row.
            If Not (frmB.FilaADevolver Is DBNull.Value) Then
                idVale = frmB.FilaADevolver.Item(0).ToString
                txtNumVale.Text = frmB.FilaADevolver.Item(1).ToString
                ' The voucher's pending amount, not its full Importe, becomes the returned-voucher
                ' payment.
                txtDevolucion.Text = frmB.FilaADevolver.Item(6).ToString
                If txtEfectivo.Text <> "" Then
                    If CDbl(txtEfectivo.Text) > 0 Then
                        ' Cash absorbs the voucher first. Example: cash 50 and voucher 20 leave
                        ' cash at 30.00.
                        If CDbl(txtEfectivo.Text) >= CDbl(txtDevolucion.Text) Then
                            txtEfectivo.Text = (CDbl(txtEfectivo.Text) - CDbl(txtDevolucion.Text)).ToString("##,##0.00")
                        ElseIf CDbl(txtEfectivo.Text) < CDbl(txtDevolucion.Text) Then
                            If txtTarjeta.Text = "" Then
                                txtTarjeta.Text = 0
                            End If
                            If CDbl(txtTarjeta.Text) > 0 Then
                                ' The part the cash cannot cover moves to the card. Example: cash
                                ' 10, voucher 25 and card 40 give Devol 15, so cash becomes 0 and
                                ' card becomes 25.00. If the card is below Devol, both are set to
                                ' 0.
                                Devol = CDbl(txtEfectivo.Text) - CDbl(txtDevolucion.Text)
                                If Devol < 0 Then Devol = Devol * -1
                                If CDbl(txtTarjeta.Text) >= Devol Then
                                    txtEfectivo.Text = "0"
                                    txtTarjeta.Text = (CDbl(txtTarjeta.Text) - Devol).ToString("##,##0.00")
                                ElseIf CDbl(txtTarjeta.Text) < Devol Then
                                    txtTarjeta.Text = "0"
                                    txtEfectivo.Text = "0"
                                End If
                            Else
                                txtEfectivo.Text = "0"
                            End If
                        End If
                    End If
                ElseIf txtTarjeta.Text <> "" AndAlso CDbl(txtTarjeta.Text) > 0 Then
                    If CDbl(txtTarjeta.Text) >= CDbl(txtDevolucion.Text) Then
                        txtTarjeta.Text = (CDbl(txtTarjeta.Text) - CDbl(txtDevolucion.Text)).ToString("##,##0.00")
                    ElseIf CDbl(txtTarjeta.Text) < CDbl(txtDevolucion.Text) Then
                        txtTarjeta.Text = "0"
                    End If
                End If
                ' Recomputes the change so that the voucher amount now in txtDevolucion is
                ' counted.
                CalcularCambio()
            End If
            frmB.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Busqueda_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Confirms the customer details for a new voucher, then creates and prints that voucher and
    ''' closes the payment form.
    ''' </summary>
    Private Sub BtnContinuar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnContinuar.Click
        Try
            ' The name and DNI are copied into the cliente and dni fields before the boxes are
            ' cleared further down.
            cliente = txt_nomape.Text
            ' A DNI of more than 9 characters stops here. The group box stays visible so the DNI
            ' can be corrected.
            If txt_dni.Text.Length > 9 Then
                MsgBox("El DNI se compone de 8 números y una letra Ej.: 11111111A. Reviselo, se excede en numero de caracteres.", MsgBoxStyle.Information, "ERROR EN DNI")
                Exit Sub
            Else
                dni = txt_dni.Text
            End If
            ' Restores the normal payment buttons and empties the customer boxes for the next use.
            GBCliente.Visible = False
            btnFacturar.Visible = True
            btnAceptar.Visible = True
            btnCancelar.Visible = True
            txt_nomape.Text = ""
            txt_dni.Text = ""

            ' The voucher is created before it is printed, and both happen before the form closes
            ' and the parent grid is refreshed.
            CrearAlVentaTPVVale()
            ImprimirVale()

            Me.Close()
            frmAlventaTPV.refrescarGrid()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnContinuar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#Region "Cajas Texto"

    ''' <summary>
    ''' Recomputes the change after every key released in any payment box, so the change box follows
    ''' the typing.
    ''' </summary>
    Private Sub CajasTexto_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtEfectivo.KeyUp, txtTarjeta.KeyUp, txtCheque.KeyUp, txtCredito.KeyUp, txtVale.KeyUp, txtDevolucion.KeyUp

        CalcularCambio()

    End Sub

    ''' <summary>
    ''' On entering a payment box, the outstanding amount is moved into it, so the cashier only has
    ''' to confirm or edit it.
    ''' </summary>
    Private Sub CajasTexto_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEfectivo.Enter, txtTarjeta.Enter, txtCheque.Enter, txtCredito.Enter, txtVale.Enter, txtDevolucion.Enter
        Try

            Dim objeto As Object
            Dim cambioaux As Double

            ' Any payment box that still holds exactly the full total is cleared, and the total
            ' moves to the box just entered.
            For Each objeto In PanelControl3.Controls
                If TypeOf (objeto) Is TextBoxEx AndAlso objeto.Text = Total.ToString("##,##0.00") Then
                    objeto.Text = ""
                    sender.text = Total
                End If
            Next

            ' A negative change means money is still owed. x - 2x gives the absolute value, so
            ' change -12.50 puts 12.50 into the entered box, replacing the total placed there
            ' above.
            If CDbl(txtCambio.Text) < 0 Then
                cambioaux = CDbl(txtCambio.Text) - (2 * CDbl(txtCambio.Text))
                sender.text = cambioaux.ToString("##,##0.00")
            End If

            CalcularCambio()

            ' Selects the whole text, so typing replaces the suggested amount.
            CType(sender, TextBoxEx).SelectionStart = 0
            CType(sender, TextBoxEx).SelectionLength = CType(sender, TextBoxEx).Text.Length
            CType(sender, TextBoxEx).Focus()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CajasTexto_Enter", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Reformats a payment box to two decimals with thousands separators when it loses focus. A
    ''' blank box is left blank, and non-numeric text raises an error that is shown to the user.
    ''' </summary>
    Private Sub CajasTexto_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEfectivo.Leave, txtTarjeta.Leave, txtCheque.Leave, txtCredito.Leave, txtVale.Leave, txtDevolucion.Leave
        Try
            If sender.TEXT = "" Then Exit Sub
            sender.text = Format(CDbl(sender.text), "##,##0.00")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CajasTexto_Leave", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#Region "Calcular_Cambio/Media"

    ''' <summary>
    ''' The change is the sum of all six payment boxes minus Total, with blank boxes counting as
    ''' zero. Example: cash 50, card 20 and total 65 give 5.00. A negative result is the amount
    ''' still owed.
    ''' </summary>
    Private Sub CalcularCambio()
        Try
            Cambio = 0
            If txtCredito.Text <> "" Then Cambio += CDbl(txtCredito.Text)
            If txtCheque.Text <> "" Then Cambio += CDbl(txtCheque.Text)
            If txtEfectivo.Text <> "" Then Cambio += CDbl(txtEfectivo.Text)
            If txtTarjeta.Text <> "" Then Cambio += CDbl(txtTarjeta.Text)
            If txtVale.Text <> "" Then Cambio += CDbl(txtVale.Text)
            If txtDevolucion.Text <> "" Then Cambio += CDbl(txtDevolucion.Text)

            Cambio -= Total

            ' The result is kept in both the Cambio field and txtCambio, and CajasTexto_Enter
            ' reads it back from txtCambio.
            txtCambio.Text = Cambio.ToString("##,##0.00")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CalcularCambio", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

#Region "AlVentaTPV"

    ''' <summary>
    ''' Writes the sale's payment row to AlventaTPV and updates the vouchers. Returns True on
    ''' success. It returns False on a failed voucher check, and also when an exception is caught,
    ''' because the function then ends without a Return.
    ''' </summary>
    Private Function CrearAlVentaTPV() As Boolean
        Try
            Dim idAlVentaTPV As Integer
            Dim numoficial2 As String = "-1"
            Dim valeDevolucion As Double
            Dim ctrl As Control
            Dim cantidadVale As Integer = 0

            For Each ctrl In PanelControl3.Controls
                ' Blank boxes other than the voucher-number and returned-voucher boxes become "0",
                ' so every amount passed to FormatoSql below is numeric.
                If TypeOf (ctrl) Is TextBoxEx And ctrl.Text = "" And Not ctrl.Name = "txtNumVale" And Not ctrl.Name = "txtDevolucion" Then
                    ctrl.Text = "0"
                ElseIf TypeOf (ctrl) Is TextBoxEx And ctrl.Text <> "" Then
                    If ctrl.Name = "txtVale" Then
                        numoficial2 = numOficial
                    ElseIf ctrl.Name = "txtDevolucion" Then
                        numoficial2 = txtNumVale.Text
                        If numoficial2 = "" Or numoficial2 = "0" Then
                            MessageBox.Show("Debe seleccionar un numero de vale", "Comprobar vale", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Return False
                        Else
                            If Not comprobarVale(numoficial2) Then
                                Return False
                            End If
                        End If
                    End If
                End If
            Next

            ' The new AlventaTPV id comes from CalcularIdMaximo, and the same id links the voucher
            ' rows written below.
            idAlVentaTPV = ngFicha.CalcularIdMaximo("AlVentaTPV")

            If txtDevolucion.Text = "" Then
                valeDevolucion = 0
            Else
                valeDevolucion = CDbl(txtDevolucion.Text)
            End If

            ' For a negative total, such as a refund, the change stored is the total made
            ' positive.
            If CDbl(txtTotal.Text) < 0 Then txtCambio.Text = (CDbl(txtTotal.Text) * -1)
            ' The insert is positional, so the order of these values must match the column order
            ' of the AlventaTPV table.
            cadenaSQL = "INSERT INTO AlventaTPV VALUES(  " & idAlVentaTPV & ", " & frmAlventaTPV.idAlventa & ",  '" & Today.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "',  " & ngFicha.FormatoSql(Total) & ",  " & ngFicha.FormatoSql(txtCambio.Text) & ",  " & ngFicha.FormatoSql(txtCredito.Text) & ",  " & ngFicha.FormatoSql(txtCheque.Text) & ",  " & ngFicha.FormatoSql(txtEfectivo.Text) & ",  " & ngFicha.FormatoSql(txtTarjeta.Text) & ",  " & ngFicha.FormatoSql(txtVale.Text) & ",  " & ngFicha.FormatoSql(CStr(valeDevolucion)) & ",  " & cantidadVale & ",  " & CInt(txt_idVendedor.Text) & " )"
            ngFicha.EjecutarSelect(cadenaSQL)

            ' A voucher payment is passed to crearVale as a negative amount under numoficial2.
            ' Otherwise, any returned-voucher amount is linked to this sale in
            ' AlventaTPVValeDevolucion, with quotes in Tienda doubled for the SQL literal.
            If txtVale.Text <> "0" Then
                crearVale(numoficial2, idAlVentaTPV, -CDbl(txtVale.Text), False)
            ElseIf valeDevolucion <> 0 Then
                cadenaSQL = "INSERT INTO AlventaTPVValeDevolucion VALUES(  " & ngFicha.CalcularIdMaximo("AlventaTPVValeDevolucion") & ",  " & idAlventaTPVValeZ & ",  " & idAlVentaTPV & ",   '" & Replace(Tienda, "'", "''") & "')"
                ngFicha.EjecutarSelect(cadenaSQL)
            End If
            ' The voucher held in idAlventaTPVValeZ is marked used on every successful run,
            ' whichever branch above was taken.
            ngFicha.EjecutarSQL("UPDATE ALVENTATPVVALE SET USADO=1 WHERE IDALVENTATPVVALE=" & idAlventaTPVValeZ)

            Return True

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CrearAlVentaTPV", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

#End Region

End Class
