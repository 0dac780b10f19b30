''' <summary>
''' A record form for an internal shipment that copies data from a chosen internal order and handles
''' receiving it. The user picks an order through a search dialog, then Btn_0 copies the order's
''' origin and destination into the shipment row whose id is in text_0, and crearLineas inserts one
''' shipment line per order line. The estado field keeps those lines from being inserted twice on
''' the same form. When a line is marked received, btnAceptar takes its quantity from warehouse
''' stock and may close the order line and update the order's state. The toolbar buttons close the
''' form and hand control back to whichever form opened it.
''' </summary>
Public Class EnvioInterno_F_General
    Inherits PREFormFicha.FormFicha

#Region "Declaraciones"
    Private NGGeneral As New NEGGeneral.General
    ''' <summary>
    ''' All the selects and updates in this form go through this object's EjecutarSelect and
    ''' EjecutarSQL.
    ''' </summary>
    Private NGFicha As New NEGFichas.General
    ''' <summary>
    ''' Starts at 0 and is set to 1 only by crearLineas, after all the lines have been inserted.
    ''' </summary>
    Private estado As Integer
    ''' <summary>
    ''' Set during the copy loop, so afterwards it holds the order-line id of the last line copied.
    ''' </summary>
    Private idPedIntLinea As Integer
#End Region

#Region "Métodos"
    Private Sub BtnBuscarPedInterno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarPedInterno.Click
        Dim sqlString As String
        sqlString = " PBuscar_pedinterno "
        Dim BuscarForm As New PREHerramientaBuscar.FRMBuscar("IDPEDINTERNO", "NUMOFICIAL", sqlString, "", "", Nothing)

        BuscarForm.ShowDialog(Me)

        ' An empty id means the dialog closed without a choice, so the order fields keep their old
        ' values.
        If BuscarForm.DevolverColID <> "" Then
            txtPedInterno_0.Text = BuscarForm.DevolverColID
            txtPedInterno_1.Text = BuscarForm.DevolverColDesc
        End If

    End Sub

    Private Sub Btn_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_0.Click

        If txtPedInterno_0.Text = "" Then Exit Sub
        ' Only the first row is read, and the id must be numeric or CInt throws before any query
        ' runs.
        Dim envio As System.Data.DataTable = NGFicha.EjecutarSelect("Select NombreOrigen, IPOrigen, NombreDestino, IPDestino FROM pedInterno where idPedInterno=" & CInt(txtPedInterno_0.Text), NEGGeneral.General.tipoAcceso.LecturaSQL)
        Dim envInterno As System.Data.DataTable
        Dim nombreOrigen As String = envio.Rows(0).Item(0)
        Dim IPOrigen As String = envio.Rows(0).Item(1)
        Dim ipDestino As String
        Dim nombreDestino As String

        ' A null destination name or IP is stored and shown as "NO DEFINIDO" rather than left
        ' empty.
        If IsDBNull(envio.Rows(0).Item(2)) Then
            nombreDestino = "NO DEFINIDO"
        Else
            nombreDestino = envio.Rows(0).Item(2)
        End If
        If IsDBNull(envio.Rows(0).Item(3)) Then
            ipDestino = "NO DEFINIDO"
        Else
            ipDestino = envio.Rows(0).Item(3)
        End If

        ' The official number is the highest existing shipment id plus one: with ids up to 41 it
        ' is 42, and with an empty table it is 0.
        envInterno = NGFicha.EjecutarSelect("SELECT idEnvioInterno FROM enviointerno ORDER BY idEnvioInterno DESC", NEGGeneral.General.tipoAcceso.LecturaSQL)
        Dim idEnvioInt As Integer
        If envInterno.Rows.Count = 0 Then
            idEnvioInt = 0
        Else
            idEnvioInt = envInterno.Rows(0).Item(0) + 1
        End If


        ' Quotes in the copied texts are doubled so the SQL literals stay intact. The update also
        ' sets enviado back to 0 on the shipment row whose id is in text_0.
        NGFicha.EjecutarSQL("Update EnvioInterno set NumOficial=" & idEnvioInt & ", FechaEnvio='" & text_2.Value & "', NombreOrigen='" & Replace(nombreOrigen, "'", "''") & "', IPOrigen='" & Replace(IPOrigen, "'", "''") & "', NombreDestino='" & Replace(nombreDestino, "'", "''") & "', IPDestino='" & Replace(ipDestino, "'", "''") & "', enviado=0 where idEnvioInterno=" & CInt(text_0.Text), NEGGeneral.General.tipoAcceso.LecturaSQL)

        ' The copied values are shown in the form's fields once the row has been updated.
        text_3.Text = nombreOrigen
        text_4.Text = IPOrigen
        text_5.Text = nombreDestino
        text_6.Text = ipDestino

        ' estado is 1 once this shipment's lines were copied, so a second click copies none.
        If estado <> 1 Then
            crearLineas()
        End If

    End Sub
    Private Sub crearLineas()

        Dim cargaLinesPedInt As System.Data.DataTable
        Dim idEnvioIntLin As Integer
        Dim envioIntLine As System.Data.DataTable
        Dim idPedInt, cantPed, cantRec As Integer
        Dim idMaterial As String
        Dim cantidad, cantPedRec As Double
        Dim idEnviInt As Integer

        ' The lines come from the order chosen in txtPedInterno_0, not from the shipment in
        ' text_0.
        idEnviInt = CInt(txtPedInterno_0.Text)

        ' New line ids continue from the current maximum: with a highest id of 99, three copied
        ' lines get 100, 101 and 102, and with an empty table they start at 0.
        envioIntLine = NGFicha.EjecutarSelect("SELECT idEnvioInternoLinea FROM enviointernolinea ORDER BY idEnvioInternoLinea DESC", NEGGeneral.General.tipoAcceso.LecturaSQL)

        If envioIntLine.Rows.Count = 0 Then
            idEnvioIntLin = 0
        Else
            idEnvioIntLin = envioIntLine.Rows(0).Item(0) + 1
        End If

        cantPed = 0
        cargaLinesPedInt = NGFicha.EjecutarSelect("SELECT idMaterial, desLinea, cantidad, cantRecibida, idPedInternoLinea, idPedInterno FROM pedInternoLinea WHERE idPedInterno=" & idEnviInt, NEGGeneral.General.tipoAcceso.LecturaSQL)

        ' Lines with a null quantity stop the copy before anything is inserted.
        For Each filaPed As System.Data.DataRow In cargaLinesPedInt.Rows
            ' The check runs over every line before any insert, so a single null quantity or
            ' received quantity leaves the shipment with no new lines. estado also stays
            ' unchanged, so a later click tries the copy again.
            If IsDBNull(filaPed(2)) OrElse IsDBNull(filaPed(3)) Then
                MessageBox.Show("El pedido interno tiene líneas sin cantidad. No se han creado las líneas del envío.", "Líneas del envío", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
        Next
        For Each NFila As System.Data.DataRow In cargaLinesPedInt.Rows

            ' By column order, idPedInt gets idMaterial and the string idMaterial gets desLinea.
            ' They are inserted into the idMaterial and desLinea columns in that same order.
            idPedInt = NFila.Item(0)
            idMaterial = NFila.Item(1).ToString
            cantidad = NFila.Item(2)
            cantPedRec = NFila.Item(3)
            idPedIntLinea = NFila.Item(4)
            cantRec = NFila.Item(5)

            ' The invariant culture writes quantities with a dot, for example 2.5, whatever the
            ' regional settings, so the SQL number is read correctly.
            NGFicha.EjecutarSQL("INSERT INTO EnvioInternoLinea (idenviointernolinea,idEnvioInterno, idMaterial, desLinea, Cantidad, CantRecepcion, idPedIntLinea)VALUES(" & idEnvioIntLin & ", " & CInt(text_0.Text) & ", " & idPedInt & ", '" & Replace(idMaterial, "'", "''") & "', " & cantidad.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & cantPedRec.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & idPedIntLinea & ")", NEGGeneral.General.tipoAcceso.LecturaSQL)

            idEnvioIntLin = idEnvioIntLin + 1

        Next
        estado = 1
        RefrescarGrid()
    End Sub

    Private Sub btnBuscarAlmacen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarAlmacen.Click
        Dim sqlString As String
        ' Unlike the order search, this result fills only the warehouse id field and has no
        ' description.
        sqlString = " PBuscar_almacen '',''"
        Dim BuscarForm As New PREHerramientaBuscar.FRMBuscar("IDalmacen", "desAlmacen", sqlString, "", "", Nothing)

        BuscarForm.ShowDialog(Me)

        If BuscarForm.DevolverColID <> "" Then
            Me.txtenviointernolinea_6.Text = BuscarForm.DevolverColID
        End If

    End Sub


    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Dim cargaCerrALin As System.Data.DataTable
        Dim matAlmacen As System.Data.DataTable
        Dim idMatAlmacn As System.Data.DataTable
        Dim cargaIdMatAlm As Integer
        Dim idIntCE As System.Data.DataTable
        Dim cantEmvIT As Integer
        Dim cantLIeTo, cantNLieCer As Integer


        ' Nothing happens unless the line's received box is checked when the button is pressed.
        If chkenviointernolinea_7.CheckState = CheckState.Checked Then

            Dim idMaterialLinea As Integer = CInt(txtenviointernolinea_2.Text)
            Dim idAlmacenLinea As Integer = CInt(txtenviointernolinea_6.Text)
            ' The quantity is parsed with the current culture and then written with a dot, so it
            ' can be used in both the filter and the stock update.
            Dim stockLinea As String = CDbl(txtenviointernolinea_5.Text).ToString(System.Globalization.CultureInfo.InvariantCulture)

            idMatAlmacn = NGFicha.EjecutarSelect("select idMatAlmacen from matalmacen order by idMatAlmacen desc", NEGGeneral.General.tipoAcceso.LecturaSQL)
            cargaIdMatAlm = idMatAlmacn.Rows(0).Item(0)


            ' A row matches only if the material is in that warehouse with at least the line's
            ' quantity. For example, stock 8 against a quantity of 10 finds no row and shows the
            ' refusal message.
            matAlmacen = NGFicha.EjecutarSelect("select idMatAlmacen from matalmacen WHERE (idMaterial=" & idMaterialLinea & ")AND (idAlmacen=" & idAlmacenLinea & ") AND (STOCK>=" & stockLinea & ")", NEGGeneral.General.tipoAcceso.LecturaSQL)


            If Not (CInt(matAlmacen.Rows.Count) = 0) Then
                Dim messa = MsgBox("Se va a proceder ha actualizar el stock del Material:" & txtenviointernolinea_2.Text & " en el Almacen: " & txtenviointernolinea_6.Text & ". ¿Actualizar?", MsgBoxStyle.OkCancel, "ACTUALIZACION DE STOCK")

                If messa = MsgBoxResult.Ok Then
                    ' The quantity is subtracted from the first matching stock row and from no
                    ' other row.
                    NGFicha.EjecutarSQL("UPDATE MatAlmacen SET stock=stock-" & stockLinea & " WHERE idMatAlmacen=" & CInt(matAlmacen.Rows(0).Item(0)), NEGGeneral.General.tipoAcceso.LecturaSQL)



                    ' The two fields are compared as text, so the order line is closed only when
                    ' both show exactly the same string.
                    If txtenviointernolinea_4.Text = txtenviointernolinea_5.Text Then

                        Dim idPedIntLineaSel As Integer = CInt(txtenviointernolinea_8.Text)

                        NGFicha.EjecutarSQL("update pedInternoLinea set cerrado=1 where idPedInternolinea=" & idPedIntLineaSel, NEGGeneral.General.tipoAcceso.LecturaSQL)

                        idIntCE = NGFicha.EjecutarSelect("select IDpedInterno from pedInternoLinea where idpedinternoLinea=" & idPedIntLineaSel, NEGGeneral.General.tipoAcceso.LecturaSQL)
                        cantEmvIT = idIntCE.Rows(0).Item(0)

                        ' After the line is closed, every line of its order is re-read to work out
                        ' the order's state.
                        cargaCerrALin = NGFicha.EjecutarSelect("select cerrado from pedInternoLinea where idpedinterno=" & cantEmvIT, NEGGeneral.General.tipoAcceso.LecturaSQL)
                        For Each NFila As System.Data.DataRow In cargaCerrALin.Rows
                            If (NFila.Item(0)) = True Then
                                cantLIeTo = cantLIeTo + 1
                            Else
                                cantNLieCer = cantNLieCer + 1
                            End If

                        Next

                        ' State 2 is set when every line is closed, and state 3 when the order has
                        ' both closed and open lines. If no line is closed, the state stays as it
                        ' was.
                        If cantNLieCer < 1 And cantLIeTo > 0 Then

                            NGFicha.EjecutarSQL("update pedInterno set idTipestadoPedInterno=2 where idPedInterno=" & cantEmvIT, NEGGeneral.General.tipoAcceso.LecturaSQL)

                        ElseIf cantNLieCer > 0 And cantLIeTo > 0 Then

                            NGFicha.EjecutarSQL("UPDATE PEDINTERNO SET IDTIPESTADOPEDINTERNO=3 WHERE IDPEDINTERNO=" & cantEmvIT, NEGGeneral.General.tipoAcceso.LecturaSQL)

                        End If
                    End If
                ElseIf messa = MsgBoxResult.Cancel Then
                    MsgBox("OPERACION CANCELADA", MsgBoxStyle.Information)
                    ' Clearing the box on cancel or refusal means the next press of the button
                    ' does nothing until it is checked again.
                    chkenviointernolinea_7.CheckState = CheckState.Unchecked

                End If
            Else
                MsgBox("No se puede dar como recibido este envio, por alguna de las siguientes razones:" & Chr(13) & Chr(10) & " - En este almacén no existe ese material " & Chr(13) & Chr(10) & " - El stock de ese material en el almacén es inferior al necesario", MsgBoxStyle.Exclamation, "OPERACIÓN CANCELADA")
                chkenviointernolinea_7.CheckState = CheckState.Unchecked
            End If


        End If

    End Sub

    Private Sub TBtnAceptar_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click
        Try
            'Form llamada desde nosotros mismos
            If Not abiertoDesdeBusqueda Then
                ' The table form is looked up by the name DameNombres returns, so that form must
                ' already be open for the cast and refresh to work.
                CType(My.Application.OpenForms().Item(NGGeneral.DameNombres(Me.Name, NEGGeneral.General.tipNombre.Tabla)), PREFormTablaAdvGrid.frmTabla).RefrescarGridDesdeFicha()
            ElseIf abiertoDesdeBusqueda Then
                AbrirFormularioLLamadorBusqueda()
            End If

            'Cerramos la ficha.
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnAceptar_Click2", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub TBtnCerrar_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnCerrar.Click
        Try
            If abiertoDesdeBusqueda Then
                AbrirFormularioLLamadorBusqueda()
            End If
            ' The form closes whether or not it was opened from a search, but any exception skips
            ' the close and is only shown.
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnCerrar_Click2", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub AbrirFormularioLLamadorBusqueda()
        Dim NombreForm As New PREFormTabla.frmTabla
        Try
            ' A throwaway instance is built from the assembly name plus the mapped table name,
            ' only so that its tipoFormulario can be read.
            NombreForm = Activator.CreateInstance(Nothing, My.Application.Info.AssemblyName.ToString & "." & NGGeneral.DameNombres(NomFormularioLlamador, NEGGeneral.General.tipNombre.Tabla)).Unwrap

            ' The flag is set on the open caller form after casting it to the type that matches
            ' its tipoFormulario. Any other value leaves the caller untouched.
            Select Case NombreForm.tipoFormulario
                Case "normal"
                    CType(My.Application.OpenForms().Item(NomFormularioLlamador), PREFormFicha.FormFicha).abiertoDesdeBusqueda = True
                Case "financiero"
                    CType(My.Application.OpenForms().Item(NomFormularioLlamador), PREFormFichaFinanciero.FormFichaFinanciero).abiertoDesdeBusqueda = True
                Case "simple"
                    CType(My.Application.OpenForms().Item(NomFormularioLlamador), PREFormFichaSimple.FormFichaSimple).abiertoDesdeBusqueda = True
            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "AbrirFormularioLLamadorBusqueda", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

    Private Sub EnvioInterno_F_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        estadoBotones()
    End Sub

    ''' <summary>
    ''' The order group and Btn_0 are shown and Btn_1 is hidden, so copying from an internal order
    ''' is the only action offered when the form loads.
    ''' </summary>
    Private Sub estadoBotones()
        GBPedInterno.Visible = True
        Btn_0.Visible = True
        Btn_1.Visible = False
    End Sub

End Class
