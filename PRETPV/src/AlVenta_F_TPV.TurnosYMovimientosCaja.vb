' Runs the point-of-sale form's shift and till work: opening and closing a shift, recording manual
' cash entries and withdrawals, starting payment, and switching between the TPV, configuration and
' movement tabs. A shift counts as open while TPVApeCie holds a row with ApeCie=1. CompruebaApeCie
' and comprobacionTurnoIniciado read that row, repaint the status indicator, and gate charging,
' movements and closing. TPVDiario carries a running till balance in CantidadCaja: each movement
' extends it from the latest row, and a new shift seeds it from the last closing withdrawal.
' Writes need a seller in idPersonal, and when none is chosen the GBVendedor seller grid is shown
' instead, with origenc and origen recording whether it was raised for closing or opening.
Imports NEGFichas.General
Imports NEGALVenta
Imports NEGGeneral.General
Imports PRERecepcionarEnvioTPVInterno
Imports PRETraspasoAlmacen
Imports DevExpress
Imports PRECobroFactura
Partial Public Class AlVenta_F_TPV
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Swaps the TPV tab for the configuration tab, then refills the configuration controls.
    ''' btnAceptar_Click and btnCancelar_Click bring the TPV tab back.
    ''' </summary>
    Private Sub TBtnConfiguracion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnConfiguracion.Click

        Try
            'Configuracion
            JTab.TabPages.Item("CONFIGURACION").TabVisible = True
            JTab.TabPages.Item("TPV").TabVisible = False
            JTab.SelectedTab = JTab.TabPages("CONFIGURACION")
            RellenarConfiguracionTpv()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnConfiguracion_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    ''' <summary>
    ''' Shared by the entry and withdrawal buttons. The clicked button's own caption is passed to
    ''' MovimientoCaja, so the caption text is what tells the two apart.
    ''' </summary>
    Private Sub TBtnEntrada_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnSalida.Click, TBtnEntrada.Click
        Try
            ' CompruebaApeCie is true only when exactly one shift row is open.
            Dim comprueba As Boolean = CompruebaApeCie()
            If comprueba = True Then
                If Not idPersonal.Text = "" Then
                    MovimientoCaja(sender.text)

                    ' After MovimientoCaja returns, the amount and reason boxes are cleared and
                    ' both concept pickers are hidden, so the next movement starts empty.
                    txtMotivo.Text = ""
                    txtCantMovimiento.Text = ""

                    cmbTipConceptoCobro.Visible = False
                    lblConceptoCobro.Visible = False
                    lblConceptoPago.Visible = False
                    cmbTipConceptoPago.Visible = False

                Else
                    MessageBox.Show("Seleccione un vendedor para realizar una entrada o salida de caja.", "SELECCIONE VENDEDOR", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else
                MessageBox.Show("Inicie turno para realizar una entrada o salida de caja.", "INICIE TURNO", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnEntrada_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when at least one TPVApeCie row has ApeCie=1, and paints the status box green
    ''' or dark red to match. Unlike CompruebaApeCie it accepts any count above zero. A query error
    ''' shows a message and returns False.
    ''' </summary>
    Public Function comprobacionTurnoIniciado()
        Try
            Dim dt As DataTable = ngficha.EjecutarSelect("SELECT * FROM TPVApeCie WHERE ApeCie=1")
            Dim accion As Boolean
            If dt.Rows.Count > 0 Then

                accion = True
                TxtEstadoTurno.BackColor = Color.Green
                LblEstadoCerrada.Visible = False
                LblEstadoAbierta.Visible = True
                comprobacionTurnoIniciado = accion
            Else
                accion = False
                TxtEstadoTurno.BackColor = Color.DarkRed
                LblEstadoCerrada.Visible = True
                LblEstadoAbierta.Visible = False
                comprobacionTurnoIniciado = accion
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobacionTurnoIniciado", MessageBoxButtons.OK, MessageBoxIcon.Information)
            comprobacionTurnoIniciado = False
        End Try
    End Function


    ''' <summary>
    ''' Charges the current sale in the modal frmTPVCobrar dialog. It needs an open shift and a
    ''' chosen seller.
    ''' </summary>
    Private Sub btnCobrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCobrar.Click
        Try
            Dim comprueba As Boolean = CompruebaApeCie()
            If comprueba = True Then
                GV.CancelUpdateCurrentRow()

                If idPersonal.Text = "" Then
                    MessageBox.Show("Seleccione un vendedor para poder cobrar.", "ERROR AL COBRAR", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    Dim midecimal As Double

                    ' An empty voucher box counts as no voucher (0). Any other text is converted
                    ' implicitly to Double, so text that is not a number raises an error that the
                    ' outer Catch reports.
                    If txt_ImpVale.Text = "" Then
                        midecimal = 0
                    Else
                        midecimal = txt_ImpVale.Text
                    End If

                    ' The dialog receives the total shown on screen, this form, the seller id, the
                    ' voucher amount and idAlventa.
                    Dim AlVenta_F_cobro As New frmTPVCobrar(txtTotal.Text, Me, idPersonal.Text, midecimal, idAlventa)
                    ' A form shown with ShowDialog is not disposed when it closes, so Dispose is
                    ' called explicitly once it returns, and the cobrar flag is then reset.
                    AlVenta_F_cobro.ShowDialog()
                    AlVenta_F_cobro.Dispose()
                    cobrar = False
                    ' Focus is restored in its own Try, so a failure here is reported without
                    ' hiding the fact that the charge dialog already ran.
                    Try
                        GC.Focus()
                        GV.Focus()
                        GV.FocusedRowHandle = -2147483647
                        GV.FocusedColumn = GV.Columns(7)
                    Catch ex As Exception
                        MessageBox.Show(ex.Message, mensage & "btnCobrar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End Try
                End If

            Else
                MessageBox.Show("Has de iniciar turno antes de realizar cualquier operación, para que haya un inicio de caja.", "INICIE TURNO", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnCobrar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Keys.F12 has key code 123, and it is forwarded to the KeyPress handler as the character
    ''' Chr(123), so F12 starts the same charging path. Because that character is '{', typing '{' on
    ''' the form also reaches the branch.
    ''' </summary>
    Private Sub AlVenta_F_TPV_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F12 Then
            AlVenta_F_TPV_KeyPress(sender, New System.Windows.Forms.KeyPressEventArgs(Chr(123)))
        End If
    End Sub

    Private Sub AlVenta_F_TPV_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Try
            If e.KeyChar = Chr(123) Then

                ' This path checks the shift with comprobacionTurnoIniciado, not CompruebaApeCie.
                ' With two open rows the key path still charges, while btnCobrar_Click would
                ' refuse.
                Dim comprueba As Boolean = comprobacionTurnoIniciado()
                If comprueba = True Then
                    GV.CancelUpdateCurrentRow()

                    If idPersonal.Text = "" Then
                        MsgBox("Para poder cobrar ha de seleccionar primero el vendedor.", MsgBoxStyle.Information, "ERROR AL COBRAR")
                    Else
                        Dim midecimal As Double

                        If txt_ImpVale.Text = "" Then
                            midecimal = 0
                        Else
                            midecimal = txt_ImpVale.Text
                        End If

                        Dim AlVenta_F_cobro As New frmTPVCobrar(txtTotal.Text, Me, idPersonal.Text, midecimal, idAlventa)
                        AlVenta_F_cobro.ShowDialog()
                        AlVenta_F_cobro.Dispose()
                        cobrar = False
                        Try
                            GC.Focus()
                            GV.Focus()
                            GV.FocusedRowHandle = -2147483647
                            GV.FocusedColumn = GV.Columns(7)
                        Catch ex As Exception
                            MessageBox.Show(ex.Message, mensage & "btnCobrar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End Try
                    End If
                Else
                    MsgBox("Has de iniciar turno antes de realizar cualquier operación, para que haya un inicio de caja.", MsgBoxStyle.Information, "INICIE TURNO")
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "AlVenta_F_TPV_KeyPress", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Returns to the TPV tab without saving. Edits stay in the configuration controls until
    ''' RellenarConfiguracionTpv refills them next time.
    ''' </summary>
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Try
            JTab.TabPages.Item("CONFIGURACION").TabVisible = False
            JTab.TabPages.Item("TPV").TabVisible = True
            JTab.SelectedTab = JTab.TabPages("TPV")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnCancelar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Saves first, then reloads the configuration, so the TPV tab works from the values just
    ''' stored rather than the ones loaded at start-up.
    ''' </summary>
    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try
            'Guardar configuracion
            GuardarConfiguracionTPV()
            JTab.TabPages.Item("CONFIGURACION").TabVisible = False
            JTab.TabPages.Item("TPV").TabVisible = True
            JTab.SelectedTab = JTab.TabPages("TPV")
            CargarConfiguracionTPV()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnAceptar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the movement only when a radio button is checked. In every case, including no
    ''' selection, the movement tab is then hidden and the TPV tab shown again.
    ''' </summary>
    Private Sub btnAceptarMovimiento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptarMovimiento.Click
        Try


            Dim lugar As String

            If rbEntrada.Checked = True Then
                lugar = "ENTRADA"
                crearMovDiario(lugar)
            ElseIf rbSalida.Checked = True Then
                lugar = "SALIDA"
                crearMovDiario(lugar)
            End If

            JTab.TabPages.Item("MOVIMIENTO").TabVisible = False
            JTab.TabPages.Item("TPV").TabVisible = True
            JTab.SelectedTab = JTab.TabPages("TPV")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnAceptarMovimiento_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Appends a manual entry or withdrawal to TPVDIARIO. Its id and till balance follow on from
    ''' the row with the highest IDTPVDIARIO. For example, if the last CantidadCaja is 150 and a
    ''' SALIDA of 20 is entered, the amount is stored as -20 and the new balance as 130.
    ''' </summary>
    Private Sub crearMovDiario(ByVal donde As String)
        Dim fecha As Date
        ' The descending order makes Rows(0) the latest row. Because this read and the arithmetic
        ' run before the Try, their errors go to the caller's handler.
        Dim dt = ngficha.EjecutarSelect("SELECT * FROM TPVDIARIO ORDER BY IDTPVDIARIO DESC")
        Dim caja As Double
        Dim hora As String
        Dim apecie As Integer
        Dim midecimalefect As Double


        Dim idtpvdia As Integer

        ' The new id is the latest id plus one, not the CalcularIdMaximo value that AperturaTurno
        ' uses.
        idtpvdia = dt.Rows(0).Item("idTPVDiario") + 1

        fecha = Today.Date

        ' Hour and minute are joined without padding, so 09:05 is stored as "9:5".
        hora = Now.Hour & ":" & Now.Minute

        ' Any donde other than ENTRADA or SALIDA leaves the amount at 0.
        If donde = "ENTRADA" Then
            midecimalefect = txtCantMovimiento.Text

        ElseIf donde = "SALIDA" Then
            midecimalefect = txtCantMovimiento.Text * -1
        End If


        caja = dt.Rows(0).Item("CantidadCaja") + midecimalefect

        Try


            ' The movement is tied to the open shift's id. With no open shift, nothing is written.
            Dim dtapecie = ngficha.EjecutarSelect("SELECT idTPVApeCie FROM TPVApeCie WHERE ApeCie=1")


            If dtapecie.Rows.Count > 0 Then
                apecie = dtapecie.Rows(0).Item("idTPVApeCie")

                ' The amount goes only into EFECTIVO, and every other payment column is 0. MOTIVO
                ' becomes "ENTRADA - reason" or "SALIDA - reason" with apostrophes doubled,
                ' IDALVENTA is -1, and the date is sent as invariant yyyyMMdd.
                ngficha.EjecutarSQL("INSERT INTO TPVDIARIO (IDTPVDIARIO, FECHA, HORA, IDVENDEDOR, CREDITO, CHEQUE, EFECTIVO, CAMBIO, TARJETA, VALE, VALEDEVOLUCION, MOTIVO, CANTIDADCAJA, IDALVENTA, idTPVApeCie) VALUES(" & _
                                    idtpvdia & ", '" & fecha.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', '" & hora & "', " & CInt(idPersonal.Text) & ", 0, " & _
                                    " 0, " & ngficha.FormatoSql(midecimalefect) & ", 0, 0, 0, 0,'" & donde & " - " & txtMotivo.Text.Replace("'", "''") & "', " & ngficha.FormatoSql(caja) & ", -1, " & apecie & ")")
            Else
                MessageBox.Show("No se guardara ya que no hay una caja abierta.", "NO HAY UNA CAJA ABIERTA", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CrearMovDiario", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub btnCancelarMovimiento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelarMovimiento.Click
        Try
            JTab.TabPages.Item("MOVIMIENTO").TabVisible = False
            JTab.TabPages.Item("TPV").TabVisible = True
            JTab.SelectedTab = JTab.TabPages("TPV")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnCancelarMovimiento_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Closing is offered only while CompruebaApeCie reports exactly one open shift.
    ''' </summary>
    Private Sub BtnControl_ArqueoCierre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnControl_ArqueoCierre.Click
        Try
            Dim comprueba As Boolean = CompruebaApeCie()
            If comprueba = True Then
                compPersonalCie()

            Else
                MessageBox.Show("Para poder cerrar la caja, ha de estar abierta.", "CAJA NO ABIERTA", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnControl_ArqueoCierre_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Sets origenc to CIERRE first, so the closing form built in CierreTurno, and any seller
    ''' chosen from the grid, run in closing mode.
    ''' </summary>
    Private Sub compPersonalCie()
        Try
            origenc = "CIERRE"
            Dim idVend As Integer
            Dim nombre As String
            ' With no seller chosen, the seller grid is shown and filled from PERSONAL, and the
            ' closing form is not opened here. The five column widths assume PERSONAL has at least
            ' five columns.
            If idPersonal.Text = "" Then

                GBVendedor.Visible = True
                LblVendedor.Visible = True
                LblApertura.Visible = False
                LblCierre.Visible = False
                Dim dt = ngficha.EjecutarSelect("SELECT * FROM PERSONAL")
                If dt.Rows.Count > 0 Then
                    GridControl1.DataSource = dt
                    GridView1.Columns(0).Width = 50
                    GridView1.Columns(1).Width = 150
                    GridView1.Columns(2).Width = 100
                    GridView1.Columns(3).Width = 100
                    GridView1.Columns(4).Width = 100

                End If
            Else
                ' idPersonal's text is converted implicitly to Integer.
                idVend = idPersonal.Text
                nombre = desPersonal.Text
                CierreTurno(idVend, nombre)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "compPersonalCie", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    ''' <summary>
    ''' Shows DiarioCajaTPV modally with the origin and the seller's id and name, then disposes it
    ''' once it closes.
    ''' </summary>
    Private Sub CierreTurno(ByVal idVend As Integer, ByVal nombre As String)
        Try
            Dim Cierre_F_TPV As New DiarioCajaTPV(origenc, idVend, nombre)
            Cierre_F_TPV.Dock = DockStyle.Fill
            Cierre_F_TPV.ShowDialog()
            Cierre_F_TPV.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CierreTurno", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Chooses among three paths. With a shift open, OK starts closing. With a shift open, Cancel
    ''' keeps the shift and shows the seller grid only if no seller is chosen. With no shift open,
    ''' the seller grid is shown for opening.
    ''' </summary>
    Private Sub BtnSifth_InicioDiaTurno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSifth_InicioDiaTurno.Click
        Try
            If CompruebaApeCie() = True Then


                ' Chr(10) followed by Chr(13) breaks the lines in the prompt.
                If MessageBox.Show("Existe una caja abierta. ¿Qué desea hacer?" & Chr(10) & Chr(13) & "OK - Cerrar Caja" & Chr(10) & Chr(13) & "Cancelar - Continuar Caja", "CAJA ABIERTA", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = DialogResult.OK Then
                    GBVendedor.Visible = True
                    compPersonalCie()

                Else

                    If idPersonal.Text = "" Then

                        GBVendedor.Visible = True
                        LblVendedor.Visible = True
                        LblApertura.Visible = False
                        LblCierre.Visible = False
                        Dim dt = ngficha.EjecutarSelect("SELECT * FROM PERSONAL")
                        If dt.Rows.Count > 0 Then
                            GridControl1.DataSource = dt
                            GridView1.Columns(0).Width = 50
                            GridView1.Columns(1).Width = 150
                            GridView1.Columns(2).Width = 100
                            GridView1.Columns(3).Width = 100
                            GridView1.Columns(4).Width = 100

                        End If


                    End If
                End If
            Else



                ' In the opening path LblApertura is shown instead of LblVendedor. origen is set
                ' to True only when PERSONAL returned rows, and AperturaTurno clears it again.
                GBVendedor.Visible = True
                LblVendedor.Visible = False
                LblApertura.Visible = True
                LblCierre.Visible = False

                Dim dt = ngficha.EjecutarSelect("SELECT * FROM PERSONAL")
                If dt.Rows.Count > 0 Then
                    GridControl1.DataSource = dt
                    GridView1.Columns(0).Width = 50
                    GridView1.Columns(1).Width = 150
                    GridView1.Columns(2).Width = 100
                    GridView1.Columns(3).Width = 100
                    GridView1.Columns(4).Width = 100
                    origen = True
                End If

            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Apertura", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#Region "Apertura/Cierre de Caja"

    ''' <summary>
    ''' Returns True only when exactly one TPVApeCie row is open. With none it paints the indicator
    ''' red and returns False. With two or more, turno keeps its default False and the indicator is
    ''' left as it was.
    ''' </summary>
    Private Function CompruebaApeCie()
        Try
            ''26,MARZO, 2008, ESTA FUNCIÓN SE CREO PARA QUE, NO COJA EL IDTPVAPECLIE SI NO EXSISTE UN INICIO DE CAJA


            Dim dt = ngficha.EjecutarSelect("SELECT * FROM TPVApeCie WHERE ApeCie=1")
            Dim turno As Boolean

            If dt.Rows.Count < 1 Then
                turno = False
                TxtEstadoTurno.BackColor = Color.DarkRed
                LblEstadoCerrada.Visible = True
                LblEstadoAbierta.Visible = False
            ElseIf (dt.Rows.Count > 0 And dt.Rows.Count < 2) Then
                turno = True
                TxtEstadoTurno.BackColor = Color.Green

                LblEstadoCerrada.Visible = False
                LblEstadoAbierta.Visible = True
            End If
            CompruebaApeCie = turno
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CompruebaApeCie", MessageBoxButtons.OK, MessageBoxIcon.Information)
            CompruebaApeCie = False
        End Try

    End Function

    ''' <summary>
    ''' Opens a shift in three steps: it inserts the open TPVApeCie row, writes the opening
    ''' TPVDiario row linked to it, and opens the day's TPVCaja row when needed. It reads
    ''' idPersonal, so a seller must already be chosen.
    ''' </summary>
    Private Sub AperturaTurno()
        Try


            Dim hora
            hora = Now.Hour & ":" & Now.Minute
            Dim idMaximo As Integer

            ' Both new ids come from ngficha.CalcularIdMaximo, and the same idMaximo links the
            ' diary row to this shift.
            idMaximo = ngficha.CalcularIdMaximo("TPVApeCie")

            ngficha.EjecutarSQL("INSERT INTO TPVApeCie (idTPVApeCie, DiaApeCie, HoraApe, idVendedorApe, ApeCie) VALUES(" & idMaximo & ", " & _
                                       "'" & Today.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', '" & hora & "', " & CInt(idPersonal.Text) & ", 1)")

            Dim iddia As Integer
            Dim dtsalida As DataTable
            Dim cantiEntrada As Double

            iddia = ngficha.CalcularIdMaximo("TPVDiario")
            ' The opening balance carries over the CantidadCaja of the latest SALIDA DE CIERRE
            ' row, or 0 when none exists. For example, a last closing at 80 opens the new shift
            ' with 80 in the till.
            dtsalida = ngficha.EjecutarSelect("SELECT CANTIDADCAJA FROM TPVDIARIO WHERE MOTIVO='SALIDA DE CIERRE' ORDER BY IDTPVDIARIO DESC")

            If dtsalida.Rows.Count < 1 Then
                cantiEntrada = 0
            Else
                cantiEntrada = CDbl(dtsalida.Rows(0).Item("CANTIDADCAJA"))
            End If

            ' The opening row has every payment column at 0, is marked ENTRADA DE APERTURA with
            ' estadoturno 1, and holds the carried balance, which crearMovDiario later builds on.
            ngficha.EjecutarSQL("INSERT INTO TPVDiario (idTPVDiario, Fecha, Hora, idVendedor, credito, cheque, efectivo, cambio, tarjeta, vale, valedevolucion, motivo, cantidadcaja, idAlVenta, estadoturno, idTPVApeCie) VALUES(" & _
                            iddia & ", '" & Today.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', '" & hora & "', " & _
                            CInt(idPersonal.Text) & ", 0,0,0,0,0,0,0, " & "'ENTRADA DE APERTURA', " & ngficha.FormatoSql(cantiEntrada) & " , -1, 1, " & idMaximo & ")")

            ' The day's till (TPVCaja), which the payments then move: one row a day, opened by
            ' the day's first shift (when the latest row is not dated today).
            Dim dtCaja As DataTable = ngficha.EjecutarSelect("SELECT TOP 1 Fecha FROM TPVCaja ORDER BY idTPVCaja DESC", tipoAcceso.SqlServer)
            ' An empty TPVCaja also counts as a new day. The date comparison uses the Fecha stored
            ' in the latest row.
            If dtCaja.Rows.Count = 0 OrElse dtCaja.Rows(0).Item("Fecha") <> Today Then
                ngTPV.AperturaCaja()
            End If
            TxtEstadoTurno.BackColor = Color.Green
            LblEstadoCerrada.Visible = False
            LblEstadoAbierta.Visible = True
            ' origen is cleared so the seller grid no longer counts as raised for opening. The
            ' confirmation shows the carried-over amount.
            origen = False
            MessageBox.Show("Apertura de caja realizada con éxito." & Chr(10) & Chr(13) & "Cantidad en caja: " & cantiEntrada, "APERTURA DE CAJA", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "AperturaTurno", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region
End Class
