' Handles the events of the supplier card form: combo changes that show, hide or fill related
' fields, search buttons that open FRMBuscar windows, header and relation buttons that reset or
' save the relation being edited, and the evaluation-criteria buttons. Most handlers branch on
' tablaRel, the relation table currently in use. Some handlers compare it in upper case and others
' compare it as exact lower-case text. idTabla carries the supplier id into queries and inserts.
' The criteria buttons switch between a browse state (new, delete and modify shown) and an edit
' state. An edit started by BtnNewCrit or BtnModCrit ends in ButCritProv, ButCriMod or BtnCanCrit,
' and each of these restores the browse button set.
Imports C1.Win.C1TrueDBGrid
Imports ComponentFactory.Krypton.Toolkit
Imports NEGGeneral
Imports PREHerramientaBuscar

Partial Public Class Proveedor_F_General
    Inherits PREFormFicha.FormFicha


#Region "Combos"


    'si la persona de contacto es distinta de "NO DEFINIDO" muestra la caja de contacto con su etiqueta; si no, las oculta
    Private Sub cmbprocontacto_2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbprocontacto_2.SelectedIndexChanged


        ' Any exception raised while reading the selected item, for example when nothing is
        ' selected, is caught and shown in a message box instead of propagating.
        Try

            Dim valor = cmbprocontacto_2.SelectedItem
            ' Column 1 of the selected row decides the case. On each switch to a defined contact
            ' type the value box is emptied, and the label takes that column's text. For example,
            ' a row whose column 1 is "EMAIL" shows the label "EMAIL" above an empty box.
            If valor(1) <> "NO DEFINIDO" Then
                txtprocontacto_3.Visible = True
                lblcontacto.Visible = True
                txtprocontacto_3.Text = ""

                lblcontacto.Text = cmbprocontacto_2.SelectedItem(1)

            ElseIf cmbprocontacto_2.SelectedItem(1) = "NO DEFINIDO" Then
                txtprocontacto_3.Visible = False
                lblcontacto.Visible = False

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cmbprocontacto_2_SelectedIndexChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub

    ''' <summary>
    ''' Copies the third column (index 2) of the chosen bank row into txtprobanco_2.
    ''' txtprobanco_2_Click empties that box again, but only when tablaRel is exactly "probanco".
    ''' </summary>
    Private Sub cmbprobanco_6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbprobanco_6.SelectedIndexChanged
        Try
            txtprobanco_2.Text = cmbprobanco_6.SelectedItem(2).ToString
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cmbprobanco_6_SelectedIndexChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region


#Region "Personal"


    ''' <summary>
    ''' One handler serves five search buttons. Each button's Tag holds the search name handed to
    ''' LanzarVentanaBusqueda, and the sender is stored in ultimoBoton before the window opens.
    ''' </summary>
    Private Sub Busqueda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarPersonal.Click, BtnBuscarcritevalprov.Click, BtnCnPago.Click, BtnDiaPago.Click, BtnBuscarProyecto.Click
        Dim tblTablaPadre As New DataTable

        ultimoBoton = CType(sender, KryptonButton)
        LanzarVentanaBusqueda(DirectCast(sender, KryptonButton).Tag.ToString, DirectCast(sender, KryptonButton))

    End Sub


#End Region


#Region "Relaciones"
    Private Sub BusquedaMatPro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarMaterial.Click
        Dim tblTablaPadre As New DataTable
        Dim vtBuscar As FRMBuscar
        Dim pasVentana As String

        ' The search is run with the current supplier id and an empty second argument. The
        ' material button's Tag, JTab and tablaRel go to FRMBuscar along with it.
        pasVentana = "EXEC PBuscar_matpro " & idTabla & ",''"
        vtBuscar = New FRMBuscar(pasVentana, BtnBuscarMaterial.Tag.ToString, JTab, tablaRel, Nothing)

        Call New Global.NEGGeneral.General().AbrirVentana(vtBuscar, Me)
        ' Upper-casing tablaRel lets "rlmatpro" match in any letter case.
        Select Case tablaRel.ToUpper
            Case "RLMATPRO"
                ' These lines run after AbrirVentana returns. The material id in txtrlmatpro_1 is
                ' used to look up a price, which is filled in only when a row comes back with a
                ' non-null first cell; a search cancelled leaves no material and no price.
                txtrlmatpro_2.Text = idTabla
                If txtrlmatpro_1.Text = "" Then Exit Sub

                ' CInt throws on non-numeric text, and this method has no Try. A value other than
                ' empty or a whole number therefore surfaces as an unhandled exception.
                tblTablaPadre = PrecioMaterial(CInt(txtrlmatpro_1.Text))

                If tblTablaPadre.Rows.Count > 0 Then
                    If Not tblTablaPadre.Rows(0).Item(0) Is DBNull.Value Then
                        ' The price is read as Double and assigned to Text by implicit conversion,
                        ' so it is formatted with the current culture.
                        txtrlmatpro_3.Text = CDbl(tblTablaPadre.Rows(0).Item(0))
                    End If
                End If
        End Select
    End Sub


    ''' <summary>
    ''' Records the search name in casoBusqueda, then picks the FRMBuscar constructor from the
    ''' button's container. A button on a SplitterPanel uses SplitContainer2 as host and passes an
    ''' extra True. A button on a Janus tab page uses JTab. Any other parent leaves vtBuscar as
    ''' Nothing, and that is passed to AbrirVentana as it is.
    ''' </summary>
    Public Sub LanzarVentanaBusqueda(ByVal nombretabla As String, ByVal boton As KryptonButton)
        Dim vtBuscar As FRMBuscar

        casoBusqueda = nombretabla
        If TypeOf boton.Parent Is System.Windows.Forms.SplitterPanel Then

            vtBuscar = New FRMBuscar(nombretabla, SplitContainer2, tablaRel, dtSeguridadUsuarioFicha, idUsuario, True, 0, Nothing)
        ElseIf TypeOf (boton.Parent) Is Janus.Windows.UI.Tab.UITabPage Then
            vtBuscar = New FRMBuscar(nombretabla, JTab, tablaRel, dtSeguridadUsuarioFicha, idUsuario, 0, Nothing)

        Else
            vtBuscar = Nothing
        End If


        Call New Global.NEGGeneral.General().AbrirVentana(vtBuscar, Me)

    End Sub

#End Region


#Region "Botones en la cabecera."


    ''' <summary>
    ''' Both the accept and close toolbar buttons only close the form and write nothing themselves.
    ''' </summary>
    Private Sub TBtnAceptar_Click2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click, TBtnCerrar.Click
        Try
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnAceptar_Click2", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Prepares the current relation for a new entry. Each relation table gets its own defaults,
    ''' chosen by the upper-cased tablaRel.
    ''' </summary>
    Private Sub TBtnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnNuevo.Click
        Dim vtDominio As New DataTable

        Try

            Select Case tablaRel.ToUpper
                Case "PRODOMICILIO"
                    ' The check runs twice, once per test. When both calls agree, the default box
                    ' ends unchecked if an active default address already exists and checked if
                    ' none does.
                    If ComprobarSiDomicilioTieneCasillaActiva() = True Then
                        chkprodomicilio_7.Checked = False
                    End If
                    If ComprobarSiDomicilioTieneCasillaActiva() = False Then
                        chkprodomicilio_7.Checked = True
                    End If
                Case "PROBANCO"
                    ' With one existing bank row the new one is suggested as default, and with two
                    ' or more it is not. For example, a count of 3 unchecks the box. A count of 0
                    ' leaves the box as it was.
                    vtDominio = ComprobarNumFilas("PROBANCO", tabla)
                    If vtDominio.Rows.Count = 1 Then
                        chkprobanco_7.Checked = True
                    ElseIf vtDominio.Rows.Count > 1 Then
                        chkprobanco_7.Checked = False
                    End If
                    txtprobanco_4.BackColor = Color.White
                Case "PROCONTACTO"
                    txtprocontacto_3.Visible = False
                    lblcontacto.Visible = False
                ' Returns the criteria area to its browse state and clears the grid's fields.
                Case "PROEVALUACIONPROVEEDOR"
                    ButCriMod.Visible = False
                    EstadoCajasCrit(False)
                    EstadoCajasCritPrincipal(True)
                    TBDGRIDCRIT.ClearFields()
                Case "RLMATPRO"
                    DescuentoPrecioGenerico()
            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnNuevo_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub txtprobanco_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtprobanco_2.Click
        Select Case tablaRel
            Case "probanco"
                txtprobanco_2.Text = ""

        End Select
    End Sub

    ''' <summary>
    ''' Runs exactly the same per-table resets as TBtnNuevo_Click, so a change to one of them needs
    ''' the same change in the other.
    ''' </summary>
    Private Sub btnNuevaRelacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevaRela.Click
        Dim vtDominio As New DataTable
        Try
            Select Case tablaRel.ToUpper
                Case "PRODOMICILIO"
                    If ComprobarSiDomicilioTieneCasillaActiva() = True Then
                        chkprodomicilio_7.Checked = False
                    End If
                    If ComprobarSiDomicilioTieneCasillaActiva() = False Then
                        chkprodomicilio_7.Checked = True
                    End If
                Case "PROBANCO"
                    vtDominio = ComprobarNumFilas("PROBANCO", tabla)
                    If vtDominio.Rows.Count = 1 Then
                        chkprobanco_7.Checked = True
                    ElseIf vtDominio.Rows.Count > 1 Then
                        chkprobanco_7.Checked = False
                    End If
                    txtprobanco_4.BackColor = Color.White
                Case "PROCONTACTO"
                    txtprocontacto_3.Visible = False
                    lblcontacto.Visible = False
                Case "PROEVALUACIONPROVEEDOR"
                    ButCriMod.Visible = False
                    EstadoCajasCrit(False)
                    EstadoCajasCritPrincipal(True)
                    TBDGRIDCRIT.ClearFields()
                Case "RLMATPRO"
                    DescuentoPrecioGenerico()
            End Select


        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnNuevaRelacion_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    'boton de Aceptar de cuando quieres meter un dato en cualquier relación
    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try
            Dim Continuar As Boolean
            ' For banks and addresses, the default flag saved by Update_CheckPredeterminado
            ' follows the checkbox. Addresses also pass True and the address type id from column 0
            ' of cmbprodomicilio_6, while banks pass False and -1.
            Select Case tablaRel.ToUpper
                Case "PROEVALUACIONPROVEEDOR"
                    ButCriMod.Visible = False
                    EstadoCajasCrit(False)
                    EstadoCajasCritPrincipal(True)
                    GuardarDatosTbdGridCrit()
                Case "PROBANCO"
                    If chkprobanco_7.Checked = True Then
                        Continuar = True
                        Update_CheckPredeterminado(tablaRel, True, idTablaRel, False, -1)
                    Else
                        Continuar = False
                        Update_CheckPredeterminado(tablaRel, False, idTablaRel, False, -1)
                    End If
                Case "PRODOMICILIO"
                    If chkprodomicilio_7.Checked = True Then
                        Continuar = True
                        Update_CheckPredeterminado(tablaRel, True, idTablaRel, True, cmbprodomicilio_6.SelectedItem(0))
                    Else
                        Continuar = False
                        Update_CheckPredeterminado(tablaRel, False, idTablaRel, True, cmbprodomicilio_6.SelectedItem(0))
                    End If
                    ' After an address is accepted, offers to create the complementary address
                    ' when the supplier has only one.
                    comprobarDirecciones()
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnAceptar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Acts only when the supplier has exactly one address. A shipping address ("ENVIO") offers to
    ''' create a billing copy, and a billing address ("FACTURACION" or "FACTURACIÓN") offers to
    ''' create a shipping copy. Any other type, or a No answer, leaves dtTipDomicilioProveedor as
    ''' Nothing and ends the method without inserting.
    ''' </summary>
    Private Sub comprobarDirecciones()
        Try
            Dim dtProDomicilio As DataTable = NegFicha.EjecutarSelect("SELECT * FROM proDomicilio LEFT OUTER JOIN tipDomicilioProveedor on proDomicilio.idtipDomicilioProveedor=tipDomicilioProveedor.idtipDomicilioProveedor WHERE idProveedor=" & idTabla, General.tipoAcceso.Datos)
            If dtProDomicilio.Rows.Count = 1 Then
                Dim idtipDomicilioProveedor As Integer
                Dim cp As String
                Dim dtTipDomicilioProveedor As DataTable = Nothing
                ' If the left join found no type, the description is DBNull, CStr throws, and the
                ' handler below shows the error.
                Select Case CStr(dtProDomicilio.Rows(0)("DesTipDomicilioProveedor")).ToUpper
                    Case "ENVIO"
                        If MessageBox.Show("¿Desea que se cree automaticamente la dirección de facturación a partir de la dirección de envio?", "CREAR DIRECCIÓN FACTURACIÓN", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = System.Windows.Forms.DialogResult.Yes Then
                            ' The pattern '%FACTURACI%' matches the description whether or not it
                            ' carries the accent.
                            dtTipDomicilioProveedor = NegFicha.EjecutarSelect("SELECT idTipDomicilioProveedor FROM TipDomicilioProveedor WHERE desTipDomicilioProveedor LIKE '%FACTURACI%'", General.tipoAcceso.Datos)
                        End If
                    Case "FACTURACION", "FACTURACIÓN"
                        If MessageBox.Show("¿Desea que se cree automaticamente la dirección de envio a partir de la dirección de facturación?", "CREAR DIRECCIÓN FACTURACIÓN", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = System.Windows.Forms.DialogResult.Yes Then
                            dtTipDomicilioProveedor = NegFicha.EjecutarSelect("SELECT idTipDomicilioProveedor FROM TipDomicilioProveedor WHERE desTipDomicilioProveedor LIKE '%ENVIO%'", General.tipoAcceso.Datos)
                        End If
                End Select
                If dtTipDomicilioProveedor Is Nothing Then
                    Exit Sub
                End If
                Dim idproDomicilio As Integer

                ' The new row's id comes from CalcularIdMaximo on proDomicilio.
                idproDomicilio = NegFicha.CalcularIdMaximo("proDomicilio", General.tipoAcceso.Datos)

                ' If no type row matched the pattern, the copy is inserted with
                ' idtipDomicilioProveedor left at 0.
                If dtTipDomicilioProveedor.Rows.Count > 0 Then
                    idtipDomicilioProveedor = dtTipDomicilioProveedor.Rows(0)("idTipDomicilioProveedor")
                End If

                Dim domicilio As String
                ' Null source fields are replaced before the insert. Text fields become "NO
                ' DEFINIDO", and a missing province becomes 0.
                If IsDBNull(dtProDomicilio.Rows(0)("Domicilio")) Then
                    domicilio = "NO DEFINIDO"
                Else
                    domicilio = dtProDomicilio.Rows(0)("Domicilio")
                End If
                Dim poblacion As String
                If IsDBNull(dtProDomicilio.Rows(0)("poblacion")) Then
                    poblacion = "NO DEFINIDO"
                Else
                    poblacion = dtProDomicilio.Rows(0)("poblacion")
                End If
                Dim idtipProvincia As Integer
                If IsDBNull(dtProDomicilio.Rows(0)("idTipProvincia")) Then
                    idtipProvincia = 0
                Else
                    idtipProvincia = dtProDomicilio.Rows(0)("idTipProvincia")
                End If

                If IsDBNull(dtProDomicilio.Rows(0)("cp")) Then
                    cp = "NO DEFINIDO"
                Else
                    cp = dtProDomicilio.Rows(0)("cp")
                End If
                ' Single quotes in the copied text are doubled so they stay inside the SQL string
                ' literals. The copy is inserted with Predeterminado set to 1.
                NegFicha.EjecutarSQL("INSERT INTO  proDomicilio (idproDomicilio, idProveedor, Domicilio, Poblacion, idTipProvincia, cp, idTipDomicilioProveedor, Predeterminado) VALUES (" & idproDomicilio & ", " & idTabla & ", '" & domicilio.Replace("'", "''") & "', '" & poblacion.Replace("'", "''") & "', " & idtipProvincia & ", '" & cp.Replace("'", "''") & "', " & idtipDomicilioProveedor & ", 1)", General.tipoAcceso.Datos)
                ' Reloads the grid so the newly inserted address is shown.
                RefrescarGrid()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarDirecciones", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


#End Region


#Region "BOTONES CRITERIOS DE EVALUACION PROVEEDOR"
    Private Sub ButCritProv_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButCritProv.Click
        Try
            ' Matches only when tablaRel is exactly "proevaluacionproveedor" in lower case. A
            ' criterion (box 2) and a value (box 5) must both be filled before anything is sent.
            Select Case tablaRel
                Case "proevaluacionproveedor"
                    If txtproevaluacionproveedor_2.Text = "" Then
                        MessageBox.Show("Debes selecionar antes un criterio para poder asignarle", "Evaluación/Proveedor", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Else
                        If txtproevaluacionproveedor_5.Text = "" Then
                            MessageBox.Show("El Campo Valor de Evaluación de Proveedor no puede estar vacio", "Evaluación/Proveedor", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Else
                            'Metodo que envia los datos a la base
                            EnviarDatosTablaCritProv()
                            ' After saving, the criteria grid is reloaded and the boxes are
                            ' locked. The button set then returns to browse: search, save, cancel
                            ' and modify-save are hidden, and new, delete and modify are shown.
                            CargarTbdCrit()
                            EstadoCajasCrit(False)
                            EstadoCajasCritPrincipal(True)


                            BtnBuscarcritevalprov.Visible = False

                            ButCritProv.Visible = False
                            BtnCanCrit.Visible = False
                            ButCriMod.Visible = False

                            BtnNewCrit.Visible = True
                            BtnEliCrit.Visible = True
                            BtnModCrit.Visible = True
                        End If

                    End If

            End Select


        Catch ex As Exception
            MessageBox.Show(ex.Message, "ButCritProv_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    'Boton de Eliminar datos criterios de evaluaciòn 
    Private Sub BtnEliCrit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnEliCrit.Click
        Try
            EliminarDatosProv()
            CargarTbdCrit()
            EstadoCajasCrit(False)
            EstadoCajasCritPrincipal(True)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnEliCrit_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub

    ''' <summary>
    ''' Enters edit mode for an existing criterion. ButCriMod, not ButCritProv, is the save button
    ''' shown. ModificarDatosCrit runs after the boxes are unlocked.
    ''' </summary>
    Private Sub BtnModCrit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnModCrit.Click
        Try
            EstadoCajasCrit(True)
            EstadoCajasCritPrincipal(False)

            BtnBuscarcritevalprov.Visible = True

            ButCritProv.Visible = False
            BtnCanCrit.Visible = True
            ButCriMod.Visible = True
            BtnNewCrit.Visible = False
            BtnEliCrit.Visible = False
            BtnModCrit.Visible = False

            ModificarDatosCrit()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnModCrit_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    'Boton de Añadir datos criterios de evaluación 
    Private Sub BtnNewCrit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnNewCrit.Click
        Try
            BtnBuscarcritevalprov.Visible = True

            ButCritProv.Visible = True
            BtnCanCrit.Visible = True

            ButCriMod.Visible = False
            BtnNewCrit.Visible = False
            BtnEliCrit.Visible = False
            BtnModCrit.Visible = False

            EstadoCajasCrit(True)
            EstadoCajasCritPrincipal(False)
            LimpiarCajas()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnNewCrit_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    'Boton que guarda los datos Modificados
    Private Sub ButCriMod_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButCriMod.Click
        Try
            GuardarDatosModificadosCrit()
            CargarTbdCrit()
            EstadoCajasCrit(False)
            EstadoCajasCritPrincipal(True)

            BtnBuscarcritevalprov.Visible = False

            ButCritProv.Visible = False
            BtnCanCrit.Visible = False
            ButCriMod.Visible = False

            BtnNewCrit.Visible = True
            BtnEliCrit.Visible = True
            BtnModCrit.Visible = True

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ButCriMod_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub
    'Boton que Cancela las modificaciones que aun no se han guardado.
    Private Sub BtnCanCrit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnCanCrit.Click
        Try
            EstadoCajasCrit(False)
            EstadoCajasCritPrincipal(True)
            LimpiarCajas()

            BtnBuscarcritevalprov.Visible = False

            ButCritProv.Visible = False
            BtnCanCrit.Visible = False
            ButCriMod.Visible = False

            BtnNewCrit.Visible = True
            BtnEliCrit.Visible = True
            BtnModCrit.Visible = True

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnCanCrit_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

    Private Sub TDBGridBTN_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TDBGridBTN.Click
        Try
            ' The tab page is looked up by the name in tablaRel. A Tag of -1 collapses the detail
            ' panel, and any other number shows it. A missing page or a non-numeric Tag raises an
            ' exception that is caught below.
            If CInt(JTab.TabPages(tablaRel).Tag) = -1 Then

                SplitContainer3.Panel2Collapsed = True
            Else
                SplitContainer3.Panel2Collapsed = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TDBGridBTN_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub


    Private Sub chkprodescuento_6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkprodescuento_6.CheckedChanged
        Try

            ' The two discount checkboxes exclude each other: checking one unchecks the other, and
            ' both may be unchecked. Unchecking the partner raises its CheckedChanged handler,
            ' which does nothing because that box is now unchecked.
            If chkprodescuento_6.Checked = True Then


                chkprodescuento_7.Checked = False

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "chkprodescuento_6_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub chkprodescuento_7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkprodescuento_7.CheckedChanged
        Try
            ' Mirror of the rule above. Checking this box clears chkprodescuento_6, whose handler
            ' then does nothing.
            If chkprodescuento_7.Checked = True Then
                chkprodescuento_6.Checked = False

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "chkprodescuento_7_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


End Class
