Imports ComponentFactory.Krypton.Toolkit
Imports NEGFichas
Imports NEGGeneral


Partial Public Class frmCrearOrdenTrabajo
    Inherits System.Windows.Forms.Form

#Region "Variables Privadas"

#End Region

#Region "Controles"

#End Region

#Region "Eventos"

    ''' <summary>
    ''' Builds a work order from this form's header boxes: a counter number, a customer with its
    ''' first contact and VAT type, a material and the annex texts, then inserts an OrdenTrabajo row
    ''' followed by its OrdenTrabajoAnexo row. Load reads idCfgCampo, which ComprobarContador and
    ''' the counter search both pass on, then fills three combos from tables named by each combo's
    ''' CbBuscarEntidad. Choosing a customer clears the header boxes and refills contact and VAT by
    ''' query. The lower panel creates a missing customer or contact, and guardarRelacion writes the
    ''' new ids back into the header. The methods share the SQL string and the idCfgCampo,
    ''' NumOficial, idCfgContador and idTipIVA fields, so each query or insert reads whatever value
    ''' the last step left there.
    ''' </summary>
    Private Sub frmCrearOrdenTrabajo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Rows(0) throws when no CfgCampo row has this internal name; the catch then skips the
            ' counter, the combos and the focus setup.
            SQL = " SELECT idCfgCampo " & _
                  " FROM   CfgCampo " & _
                  " WHERE  (NombreInterno = 'opOrdenTrabajo_T_General')"
            Me.idCfgCampo = CInt(Me.NegFicha.EjecutarSelect(SQL, NEGGeneral.General.tipoAcceso.TaLectura).Rows(0).Item(0))

            ' This must follow the line above, because it passes idCfgCampo on to NegFicha.
            ComprobarContador()


            ' The lower panel holds the new customer and new contact tabs and stays hidden until
            ' btnNuevoCliente_Click or metodoNuevoContacto opens it.
            SplitContainer2.Panel2Collapsed = True

            Me.CargarCombo(Me.cmbTipContacto)
            Me.CargarCombo(Me.cmbTipoCliente)
            Me.CargarCombo(Me.text_21)

            SplitContainer2.Panel1.Focus()
            ' Focus goes to the customer search, so the user starts by choosing a customer.
            Me.BtnBuscarCliente_AlVenta.Focus()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmCrearOrdenTrabajo_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#Region "Contadores"

    ''' <summary>
    ''' NegFicha fills text_1 with the number and text_24 with the counter id (text_25 is also
    ''' passed). NumOficial is set before CInt runs, so if text_24 is not numeric, NumOficial is
    ''' updated while idCfgContador keeps its old value.
    ''' </summary>
    Private Sub ComprobarContador()
        Try
            Me.NegFicha.ComprobarContadorPredefinido(Me.text_1, Me.text_24, Me.text_25, Me.idCfgCampo, Me.tabla)

            NumOficial = text_1.Text
            idCfgContador = CInt(Me.text_24.Text)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Comprobar Contador", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The search lists only the counters for this idCfgCampo. A picked row puts the counter id in
    ''' text_24, and NegFicha.Contador works out the number shown in text_1.
    ''' </summary>
    Private Sub BtnBuscarCfgContador_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscarCfgContador.Click
        Try

            Dim tag As String = DirectCast(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString
            Dim titulo As String = "Contadores de albarán"

            Dim vinFil As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.TcConsulta, _
                                                          "PBuscar_cfgcontador_especifico " & Me.idCfgCampo & ", 'Contador'", _
                                                          "Buscar Contador", Me.tabla.ToString)
            vinFil.ShowDialog(Me)

            ' FilaADevolver is Nothing when the search closes without a choice, and the counter
            ' boxes keep their values.
            If Not IsNothing(vinFil.FilaADevolver) Then


                text_24.Text = vinFil.FilaADevolver.Item(0).ToString
                text_1.Text = Me.NegFicha.Contador(CInt(text_24.Text), Me.tabla)

                NumOficial = text_1.Text
                idCfgContador = CInt(text_24.Text)

            End If
            vinFil.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarCfgContador_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


#End Region


#Region "Datos de Cliente"


    ''' <summary>
    ''' The search returns id, name and legal name in columns 0 to 2. These go into text_3, text_4
    ''' and text_5.
    ''' </summary>
    Private Sub BusquedaCliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarCliente_AlVenta.Click
        Dim clientes As New DataTable
        Try

            Dim tag As String = DirectCast(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString
            Dim titulo As String = "Buscar Cliente"

            Dim vinFil As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.TcConsulta, _
                                                          "PBuscar_clienteActivo 0, 'cliente'", titulo, Me.tabla.ToString)
            vinFil.ShowDialog(Me)

            If Not IsNothing(vinFil.FilaADevolver) Then
                ' The header is cleared only when the row has a non-empty id, but the three
                ' assignments below run either way.
                If vinFil.FilaADevolver.Item(0).ToString <> "" Then
                    LimpiarCajasCabecera()
                End If

                text_3.Text = vinFil.FilaADevolver.Item(0).ToString
                text_4.Text = vinFil.FilaADevolver.Item(1).ToString
                text_5.Text = vinFil.FilaADevolver.Item(2).ToString

                ' Both lookups read text_3 with CInt, so they run only once a customer id is
                ' present.
                If text_3.Text <> "" Then
                    devolverFormaContacto()
                    devolverIVACliente()
                End If
            End If
            vinFil.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BusquedaCliente_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Both guards stop the search: one when no customer id is set and one when the legal name box
    ''' is empty.
    ''' </summary>
    Private Sub BtnBuscarContacto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarContacto.Click

        Dim contactos As New DataTable

        If text_3.Text = "" Then
            MessageBox.Show("Para buscar un contacto primero seleccione un cliente", "Crear contacto", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Try
            If text_5.Text = "" Then
                MessageBox.Show("Para poder continuar seleccione primero un cliente", "Buscar contactos", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            Dim tag As String = DirectCast(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString
            Dim titulo As String = "Buscar Contactos"


            ' The customer id is put into the procedure call as a number, and CInt throws if
            ' text_3 is not numeric, which the catch reports.
            Dim vinFil As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.TcConsulta, _
                                                          "PBuscar_ContactosCliente " & CInt(text_3.Text) & ", ''", titulo, Me.tabla.ToString)
            vinFil.ShowDialog(Me)

            If Not (IsNothing(vinFil.FilaADevolver)) Then
                If (vinFil.FilaADevolver.Item(0).ToString <> "") Then
                    text_6.Text = vinFil.FilaADevolver.Item(0).ToString
                    text_7.Text = vinFil.FilaADevolver.Item(1).ToString
                    text_8.Text = vinFil.FilaADevolver.Item(2).ToString

                End If
            End If
            vinFil.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarContacto_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Column 0 (the material id, later read by idMaterial) goes to text_10 and column 2 goes to
    ''' text_11; column 1 is not used.
    ''' </summary>
    Private Sub BtnBuscarMaterial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarMaterial.Click

        Dim DTmaterial As New DataTable

        Try

            Dim tag As String = DirectCast(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString
            Dim titulo As String = "Buscar Material"

            Dim vinFil As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.TcConsulta, _
                                                          "PBuscar_materialventa 0, ''", _
                                                          titulo, Me.tabla.ToString)
            vinFil.ShowDialog(Me)

            If Not IsNothing(vinFil.FilaADevolver) Then

                If vinFil.FilaADevolver.Item(0).ToString <> "" Then

                    text_10.Text = vinFil.FilaADevolver.Item(0).ToString
                    text_11.Text = vinFil.FilaADevolver.Item(2).ToString

                End If
            End If
            vinFil.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarMaterial_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    ''' <summary>
    ''' The query has no ORDER BY, so the database decides which of the customer's contacts TOP 1
    ''' returns. Its id, type description and Opcion value fill text_6 to text_8.
    ''' </summary>
    Private Sub devolverFormaContacto()
        Dim DtFormaContacto As New DataTable
        Try

            SQL = " SELECT  TOP 1 CliContacto.idCliContacto, TipContacto.DesTipContacto, CliContacto.Opcion, CliContacto.Observaciones " & _
                  " FROM  CliContacto LEFT OUTER JOIN       TipContacto ON CliContacto.idTipContacto = TipContacto.idTipContacto " & _
                  " WHERE CliContacto.idCliente =" & CInt(text_3.Text)

            DtFormaContacto = Me.NegFicha.EjecutarSelect(SQL, NEGGeneral.General.tipoAcceso.TaEscritura)

            ' With no contact, a Yes answer opens the contact tab. A No answer leaves text_6
            ' empty, so validarDatos later reports the contact as missing.
            If DtFormaContacto.Rows.Count = 0 Then

                If MessageBox.Show("El cliente seleccionado no tiene ninguna forma de contacto asociada." & vbNewLine & _
                                   "Para poder continuar debe crear una." & vbNewLine & vbNewLine & _
                                   "¿Desea crearla ahora?", "Formas de contacto", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                    metodoNuevoContacto()
                End If

            Else
                text_6.Text = DtFormaContacto.Rows(0).Item(0).ToString
                text_7.Text = DtFormaContacto.Rows(0).Item(1).ToString
                text_8.Text = DtFormaContacto.Rows(0).Item(2).ToString

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "devolverFormaContacto", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    ''' <summary>
    ''' Because of the INNER JOIN, an annex whose idTipIva has no TipIva row counts as having no VAT
    ''' type. Only the first row is used.
    ''' </summary>
    Private Sub devolverIVACliente()
        Dim DtIVA As New DataTable
        Try

            SQL = " SELECT CliAnexo.idTipIva, TipIva.DesTipIva " & _
                  " FROM  CliAnexo INNER JOIN  TipIva ON CliAnexo.idTipIva = TipIva.idTipIva " & _
                  " WHERE  idCliente =" & CInt(text_3.Text)

            DtIVA = Me.NegFicha.EjecutarSelect(SQL, NEGGeneral.General.tipoAcceso.TaEscritura)

            ' With no VAT type, the combo and idTipIVA are set to 0, but txtIVA keeps whatever
            ' text it already had.
            If DtIVA.Rows.Count = 0 Then
                MessageBox.Show("El cliente seleccionado no tiene un tipo de IVA asociado", "IVA asociado", MessageBoxButtons.OK, MessageBoxIcon.Information)
                text_21.SelectedValue = 0
                idTipIVA = 0
            Else
                idTipIVA = CInt(DtIVA.Rows(0).Item(0))
                text_21.SelectedValue = CInt(DtIVA.Rows(0).Item(0))
                txtIVA.Text = DtIVA.Rows(0).Item(1).ToString
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "devolverIVACliente", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    ''' <summary>
    ''' Only direct children of Panel1 are scanned. A box is cleared only if it has a non-negative
    ''' position, a non-empty entity other than CfgContador, and normal text type, so the counter
    ''' boxes survive a change of customer.
    ''' </summary>
    Private Sub LimpiarCajasCabecera()
        Try
            For Each x As Object In SplitContainer2.Panel1.Controls
                If TypeOf x Is CLPTextBox.TextBoxEx Then
                    ' x is typed Object, so these properties are resolved late at run time. And
                    ' does not short-circuit, so all four conditions are evaluated.
                    If x.CbBuscarPosicion >= 0 And x.CbBuscarEntidad <> "CfgContador" And x.CbTipoTexto = CLPTextBox.TipTexto.txtTextoNormal And x.CbBuscarEntidad <> "" Then
                        x.Text = ""
                    End If
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "LimpiarCajasCabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The header panel is disabled until Aceptar or Cancelar runs, so a new customer cannot be
    ''' mixed with edits to the header. btnNuevoReg is hidden on this tab and shown only on the
    ''' contact tab.
    ''' </summary>
    Private Sub btnNuevoCliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevoCliente.Click
        JTab.TabPages("cliente").TabVisible = True
        JTab.SelectedTab = JTab.TabPages("cliente")

        SplitContainer2.Panel2Collapsed = False
        Me.btnNuevoReg.Visible = False

        JTab.TabPages("contacto").TabVisible = False

        SplitContainer2.Panel1.Enabled = False

        txtNuevoCliente.Focus()

        ' Resetting to the first item gives the new customer a known VAT choice, which
        ' guardarRelacion reads through SelectedValue and Text.
        text_21.SelectedItem = text_21.Items(0)


    End Sub


    Private Sub btnNuevoContacto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevoContacto.Click
        metodoNuevoContacto()
        cmbTipContacto.Focus()
    End Sub

    ''' <summary>
    ''' A contact needs a customer id in text_3 because guardarRelacion inserts it with
    ''' CInt(text_3.Text).
    ''' </summary>
    Private Sub metodoNuevoContacto()

        If text_3.Text = "" Then
            MessageBox.Show("Para crear un nuevo contacto primero seleccione un cliente", "Crear contacto", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        JTab.TabPages("contacto").TabVisible = True
        JTab.SelectedTab = JTab.TabPages("contacto")

        SplitContainer2.Panel2Collapsed = False
        Me.btnNuevoReg.Visible = True

        JTab.TabPages("cliente").TabVisible = False

        SplitContainer2.Panel1.Enabled = False

    End Sub

    ''' <summary>
    ''' This resets the inputs on both tabs, clears neither txtObservaciones nor the header, and
    ''' re-enables the header.
    ''' </summary>
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        SplitContainer2.Panel2Collapsed = True

        txtNuevoCliente.Text = ""
        txtNuevoRazonSoc.Text = ""
        cmbTipoCliente.SelectedIndex = 0

        txtContacto.Text = ""
        cmbTipContacto.SelectedIndex = 0

        SplitContainer2.Panel1.Enabled = True

    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        guardarRelacion()
    End Sub

    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevoReg.Click
        guardarRelacion()
    End Sub


    ''' <summary>
    ''' The branch taken follows the key of the selected tab, compared in upper case, so "cliente"
    ''' and "CLIENTE" both match. Each branch takes its id from CalcularIdMaximo and builds a
    ''' positional INSERT with apostrophes doubled; for example, D'Or becomes D''Or.
    ''' </summary>
    Private Sub guardarRelacion()

        Dim id As Integer

        Try
            If JTab.SelectedTab.Key.ToUpper = "CLIENTE" Then

                If txtNuevoCliente.Text = "" Or txtNuevoRazonSoc.Text = "" Then
                    MessageBox.Show("Para poder continuar debe completar el nombre del cliente y la razón social", "Crear cliente", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If

                id = Me.NegFicha.CalcularIdMaximo("CLIENTE", NEGGeneral.General.tipoAcceso.TaEscritura)

                ' The positional values are id, name, legal name, customer type, NULL and 0, and
                ' they must follow the column order of CLIENTE.
                SQL = "INSERT INTO CLIENTE VALUES(" & id & ",'" & txtNuevoCliente.Text.Replace("'", "''") & "','" & txtNuevoRazonSoc.Text.Replace("'", "''") & "'," & Me.cmbTipoCliente.SelectedValue & ",NULL,0)"
                Me.NegFicha.EjecutarSQL(SQL, NEGGeneral.General.tipoAcceso.TaEscritura)

                ' The new customer is copied into the header so the order being built uses it
                ' right away.
                text_3.Text = id.ToString
                text_4.Text = txtNuevoCliente.Text
                text_5.Text = txtNuevoRazonSoc.Text

                txtIVA.Text = Me.text_21.Text
                idTipIVA = CInt(text_21.SelectedValue)

                txtNuevoCliente.Text = ""
                txtNuevoRazonSoc.Text = ""

                cmbTipoCliente.SelectedIndex = 0

                ' The annex row links the new customer (read back from text_3) with state 1 and
                ' the VAT chosen in text_21.
                id = Me.NegFicha.CalcularIdMaximo("CLIANEXO", NEGGeneral.General.tipoAcceso.TaEscritura)

                SQL = "INSERT INTO CLIANEXO(idClianexo,idCliente,idTipEstadoCliente,idTipIVA) VALUES(" & id & "," & CInt(text_3.Text) & ",1," & idTipIVA & ")"
                Me.NegFicha.EjecutarSQL(SQL, NEGGeneral.General.tipoAcceso.TaEscritura)

            ElseIf JTab.SelectedTab.Key.ToUpper = "CONTACTO" Then

                If txtContacto.Text = "" Then
                    MessageBox.Show("Para poder continuar debe completar el contacto", "Crear contacto", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If

                id = Me.NegFicha.CalcularIdMaximo("CLICONTACTO", NEGGeneral.General.tipoAcceso.TaEscritura)

                ' The positional values are id, customer, contact type, contact text and
                ' observations.
                SQL = "INSERT INTO CLICONTACTO VALUES(" & id & "," & CInt(text_3.Text) & "," & cmbTipContacto.SelectedValue & ",'" & txtContacto.Text.Replace("'", "''") & "','" & txtObservaciones.Text.Replace("'", "''") & "')"
                Me.NegFicha.EjecutarSQL(SQL, NEGGeneral.General.tipoAcceso.TaEscritura)

                ' The new contact becomes the order's contact: its id, type text and contact text
                ' fill text_6 to text_8.
                text_6.Text = id.ToString
                text_7.Text = Me.cmbTipContacto.Text
                text_8.Text = txtContacto.Text

                txtContacto.Text = ""
                txtObservaciones.Text = ""
                cmbTipContacto.SelectedIndex = 0

            End If

            ' This is reached only when no validation exit and no exception occurs; after an error
            ' the panel stays open for a retry.
            SplitContainer2.Panel2Collapsed = True
            SplitContainer2.Panel1.Enabled = True

        Catch ex As Exception
            MessageBox.Show(ex.Message, "guardarRelacion", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The table and column names come from the combo's entity. For example, an entity of
    ''' TipContacto queries TipContacto and binds DesTipContacto as display and idTipContacto as
    ''' value.
    ''' </summary>
    Private Sub CargarCombo(ByVal combo As CLPComboBox.ComboBoxEx)
        Try
            combo.DataSource = Me.NegFicha.EjecutarSelect("SELECT * FROM " & combo.CbBuscarEntidad, NEGGeneral.General.tipoAcceso.TaEscritura)
            combo.DisplayMember = "Des" & combo.CbBuscarEntidad
            combo.ValueMember = "id" & combo.CbBuscarEntidad

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarCombo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


#End Region

#Region "Guardar Orden Trabajo + Anexo"

    ''' <summary>
    ''' This saves the order and keeps the form open for the next one. ComprobarContador has to run
    ''' after limpiarTodasCajas, because the clear also empties text_1 and text_24 and the next
    ''' order needs a fresh number.
    ''' </summary>
    Private Sub btnNuevaOrden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevaOrden.Click
        Try

            If validarDatos() = True Then
                If Not guardarOrdenTrabajo() Then Exit Sub

                limpiarTodasCajas()

                ComprobarContador()

                SplitContainer2.Panel1.Focus()
                Me.BtnBuscarCliente_AlVenta.Focus()

            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnNuevaOrden_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' This clears every TextBoxEx and unchecks every CheckBoxEx that is a direct child of Panel1,
    ''' counter boxes included. idTipIVA and the annex text boxes are left as they are.
    ''' </summary>
    Private Sub limpiarTodasCajas()
        Try
            For Each x As Object In SplitContainer2.Panel1.Controls
                If TypeOf x Is CLPTextBox.TextBoxEx Then
                    x.Text = ""
                ElseIf TypeOf x Is CLPCheckBox.CheckBoxEx Then
                    DirectCast(x, CLPCheckBox.CheckBoxEx).Checked = False
                End If

            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "limpiarTodasCajas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    ''' <summary>
    ''' The order row's values are positional. Texts are quoted with apostrophes doubled, and ids go
    ''' through CInt, which throws on an empty box before any insert. In Visual Basic CInt(True) is
    ''' -1, so a checked box stores -1 and an unchecked one stores 0. If the annex insert throws,
    ''' the catch returns False, but the order row is already written.
    ''' </summary>
    Private Function guardarOrdenTrabajo() As Boolean
        Dim IdMaximoOrdenTrabajo As Integer

        Try
            IdMaximoOrdenTrabajo = Me.NegFicha.CalcularIdMaximo("OrdenTrabajo", NEGGeneral.General.tipoAcceso.TaEscritura)

            SQL = "INSERT INTO OrdenTrabajo VALUES(" & IdMaximoOrdenTrabajo & _
                ", '" & text_1.Text.Replace("'", "''") & _
                "', '" & text_2.Text.Replace("'", "''") & _
                "', " & CInt(text_3.Text) & _
                ", '" & text_4.Text.Replace("'", "''") & _
                "', '" & text_5.Text.Replace("'", "''") & _
                "', " & CInt(text_6.Text) & _
                ", '" & text_7.Text.Replace("'", "''") & _
                "', '" & text_8.Text.Replace("'", "''") & _
                "', '" & text_9.Text.Replace("'", "''") & _
                "', " & idMaterial() & ", '" & text_11.Text.Replace("'", "''") & "', " & CInt(text_12.Checked) & ", " & CInt(text_13.Checked) & _
                ", " & CInt(text_14.Checked) & ", " & CInt(text_15.Checked) & ", 0,0, 0,0, 0," & idTipIVA & ", 0,0, " & CInt(text_24.Text) & _
                ",0,NULL," & CInt(text_27.Checked) & ")"

            Me.NegFicha.EjecutarSQL(SQL, NEGGeneral.General.tipoAcceso.TaEscritura)
            guardarOrdenAnexo(IdMaximoOrdenTrabajo)
            Return True

        Catch ex As Exception
            MessageBox.Show(ex.Message, "guardarOrdenTrabajo", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' An empty material box gives -1, so the order stores -1 when no material is chosen. "15"
    ''' gives 15, and any non-numeric text makes CInt throw.
    ''' </summary>
    Private Function idMaterial() As Integer
        If text_10.Text = "" Then Return -1
        Return CInt(text_10.Text)
    End Function

#End Region

#End Region
End Class
