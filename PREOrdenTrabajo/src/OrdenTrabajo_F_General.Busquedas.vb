' Handles the search and counter controls of the work-order form. Most buttons open frmBuscar
' modally with a procedure call or SELECT text. When the dialog returns a row in FilaADevolver,
' its columns are copied by position into the header or line boxes, and the dialog is disposed.
' Picking a client clears the header search boxes, then loads that client's first contact and VAT
' type. The material or concept search resets the line, picks an item, looks up its price and
' default warehouse, and recalculates through CalcularDatosLinea. Linking a sales order fills the
' header and builds lines, and counter selection keeps NumOficial and idCfgContador matching
' text_1 and text_24.
Imports PREFormTablaTipo
Imports PREFormFichaFinanciero
Imports NEGGeneral
Imports CLPTextBox
Imports CLPDateTimePicker
Imports CLPComboBox
Imports PREHerramientaBuscarAG


Partial Public Class OrdenTrabajo_F_General
    Inherits FormFichaFinanciero

#Region "Métodos públicos"

    ''' <summary>
    ''' Client search: fills the client boxes text_3 to text_5, then pulls the client's contact and
    ''' VAT type through the two private helpers below.
    ''' </summary>
    Private Sub BusquedaCliente_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscarCliente_AlVenta.Click
        Dim dt As New DataTable
        Try
            Dim Etiqueta = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString
            Dim Titulo As String = "Buscar Cliente"
            ' The call runs as a stored procedure; the title and tabla are passed along to the
            ' search dialog.
            Dim frmB As New frmBuscar(frmBuscar.TipoCarga.procedimiento,
                                      "PBuscar_clienteActivo 0, 'cliente'",
                                      Titulo, tabla.ToString)
            frmB.ShowDialog(Me)


            ' A Nothing row means the dialog returned no selection, so every client box is left as
            ' it was.
            If Not IsNothing(frmB.FilaADevolver) Then
                ' The header search boxes are cleared only when the returned row carries an id, so
                ' data of the previous client does not sit beside the new one.
                If Not frmB.FilaADevolver(0).ToString = "" Then
                    LimpiarCajasCabecera()
                End If
                'Devuelvo el identificador y el nombre
                text_3.Text = frmB.FilaADevolver(0).ToString
                ' Columns 1 and 2 go to text_4 and text_5; text_5 is the box the contact search
                ' later checks before it will open.
                text_4.Text = frmB.FilaADevolver(1).ToString
                text_5.Text = frmB.FilaADevolver(2).ToString

                ' Both helpers convert text_3 with CInt, so they are called only when an id was
                ' actually returned.
                If text_3.Text <> "" Then
                    devolverFormaContacto()
                    devolverIVACliente()
                End If
            End If
            frmB.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BusquedaCliente_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    Private Sub BtnBuscarMaterial_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscarMaterial.Click
        Dim dt As New DataTable
        Try
            Dim Etiqueta = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString
            Dim Titulo As String = "Buscar Material"
            Dim frmB As New frmBuscar(frmBuscar.TipoCarga.procedimiento,
                                      "PBuscar_materialventa 0, ''",
                                      Titulo, tabla.ToString)
            frmB.ShowDialog(Me)


            If Not IsNothing(frmB.FilaADevolver) Then
                ' Only columns 0 and 2 of the chosen material are used; column 1 is skipped.
                If Not frmB.FilaADevolver(0).ToString = "" Then
                    'Devuelvo el identificador y el nombre
                    text_10.Text = frmB.FilaADevolver(0).ToString
                    text_11.Text = frmB.FilaADevolver(2).ToString
                End If
            End If
            frmB.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarMaterial_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnBuscarContacto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscarContacto.Click
        Dim dt As New DataTable
        Try
            'Si no ha puesto todavía un cliente no puede cojer una persona de contacto
            If text_5.Text = "" Then
                MessageBox.Show("Para poder continuar seleccione primero un cliente",
                                "Buscar contactos", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Dim Etiqueta = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString
            Dim Titulo As String = "Buscar Contactos"
            ' With text_3 = "42" the call becomes "PBuscar_ContactosCliente 42, ''". A non-numeric
            ' text_3 makes CInt throw, and the catch below shows the message.
            Dim frmB As New frmBuscar(frmBuscar.TipoCarga.procedimiento,
                                      "PBuscar_ContactosCliente " & CInt(text_3.Text) & ", ''",
                                      Titulo, tabla.ToString)
            frmB.ShowDialog(Me)


            If Not IsNothing(frmB.FilaADevolver) Then
                If Not frmB.FilaADevolver(0).ToString = "" Then
                    'Devuelvo el identificador y el nombre
                    text_6.Text = frmB.FilaADevolver(0).ToString
                    ' Same column layout as devolverFormaContacto, which fills text_6 to text_8
                    ' automatically when a client is chosen.
                    text_7.Text = frmB.FilaADevolver(1).ToString
                    text_8.Text = frmB.FilaADevolver(2).ToString
                End If
            End If
            frmB.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarContacto_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnBuscarMaterialConcepto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBusquedaEspecial.Click
        Dim dt As New DataTable
        Dim dtPrecios As New DataTable
        Dim Alm As New NEGFichas.Almacen
        Try

            ' BusquedaRadioButton resets the line and runs the item search first; the price lookup
            ' below depends on the id it leaves in txtOrdenTrabajoLin_5 or _6.
            If rbMaterial.Checked = True Then
                BusquedaRadioButton("Material", sender)
            Else
                If rbConcepto.Checked = True Then
                    BusquedaRadioButton("CntFacturable", sender)
                End If
            End If
            ' A cancelled search leaves the sentinel "-1" set by BusquedaRadioButton in the id
            ' box, so the checks below skip the price and warehouse lookups.
            If rbMaterial.Checked Then
                If txtOrdenTrabajoLin_5.Text <> "" AndAlso txtOrdenTrabajoLin_5.Text <> "-1" Then
                    If text_3.Text <> "" Then
                        ' The price depends on both client and material. Row columns 0 to 3 feed
                        ' txtOrdenTrabajoLin_9, _11, _18 and _19 in that order.
                        dtPrecios = negFichaFinanciero.PrecioCliente(CInt(text_3.Text), _
                                                                     CInt(txtOrdenTrabajoLin_5.Text), _
                                                                     "MATERIAL", -1)
                        If dtPrecios.Rows.Count > 0 Then
                            ' Format uses the current culture's separators; with comma grouping
                            ' and point decimals, 1234.5 shows as "1,234.50".
                            Dim preciosMaterial As Double = CDbl(dtPrecios.Rows(0)(0))
                            txtOrdenTrabajoLin_9.Text = Format(preciosMaterial, "#,##0.00")
                            txtOrdenTrabajoLin_11.Text = dtPrecios.Rows(0)(1).ToString
                            txtOrdenTrabajoLin_18.Text = dtPrecios.Rows(0)(2).ToString
                            txtOrdenTrabajoLin_19.Text = dtPrecios.Rows(0)(3).ToString
                        Else
                            ' With no price row the quantity is also zeroed, overriding the 1 that
                            ' BusquedaRadioButton set.
                            txtOrdenTrabajoLin_8.Text = "0"
                            txtOrdenTrabajoLin_9.Text = "0"
                            txtOrdenTrabajoLin_11.Text = "0"
                            txtOrdenTrabajoLin_18.Text = ""
                            txtOrdenTrabajoLin_19.Text = ""
                        End If
                    Else
                        ' Only a message: execution goes on to the warehouse lookup, which needs
                        ' no client.
                        MessageBox.Show("Debería haber seleccionado antes el Cliente", "Asignar Precio", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If


                    Dim dtAlmacen As New DataTable
                    ' Predeterminado=1 selects the material's default warehouse; when several rows
                    ' match, only the first is used.
                    dtAlmacen = NegFicha.EjecutarSelect("SELECT * FROM MatAlmacen LEFT OUTER JOIN Almacen ON " & _
                                                        "MatAlmacen.idAlmacen=Almacen.idAlmacen WHERE Predeterminado=1 AND " & _
                                                        "idMaterial=" & CInt(txtOrdenTrabajoLin_5.Text), General.tipoAcceso.consulta)
                    If dtAlmacen.Rows.Count > 0 Then
                        txtOrdenTrabajoLin_22.Text = dtAlmacen.Rows(0)("idAlmacen")
                        Almacen_1.Text = dtAlmacen.Rows(0)("NomAlmacen")
                        Almacen_2.Text = dtAlmacen.Rows(0)("Descripcion")
                    End If

                End If

            Else
                If rbConcepto.Checked Then
                    If txtOrdenTrabajoLin_6.Text <> "" AndAlso txtOrdenTrabajoLin_6.Text <> "-1" Then
                        ' A concept's price depends only on the concept id, not on the client.
                        dtPrecios = negFichaFinanciero.PrecioCntFacturable(CInt(txtOrdenTrabajoLin_6.Text))
                        If dtPrecios.Rows.Count > 0 Then
                            Dim preciosConcepto As Double = CDbl(dtPrecios.Rows(0)(0))
                            txtOrdenTrabajoLin_9.Text = Format(preciosConcepto, "#,##0.00")
                            ' Concepts have no value for _11, _18 or _19 from the lookup, so they
                            ' are reset rather than left from a previous material.
                            txtOrdenTrabajoLin_11.Text = "0"
                            txtOrdenTrabajoLin_18.Text = ""
                            txtOrdenTrabajoLin_19.Text = ""
                        Else
                            txtOrdenTrabajoLin_8.Text = "0"
                            txtOrdenTrabajoLin_9.Text = "0"
                            txtOrdenTrabajoLin_11.Text = "0"
                            txtOrdenTrabajoLin_18.Text = ""
                            txtOrdenTrabajoLin_19.Text = ""
                        End If
                    End If
                End If
            End If

            ' Runs on every path, even when neither radio button is checked, so the line figures
            ' always reflect the boxes as they now stand.
            CalcularDatosLinea()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBusquedaEspecial_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnBuscarTecnico_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscarTecnico.Click
        Dim dt As New DataTable
        Try
            Dim Etiqueta = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString
            Dim Titulo As String = "Buscar Técnico"
            Dim frmB As New frmBuscar(frmBuscar.TipoCarga.procedimiento,
                                      "PBuscar_Personal_Tecnico 0, ''",
                                      Titulo, tabla.ToString)
            frmB.ShowDialog(Me)

            If Not IsNothing(frmB.FilaADevolver) Then
                If Not frmB.FilaADevolver(0).ToString = "" Then
                    'Devuelvo el identificador y el nombre
                    txtOrdenTrabajoLin_15.Text = frmB.FilaADevolver(0).ToString
                    ' Column 0 is the technician id kept in txtOrdenTrabajoLin_15; column 1 is the
                    ' name shown.
                    Tecnico_1.Text = frmB.FilaADevolver(1).ToString
                End If
            End If
            frmB.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarTecnico_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnBuscarProveedor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscarProveedor.Click
        Dim dt As New DataTable
        Try
            Dim Etiqueta = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString
            Dim Titulo As String = "Buscar Proveedor"
            Dim frmB As New frmBuscar(frmBuscar.TipoCarga.procedimiento,
                                      "PBuscar_proveedor 0, ''",
                                      Titulo, tabla.ToString)
            frmB.ShowDialog(Me)

            If Not IsNothing(frmB.FilaADevolver) Then
                If Not frmB.FilaADevolver(0).ToString = "" Then
                    'Devuelvo el identificador y el nombre
                    txtOrdenTrabajoLin_17.Text = frmB.FilaADevolver(0).ToString
                    ' Only visible while txtOrdenTrabajoLin_16 is checked (see its CheckedChanged
                    ' handler).
                    Proveedor_1.Text = frmB.FilaADevolver(1).ToString
                End If
            End If
            frmB.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarProveedor_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub btnBuscarPedidoVenta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarPedidoVenta.Click
        Dim dt As New DataTable
        'Miramos si existe alguna linea guardada
        If NegFicha.EjecutarSelect("SELECT COUNT(*) FROM OrdenTrabajoLin WHERE IDOrdenTrabajo=" & Me.idTabla & "",
                                   General.tipoAcceso.consulta).Rows(0).Item(0) > 0 Then
            ' Linking is allowed only on a work order with no saved lines; the count comes from
            ' the first cell of the COUNT query.
            MessageBox.Show("Esta orden de trabajo ya tiene líneas creadas." & vbCrLf &
                            "Para poder vincular un pedido debe eliminarlas primero", "Vincular pedido",
                            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Try
            Dim Titulo As String = "Buscar Pedidos de Venta"
            ' The sales orders are filtered by the client in text_3; an empty or non-numeric
            ' text_3 makes CInt throw, and the catch shows the message.
            Dim frmB As New frmBuscar(frmBuscar.TipoCarga.procedimiento,
                                      "PBuscar_OrdenTrabajo_PedVenta " & CInt(text_3.Text) & ", ''",
                                      Titulo, tabla.ToString)
            frmB.ShowDialog(Me)

            If Not IsNothing(frmB.FilaADevolver) Then
                If Not frmB.FilaADevolver(0).ToString = "" Then
                    ' Columns 6 to 12 each pass through CInt. A null or non-numeric column throws
                    ' midway, leaving the earlier boxes filled and skipping line creation.
                    text_18.Text = CInt(frmB.FilaADevolver(6))
                    text_19.Text = CInt(frmB.FilaADevolver(7))
                    text_20.Text = CInt(frmB.FilaADevolver(8))
                    ' text_21 is the same VAT combo that devolverIVACliente sets, so the order's
                    ' VAT type replaces the client's.
                    text_21.SelectedValue = CInt(frmB.FilaADevolver(9))
                    text_22.Text = CInt(frmB.FilaADevolver(10))
                    text_17.Text = CInt(frmB.FilaADevolver(11))
                    text_23.Text = CInt(frmB.FilaADevolver(12))

                    ' Order matters: lines are created from the order id in column 0, the header
                    ' totals are computed from them, and only then is the record accepted.
                    Me.crearLineas(CInt(frmB.FilaADevolver(0)))
                    CalculoDatosCabecera()
                    MetodoBotonAceptar()
                End If
            End If
            frmB.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarMaterial_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnBuscarAlmacen_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' Requires a real material id: empty, 0 and the -1 sentinel are refused. A non-numeric
            ' text makes CDbl throw into the catch.
            If CStr(txtOrdenTrabajoLin_5.Text) <> "" AndAlso CDbl(txtOrdenTrabajoLin_5.Text) <> 0 AndAlso CDbl(txtOrdenTrabajoLin_5.Text) <> -1 Then
                Dim idMat As Integer = CInt(txtOrdenTrabajoLin_5.Text)
                Dim Titulo As String = "Seleccione almacén"
                ' Unlike the default-warehouse lookup in the material search, this lists every
                ' warehouse linked to the material, so the user can pick another.
                Dim frmB As New frmBuscar(frmBuscar.TipoCarga.consulta, "SELECT MatAlmacen.idAlmacen, NomAlmacen, Descripcion FROM MatAlmacen LEFT OUTER JOIN Almacen ON " & _
                                          "MatAlmacen.idAlmacen=Almacen.idAlmacen WHERE idMaterial=" & idMat,
                                          Titulo, tabla.ToString)

                frmB.ShowDialog(Me)


                If Not IsNothing(frmB.FilaADevolver) Then
                    If Not frmB.FilaADevolver(0).ToString = "" Then
                        'Devuelvo el identificador y el nombre
                        txtOrdenTrabajoLin_22.Text = frmB.FilaADevolver(0).ToString
                        Almacen_1.Text = frmB.FilaADevolver(1).ToString
                        Almacen_2.Text = frmB.FilaADevolver(2).ToString
                    End If
                End If
                frmB.Dispose()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarAlmacen_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#Region "Métodos privados"

    Private Sub devolverFormaContacto()
        Dim dt As New DataTable
        Try
            ' Without ORDER BY, TOP 1 returns whichever contact row the database yields first.
            SQL = " SELECT  TOP 1 CliContacto.idCliContacto, TipContacto.DesTipContacto, CliContacto.Opcion, CliContacto.Observaciones " & _
                  " FROM  CliContacto LEFT OUTER JOIN " & _
                  "      TipContacto ON CliContacto.idTipContacto = TipContacto.idTipContacto " & _
                  " WHERE CliContacto.idCliente =" & CInt(text_3.Text)
            dt = NegFicha.EjecutarSelect(SQL, General.tipoAcceso.consulta)
            ' With no contact rows, text_6 to text_8 are not filled here.
            If dt.Rows.Count = 0 Then
                MessageBox.Show("El cliente seleccionado no tiene ninguna forma de contacto asociada.", "Forma de contacto", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            Else
                text_6.Text = dt.Rows(0)(0).ToString
                text_7.Text = dt.Rows(0)(1).ToString
                text_8.Text = dt.Rows(0)(2).ToString
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "devolverFormaContacto", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub devolverIVACliente()
        Dim dt As New DataTable
        Try
            SQL = " SELECT idTipIva " & _
                  " FROM   CliAnexo " & _
                  " WHERE  idCliente =" & CInt(text_3.Text)
            dt = NegFicha.EjecutarSelect(SQL, General.tipoAcceso.consulta)
            If dt.Rows.Count = 0 Then
                System.Windows.Forms.MessageBox.Show("El cliente seleccionado no tiene un tipo de IVA asociado",
                                                     "IVA asociado",
                                                     MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' Zero is written when the client has no VAT row, so the combo does not keep the
                ' previous client's VAT type.
                text_21.SelectedValue = 0
                Exit Sub
            Else
                text_21.SelectedValue = CInt(dt.Rows(0)(0))
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "devolverIVACliente", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub LimpiarCajasCabecera()
        Dim oCtrl As Object
        Try
            For Each oCtrl In Me.SplitContainer4.Panel2.Controls
                ' oCtrl is an Object, so the Cb properties are read late-bound. All four
                ' conditions are evaluated, since they are joined with And. Boxes bound to
                ' "CfgContador" are skipped, so the official number survives a client change.
                If TypeOf oCtrl Is CLPTextBox.TextBoxEx Then
                    'Es un cuadr de texto donde puedo buscar
                    If oCtrl.CbBuscarPosicion >= 0 And
                       oCtrl.CbBuscarEntidad <> "CfgContador" And
                       oCtrl.CbTipoTexto = TipTexto.Texto And
                       oCtrl.CbBuscarEntidad <> "" Then
                        oCtrl.Text = ""
                    End If
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "LimpiarCajasCabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub ComprobarContador()
        Try
            ' Only a new work order is given its default counter, but NumOficial and
            ' idCfgContador are always refreshed. An empty text_24 makes CInt throw, and the
            ' message is shown.
            If estadoPrincipal = FormFichaFinanciero.tipestadoPrincipal.Nuevo Then
                NegFicha.ComprobarContadorPredefinido(text_1, text_24, text_28, idCfgCampo, tabla)
            End If
            NumOficial = text_1.Text
            idCfgContador = CInt(text_24.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Comprobar Contador", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub ValorInicialDatosLinea()
        Try
            ' Only empty boxes are touched, and the integer 0 becomes the text "0"; boxes that
            ' already hold something keep it.
            If txtOrdenTrabajoLin_8.Text = "" Then
                txtOrdenTrabajoLin_8.Text = 0
            End If
            If txtOrdenTrabajoLin_9.Text = "" Then
                txtOrdenTrabajoLin_9.Text = 0
            End If
            If txtOrdenTrabajoLin_10.Text = "" Then
                txtOrdenTrabajoLin_10.Text = 0
            End If
            If txtOrdenTrabajoLin_11.Text = "" Then
                txtOrdenTrabajoLin_11.Text = 0
            End If
            If txtOrdenTrabajoLin_12.Text = "" Then
                txtOrdenTrabajoLin_12.Text = 0
            End If
            If txtOrdenTrabajoLin_13.Text = "" Then
                txtOrdenTrabajoLin_13.Text = 0
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ValorInicialDatosLinea", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BusquedaRadioButton(ByVal NombraTabla As String, ByVal sender As Object)
        Try
            ' Every new search starts the line with quantity 1 and both id boxes at -1. The caller
            ' then treats "-1" as nothing chosen.
            txtOrdenTrabajoLin_8.Text = 1             '* Cantidad
            txtOrdenTrabajoLin_5.Text = -1
            txtOrdenTrabajoLin_6.Text = -1
            txtOrdenTrabajoLin_7.CbBuscarPosicion = 2 '* Ponemos que no busque en databook

            If NombraTabla = "Material" Then
                ' "Material" maps to the entity "MaterialVenta"; any other name is used as it
                ' stands.
                BtnBusquedaEspecial.Tag = NombraTabla & "Venta"
                txtOrdenTrabajoLin_7.CbBuscarEntidad = NombraTabla & "Venta"
            Else
                BtnBusquedaEspecial.Tag = NombraTabla
                txtOrdenTrabajoLin_7.CbBuscarEntidad = NombraTabla
            End If
            ' The Tag was set just above, and sender is BtnBusquedaEspecial, so the dialog title
            ' is the new Tag, e.g. "MaterialVenta" or "CntFacturable".
            Dim Etiqueta = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString
            Dim Titulo As String = Etiqueta.ToString
            ' For a material the text becomes "PBuscar_MaterialVenta 0, 0"; for a concept,
            ' "PBuscar_CntFacturable 0, 0".
            Dim frmB As New frmBuscar(frmBuscar.TipoCarga.procedimiento,
                                      "PBuscar_" & txtOrdenTrabajoLin_7.CbBuscarEntidad & " 0, 0",
                                      Titulo, tabla.ToString)
            frmB.ShowDialog(Me)


            If Not IsNothing(frmB.FilaADevolver) Then
                ' Material ids go to txtOrdenTrabajoLin_5 and concept ids to _6; the description
                ' from column 2 goes to _7 in both cases.
                If NombraTabla = "Material" Then
                    txtOrdenTrabajoLin_5.Text = frmB.FilaADevolver(0).ToString
                    txtOrdenTrabajoLin_7.Text = frmB.FilaADevolver(2).ToString
                Else
                    txtOrdenTrabajoLin_6.Text = frmB.FilaADevolver(0).ToString
                    txtOrdenTrabajoLin_7.Text = frmB.FilaADevolver(2).ToString
                End If

            End If
            frmB.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BusquedaRadioButton", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

    Private Sub BtnBuscarCfgContador_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscarCfgContador.Click
        Try
            ' With idCfgCampo = 7 the text is "PBuscar_cfgcontador_especifico 7, 'Contador'".
            Dim frm As New frmBuscar(frmBuscar.TipoCarga.consulta, "PBuscar_cfgcontador_especifico " & idCfgCampo & ", 'Contador'", "Buscar Contador", tabla.ToString)
            frm.ShowDialog(Me)

            If Not IsNothing(frm.FilaADevolver) Then
                text_24.Text = frm.FilaADevolver.Item(0).ToString
                text_28.Text = frm.FilaADevolver.Item(1).ToString
                ' The official number comes from the chosen counter, so text_1 changes whenever
                ' another counter is picked.
                text_1.Text = NegFicha.Contador(CInt(text_24.Text), tabla)

                ' Kept in step with text_1 and text_24 the same way ComprobarContador does on
                ' load.
                NumOficial = text_1.Text
                idCfgContador = CInt(text_24.Text)
            End If
            frm.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarCfgContador_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the counter's name (text_28) over the official number (text_1), or the number again.
    ''' </summary>
    Private Sub BtnVerContador_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnVerContador.Click
        ' ContadorActivo remembers which box is in front, and LabelEx1's caption follows it, so
        ' each click swaps both.
        If ContadorActivo = False Then
            text_28.BringToFront()
            ContadorActivo = True
            LabelEx1.Text = "Contador"
        Else
            text_28.SendToBack()
            ContadorActivo = False
            LabelEx1.Text = "Nº Oficial"
        End If
    End Sub

    ''' <summary>
    ''' An external solution is done by a supplier, so the supplier search shows only while checked.
    ''' </summary>
    Private Sub txtOrdenTrabajoLin_16_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOrdenTrabajoLin_16.CheckedChanged
        lblProveedor.Visible = txtOrdenTrabajoLin_16.Checked
        Proveedor_1.Visible = txtOrdenTrabajoLin_16.Checked
        BtnBuscarProveedor.Visible = txtOrdenTrabajoLin_16.Checked
    End Sub

    Private Sub OrdenTrabajo_F_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The counter is checked once at load, so NumOficial and idCfgContador are set before the
        ' user edits anything.
        ComprobarContador()
    End Sub

    ''' <summary>
    ''' A work order with a quote takes its lines from the client's sales order: the search is
    ''' open only while "Presupuesto" is checked.
    ''' </summary>
    Private Sub text_12_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles text_12.CheckedChanged
        btnBuscarPedidoVenta.Enabled = text_12.Checked
    End Sub

    ''' <summary>
    ''' The line's figures follow its quantity, price and discount as they are typed.
    ''' </summary>
    Private Sub Lineas_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtOrdenTrabajoLin_8.KeyUp, txtOrdenTrabajoLin_9.KeyUp, txtOrdenTrabajoLin_11.KeyUp
        ' Any key release in these boxes, navigation keys included, triggers the recalculation.
        CalcularDatosLinea()
    End Sub

    ''' <summary>
    ''' Runs after the base has saved the line: the header totals are recalculated from the stored lines.
    ''' </summary>
    Private Sub btnAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        ' ToUpper makes the comparison independent of how tablaRel is cased.
        If tablaRel.ToUpper = "ORDENTRABAJOLIN" Then CalculoDatosCabecera()
    End Sub
End Class
