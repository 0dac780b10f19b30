Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class AlVenta_F_TPV
    Inherits System.Windows.Forms.Form

#Region "DECLARACION DE VARIABLES"

    ' Declaramos las variables de tipo material, para hacer uso mas tarde.

#End Region

#Region "MANEJADORES DE EVENTOS A USAR"

    Private Sub GV_CellValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GV.CellValueChanging
        'Le pasamos solo numeros enteros en porcentaje y cantidad.
        Try
            ' The column name is uppercased, so the Case labels must be written in uppercase.
            Dim x As String = e.Column.Name.ToUpper
            Select Case x
                Case "COLDESCPOR"
                Case "COLCANTIDAD"
                Case "COLPREUNI" 'En esta columna dejar solo enteros.
                    ' Only COLPREUNI is checked. A value whose text contains "." cancels the edits
                    ' of the whole current row, not just this cell.
                    If e.Value.ToString.Contains(".") Then
                        GV.CancelUpdateCurrentRow()
                        Exit Sub
                    End If
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "GV_CellValueChanging", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub GV_ValidateRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles GV.ValidateRow
        Try
            ' Si se entro al grid de manera equivocada , y se saca con el boton cobrar.
            If btnCobrar.Focused Then
                GV.CancelUpdateCurrentRow()
                Exit Sub
            End If

            ' Si el material no existe, a partir de su codigo, no se puede pasar de linea.
            If GV.GetRowCellValue(sender.FocusedRowHandle, "idMaterial").ToString = "" Then
                GV.CancelUpdateCurrentRow()
                Exit Sub
            End If

            ' A "-1" in column 1 of the lookup's first row means the article is unknown. e.Valid
            ' False keeps focus on the row, and column 0 gets the error mark.
            If ngMaterial.DescripcionMaterial(GV.GetRowCellValue(sender.FocusedRowHandle, "idMaterial")).Rows(0).Item(1).ToString = "-1" Then
                MessageBox.Show("El artículo no existe", "GV_ValidateRow", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                e.Valid = False
                sender.SetColumnError(GV.Columns(0), "El artículo no existe")
                GV.FocusedColumn = GV.Columns(0)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "GV_ValidateRow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub
    Private Sub GV_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GV.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter 'Para el comportamiento raro cuando se hace enter en ultima fila.
                Try
                    ' -2147483647 is the DevExpress new item row handle. Enter on that row sets
                    ' column 2 first, adds the row, refocuses control and view, then returns to
                    ' the new item row at column 0 so typing starts with the article code.
                    If GV.FocusedRowHandle = -2147483647 Then
                        ' Situamos currency en la primera celda de descripcion.
                        '     Focusar en la primera celda Descripción.
                        '         Focusar celda descripcion.
                        ' Añadir una fila.
                        '     Añadir Nueva fila
                        '         Focusar celda OrdenTrabajo.
                        GV.FocusedColumn = GV.Columns(2)

                        'Aadimos una so es la primera vez que se usa el grid.
                        GV.AddNewRow()

                        ' Focusamos en toda la tabla.
                        GC.Focus()
                        GV.Focus()

                        ' Hacemos aparecer la fila de nuevo.
                        GV.FocusedRowHandle = -2147483647

                        ' FocusedColumn le pasamos la columna IdArticulo (Como) 
                        GV.FocusedColumn = GV.Columns(0)
                        GV.SelectCell(-2147483647, GV.Columns(0))
                    ElseIf GV.RowCount - 1 = sender.FocusedRowHandle And GV.FocusedColumn.Caption = "Cantidad" Then
                        ' Cuando introduce una cantidad y hace enter, pasar de linea.
                        ' CREAMOS UNA LINEA NUEVA, al estar en la ultima fila del grid y tambien en la columna cantidad.
                        '     Focusamos en la columna Descripcion.
                        '     Añadimos Linea Nueva.
                        ' Se situa currency en la primera celda de Descripción (La de la linea que acabo añadir)
                        '     Focusamos en la columna Descripcion.
                        '         Focusamos celda Descripción.
                        GV.FocusedColumn = GV.Columns(2) ' Una columna Cualquiera pero obligatoria
                        GV.AddNewRow()
                        ' 0 porque queremos que nos sitúe en la primera columna después de crear linea.
                        GV.FocusedColumn = GV.Columns(0)
                    End If

                Catch ex As HideException
                End Try
            Case Keys.F11
                Buscar()

        End Select
    End Sub
    Private Sub GV_InvalidRowException(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.InvalidRowExceptionEventArgs) Handles GV.InvalidRowException
        ' NoAction stops the grid showing its own error dialog, because ValidateRow has already
        ' shown a message.
        e.ExceptionMode = DevExpress.XtraEditors.Controls.ExceptionMode.NoAction
    End Sub

    Private Sub TBtnConfiguracion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnConfiguracion.Click
        ' The configuration and TPV tabs are never visible together. Cancel and accept reverse
        ' this swap.
        JTab.TabPages("CONFIGURACION").TabVisible = True
        JTab.TabPages("TPV").TabVisible = False
        JTab.SelectedTab = JTab.TabPages("CONFIGURACION")

        RellenarConfiguracionTpv()
    End Sub

    Private Sub TBtnEntrada_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnSalida.Click, TBtnEntrada.Click
        ' Comprobamos que se halla iniciado turno, para que poder realizar cualquier operacion.
        If comprobacionTurnoIniciado() Then
            MovimientoCaja(sender.text)
            ' Borramos lo que contuviese.
            txtMotivo.Text = ""
            txtCantMovimiento.Text = ""
        Else
            ' Mensaje para que se inicie turno.
            MsgBox("Has de iniciar turno antes de realizar cualquier operación, para que haya un inicio de caja.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "INICIE TURNO")
        End If
    End Sub
    Private Function comprobacionTurnoIniciado()
        ' The date is compared as text in dd/MM/yyyy. The APERTURA insert writes the same format,
        ' and the two must stay in step or no opening is ever found.
        Dim iniciador As DataTable = ngficha.EjecutarSelect("SELECT * FROM TPVDIARIO WHERE MOTIVO='APERTURA' AND FECHA='" & Format(Now, "dd/MM/yyyy") & "'", Global.NEGGeneral.General.tipoAcceso.tpv)
        Dim respuesta As Boolean
        If iniciador.Rows.Count < 1 Then
            ' No podemos realizar operación.
            respuesta = False
        Else
            ' True only when today already has an APERTURA row. Charging and cash movements are
            ' refused otherwise.
            respuesta = True
        End If
        Return respuesta
    End Function
    Private Sub btnCobrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCobrar.Click
        Dim frmCobrar As frmTPVCobrar
        Dim ua As Double

        ' Comprobamos que se halla iniciado turno, para que poder realizar cualquier operacion.
        If comprobacionTurnoIniciado() Then
            ' Nos situamos de nuevo en el grid, para que así los valores de las celdas se definan y puedas ser actualizados.
            GV.CancelUpdateCurrentRow()

            ' Si no ha cogido ningún vendedor, para cobrar
            If idPersonal.Text = "" Then
                MsgBox("Para poder cobrar ha de seleccionar primero el vendedor.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "ERROR AL COBRAR")

            Else
                ' Si no tenemos nada en el cupon de vale, ponemos uno a 0, para que no de error.
                If txt_ImpVale.Text = "" Then
                    ua = 0.0
                Else
                    ' The voucher text is converted to Double and must be numeric. An empty box
                    ' counts as 0.
                    If Not IsNumeric(txt_ImpVale.Text) Then
                        MsgBox("El importe del vale ha de ser numérico.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "ERROR AL COBRAR")
                        Exit Sub
                    End If
                    ua = txt_ImpVale.Text
                End If

                ' Instanciamos el v de Cobrar.
                frmCobrar = New frmTPVCobrar(txtTotal.Text, Me, idPersonal.Text, ua)

                ' This is modal, so the focus code below runs only after the charge form closes.
                frmCobrar.ShowDialog()

                'En el caso de que no se ponga un valor de cobro valido y no muestre pantalla de tickets.
                cobrar = False

                'Devolvemos el foco de nuevo al grid.
                Try
                    GC.Focus()
                    GV.Focus()

                    ' Hacemos aparecer la fila de nuevo.
                    GV.FocusedRowHandle = -2147483647


                    ' FocusedColumn le pasamos la columna IdArticulo (Como) 
                    GV.FocusedColumn = GV.Columns(0)
                Catch ex As Exception
                    MessageBox.Show(ex.Message, mensage & "btnCobrar_Click", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                End Try
            End If
        Else
            ' Mensaje para que se inicie turno.
            MsgBox("Has de iniciar turno antes de realizar cualquier operación, para que haya un inicio de caja.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "INICIE TURNO")
        End If

    End Sub
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        JTab.TabPages("CONFIGURACION").TabVisible = False
        JTab.TabPages("TPV").TabVisible = True
        JTab.SelectedTab = JTab.TabPages("TPV")
    End Sub
    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        ' The settings are saved before the tabs switch, then reloaded so the TPV tab works with
        ' what was just stored.
        GuardarConfiguracionTPV()
        JTab.TabPages("CONFIGURACION").TabVisible = False
        JTab.TabPages("TPV").TabVisible = True
        JTab.SelectedTab = JTab.TabPages("TPV")

        CargarConfiguracionTPV()
    End Sub
    Private Sub btnAceptarMovimiento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptarMovimiento.Click
        Dim moviemientocaja As String

        Try
            ' If neither option is checked, nothing is recorded but the tab still closes.
            If rbEntrada.Checked Then
                moviemientocaja = "ENTRADA"
                crearMovDiario(moviemientocaja)

            ElseIf rbSalida.Checked Then
                moviemientocaja = "SALIDA"
                crearMovDiario(moviemientocaja)

            End If
            'continuamos
            JTab.TabPages("MOVIMIENTO").TabVisible = False
            JTab.TabPages("TPV").TabVisible = True
            JTab.SelectedTab = JTab.TabPages("TPV")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnAceptarMovimiento_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    ' Subprocesos y funciones llamadas por los manejadores de eventos.
    Private Sub crearMovDiario(ByVal donde As String)
        Dim cantidadCaja As Double
        Dim dtufinVentaTPV As DataTable = ngficha.EjecutarSelect("SELECT * FROM TPVDIARIO ORDER BY IDTPVDIARIO DESC", Global.NEGGeneral.General.tipoAcceso.tpv)

        ' The new id is the highest IDTPVDIARIO plus one. An empty TPVDIARIO makes Rows(0) throw,
        ' and the message comes from the caller's handler.
        Dim idTpvDiario As Integer = dtufinVentaTPV.Rows.Item(0).Item("idTPVDiario") + 1

        Dim fecha As Date = Today.Date
        Dim hora As String = Now.Hour & ":" & Now.Minute
        Dim movimiento As Double
        If donde = "ENTRADA" Then
            movimiento = txtCantMovimiento.Text
        ElseIf donde = "SALIDA" Then
            ' An outgoing movement is stored negative, so adding it to the balance lowers the
            ' till. txtCantMovimiento must hold a number, or the conversion throws.
            movimiento = txtCantMovimiento.Text * -1
        End If

        ' Each TPVDIARIO row stores the till balance after itself. For example, a balance of 150
        ' with a SALIDA of 20 gives movimiento -20 and CANTIDADCAJA 130.
        cantidadCaja = dtufinVentaTPV.Rows.Item(0).Item("CantidadCaja") + movimiento

        Try
            ' The signed amount goes to EFECTIVO. Single quotes in the motive are doubled so the
            ' text stays inside its SQL literal. idPersonal must hold an integer, or Integer.Parse
            ' throws and the row is not written. Every row this form inserts uses -1 in IDALVENTA.
            ngficha.EjecutarSQL("INSERT INTO TPVDIARIO (IDTPVDIARIO, FECHA, HORA, IDVENDEDOR, CREDITO, CHEQUE, EFECTIVO, TARJETA, VALE, VALEDEVOLUCION, MOTIVO, CANTIDADCAJA, IDALVENTA) VALUES(" & _
                                idTpvDiario & ", '" & fecha & "', '" & hora & "', " & Integer.Parse(idPersonal.Text.Trim()) & ", 0, " & _
                                " 0, " & ngficha.FormatoSql(movimiento) & ", 0, 0, " & _
                                " 0, '" & donde & " - " & txtMotivo.Text.Replace("'", "''") & "', " & ngficha.FormatoSql(cantidadCaja) & ", -1)", Global.NEGGeneral.General.tipoAcceso.tpv)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CrearMovDiario", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    Private Sub btnCancelarMovimiento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelarMovimiento.Click
        JTab.TabPages("MOVIMIENTO").TabVisible = False
        JTab.TabPages("TPV").TabVisible = True
        JTab.SelectedTab = JTab.TabPages("TPV")
    End Sub

    Private Sub BtnControl_ArqueoCierre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnControl_ArqueoCierre.Click
        Dim qMovimiento As String = "CIERRE"
        Dim frmCIERREJCaja As DiarioCajaTPV = New DiarioCajaTPV(qMovimiento)

        ' The closing form opens as a non-modal child of the same MDI parent and fills it.
        frmCIERREJCaja.MdiParent = Me.MdiParent
        frmCIERREJCaja.Dock = DockStyle.Fill
        frmCIERREJCaja.Show()

    End Sub
    Private Sub BtnSifth_InicioDiaTurno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSifth_InicioDiaTurno.Click
        'Permitimos apertura cuando no se haya hecho un CIERRE DE CAJA anterior.
        '' Si no se ha hecho una apertura de caja ya.
        Dim appertura As DataTable = ngficha.EjecutarSelect("SELECT * FROM TPVDIARIO WHERE FECHA='" & Format(Today.Date, "dd/MM/yyyy") & "' and motivo='APERTURA'", Global.NEGGeneral.General.tipoAcceso.tpv)
        'Solo hay que ver la ultima fecha del día anterior, hay que sacar comprobaciones y ver en que estado se encuentra cerrado o abierto.
        ' Esta más abajo.

        If appertura.Rows.Count > 0 Then
            ' A second opening on the same day is refused, and the first one's hour and balance
            ' are shown.
            MsgBox("La apertura fue realizada a las " & appertura.Rows(0).Item("Hora") & " de hoy " & appertura.Rows(0).Item("Fecha") & "." & Chr(13) & Chr(10) & "La apertura se realizo con " & appertura.Rows(0).Item("CantidadCaja") & "€ en caja.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "ERROR EN LA APERTURA.")

        Else


            ' Recuperamos el valor del vendedor con el indicador de predeterminado a TPV.
            Dim dtPerTPV As DataTable = ngficha.EjecutarSelect("SELECT * FROM Personal where PredeterminadoTPV=1", Global.NEGGeneral.General.tipoAcceso.tpv)
            ' This needs a Personal row with PredeterminadoTPV=1. If there are several, the first
            ' one returned becomes the salesperson.
            idPersonal.Text = dtPerTPV.Rows.Item(0).Item("idPersonal")
            desPersonal.Text = dtPerTPV.Rows.Item(0).Item("Nombre") & " " & dtPerTPV.Rows.Item(0).Item("Apellido1") & " " & dtPerTPV.Rows.Item(0).Item("Apellido2")


            ' Comprobación de apertura en diarioTPV, en el caso de que se halla realizado una venta en la posición 0 así no se interrumpiría y se hiera error de index.
            ' Recuperamos ultimo movimiento que no sea close de CAJA y que no tenga fecha actual, no es posible borrado de dichos registros más que de manera manual.
            ' Esto es para comprobar si ha hecho un cierre de caja por defecto.
            Dim dtAbierto As DataTable = ngficha.EjecutarSelect("SELECT * FROM TPVDiario WHERE FECHA <> '" & Format(Today.Date, "dd/MM/yyyy") & "' ORDER BY idTPVDiario DESC", Global.NEGGeneral.General.tipoAcceso.tpv)
            ' This needs at least one row dated before today. If the newest such row is not a
            ' closing, the day was left open and gets a closing row first.
            If dtAbierto.Rows(0).Item("Motivo") <> "CIERRE DE CAJA" Then ' Es que ha hecho una venta sin cierre de caja del dia 

                Dim dtpAbierto As DataTable = ngficha.EjecutarSelect("SELECT * FROM TPVDiario ORDER BY idTPVDiario DESC", Global.NEGGeneral.General.tipoAcceso.tpv)

                Dim ultimoRegistroTpvDiario As Integer = dtpAbierto.Rows.Item(0).Item("idTPVDiario") + 1


                ' The automatic closing copies the last row's date, hour and CantidadCaja, so the
                ' carried balance stays the same. idVendedor is written as 1.
                ngficha.EjecutarSQL("INSERT INTO TPVDiario (idTPVDiario, Fecha, Hora, idVendedor, Credito, Cheque, Efectivo, Cambio, Tarjeta, Vale, ValeDevolucion, Motivo, CantidadCaja, idAlVenta)" & _
                " VALUES(  " & ultimoRegistroTpvDiario & ", '" & Format(dtpAbierto.Rows.Item(0).Item("Fecha"), "dd/MM/yyyy") & "', '" & dtpAbierto.Rows.Item(0).Item("Hora") & "', " & _
                "1, 0, 0, " & _
                "0, 0, 0, " & _
                "0, 0, 'CIERRE DE CAJA', " & ngficha.FormatoSql(dtpAbierto.Rows.Item(0).Item("CantidadCaja")) & ", -1)", Global.NEGGeneral.General.tipoAcceso.tpv)


                ' Informamos que el día de ayer esta abierto.
                MsgBox("La caja del día " & dtpAbierto.Rows.Item(0).Item("Fecha") & " se ha cerrado, ya que continuaba abierta.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "CERRADO DE CAJA ANTERIOR")
            Else 'Cierre de caja hecho.

            End If
            ' FIN DE COMPROBACIÓN DE CAJA ABIERTA.
            ' REALIZA APERTURA DE CAJA.
            Dim Problema As Date = Format(Today.Date, "dd/MM/yyyy")

            'Recuperamos la fecha de ultimo cierre, para cojer la hora cuando creemos APERTURA DE CAJA.
            Dim dtUcierre As DataTable = ngficha.EjecutarSelect("SELECT * FROM TPVDiario ORDER BY idTPVDiario DESC", Global.NEGGeneral.General.tipoAcceso.tpv)
            ' This reads the table again after the possible closing insert, so the new opening
            ' gets the next id after that closing rather than the same id.
            Dim ultidia As Integer = dtUcierre.Rows.Item(0).Item("idTPVDiario") + 1

            ' Recuperamos el registro Cantidad Caja de la ultima fecha que se realizo CIERRE DE CAJA, para coger esa cantidad y abrir tan solo con esa unidad.
            Dim dtCierre As DataTable = ngficha.EjecutarSelect("SELECT * FROM TPVDiario WHERE Motivo='CIERRE DE CAJA' ORDER BY idTPVDiario DESC", Global.NEGGeneral.General.tipoAcceso.tpv)

            ' Creamos apertura de caja del día que se inicia.
            ngficha.EjecutarSQL("INSERT INTO TPVDiario (idTPVDiario, Fecha, Hora, idVendedor, Credito, Cheque, Efectivo, Cambio, Tarjeta, Vale, ValeDevolucion, Motivo, CantidadCaja, idAlVenta)" & _
                " VALUES(  " & ultidia & ", '" & Format(Today.Date, "dd/MM/yyyy") & "', '" & Format(Now, "HH:mm") & "', " & _
                "1, 0, 0, " & _
                "0, 0, 0, " & _
                "0, 0, 'APERTURA', " & ngficha.FormatoSql(dtCierre.Rows.Item(0).Item("CantidadCaja")) & ", -1)", Global.NEGGeneral.General.tipoAcceso.tpv)
            MsgBox("La apertura ha sido realizada a las " & Format(Now, "HH:mm") & " de hoy " & Today.Date & "." & Chr(13) & Chr(10) & "La apertura se realizó con " & dtCierre.Rows.Item(0).Item("CantidadCaja") & "€ en caja.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "INFORMACION DE LA APERTURA.")

        End If
    End Sub

    Private Sub BtnBuscarCfgContador_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarCfgContador.Click


        ' Only active counters linked to idCfgCampo are offered. idCfgCampo is public and must be
        ' set before this search runs.
        Dim csql As String = "SELECT CfgContador.idCfgContador, CfgContador.Descripcion  " & _
            "FROM CfgContador INNER JOIN       CfgContCampo ON CfgContador.idCfgContador = CfgContCampo.idCfgContador  WHERE (CfgContador.Activo = 1) AND (idCfgCampo=" & idCfgCampo & ")"

        Try
            Dim fila As New PREHerramientaBuscar.FRMBuscar("idCfgContador", "Contador", csql, "", "", Nothing)
            fila.ShowDialog(Me)
            TPVidCfgContador = fila.DevolverColID
            txtContador.Text = fila.DevolverColDesc
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarCfgContador_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub btnBorrarLinea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorrarLinea.Click
        Try
            ' Le pasamos una linea
            GV.DeleteRow(GV.FocusedRowHandle)
            ActualizarTotal()

            ' Focus de nuevo al GV
            GC.Focus()
            GV.Focus()

            ' Hacemos aparecer la fila de nuevo.
            GV.FocusedRowHandle = -2147483647

            'Le pasamos currency a la primera columna.
            GV.FocusedColumn = GV.Columns(0)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnBorrarLinea_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub BtnSifth_BorrarVenta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSifth_BorrarVenta.Click
        Try
            ' All rows are selected and deleted in one call, then the total is recomputed so it
            ' does not show the removed lines.
            GV.SelectRows(0, GV.RowCount - 1)
            GV.DeleteSelectedRows()
            ActualizarTotal()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnSifth_BorrarVenta_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnBuscarCliente_AlVenta_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscarCliente_AlVenta.Click

        BuscarCliente()

    End Sub

    Private Sub Btn_VisibilidadGB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnControl.Click, BtnShift.Click
        ' The button's Tag names the group box to show, so the Tag must match a Case below.
        GB_Visibilidad(CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString)
    End Sub
    Private Sub GB_Visibilidad(ByVal GBName As String)
        Try
            ' An empty name hides both group boxes. An unknown name changes nothing.
            Select Case GBName.ToUpper.ToString
                Case "GBSIFTH"
                    GBSifth.Visible = True
                Case "GBCONTROL"
                    GBControl.Visible = True
                Case ""
                    GBSifth.Visible = False
                    GBControl.Visible = False
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "GB_Visibilidad", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub KryptonButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton3.Click
        GB_Visibilidad("")
    End Sub
#End Region

End Class
