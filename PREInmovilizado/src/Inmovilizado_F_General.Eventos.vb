' Drives the anexo, fault-control, maintenance-planning and completed-maintenance tabs of the
' fixed-asset form. It shows or hides the staff and supplier boxes according to a type combo, and
' fills them from modal search dialogs. Each search handler opens PREHerramientaBuscarAG.frmBuscar
' with a stored-procedure call or table source, and copies column 0 (identifier) and column 1
' (description) of the returned row into a pair of boxes. The inherited tablaRel value selects
' which tab's boxes EstadoCajas, CajasVacias and the total calculation act on, so it must be set
' before those run. The type-combo handlers always clear the boxes first and then set their
' visibility.
Imports NEGGeneral.General

Partial Public Class Inmovilizado_F_General
    Inherits PREFormFicha.FormFicha

    ''' <summary>
    ''' Label and PowerPacks shape controls declared with WithEvents in this part of the partial
    ''' class, so handlers elsewhere can attach to them with Handles.
    ''' </summary>
    Friend WithEvents LabelEx33 As CLPLabel.LabelEx
    Friend WithEvents ShapeContainer4 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LabelEx34 As CLPLabel.LabelEx
    Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape

    ''' <summary>
    ''' Clears every TextBoxEx placed directly on UiTabPage1 whose CbBuscarEntidad is not empty, so
    ''' boxes tied to a search entity lose their old values while free-text boxes keep theirs.
    ''' </summary>
    Private Sub LimpiarCajasAnexo()
        ' Controls only yields direct children, so boxes inside a nested panel or group on the tab
        ' are not visited; c is typed Object, so CbBuscarEntidad and Text are resolved late-bound
        ' at run time.
        For Each c In Me.UiTabPage1.Controls
            If TypeOf (c) Is CLPTextBox.TextBoxEx Then
                If Not c.CbBuscarEntidad = "" Then
                    c.Text = ""
                End If

            End If
        Next
    End Sub

    'para ocultar las cajas del control de averia - anexo
    Private Sub EstadoControlAveria(ByVal est As Boolean)
        Me.BtnBuscarPersonal.Visible = est
        Me.lblEstadoPer.Visible = est
        Me.txtinmcontrolaveria_8.Visible = est
        Me.personal_1.Visible = est

        Me.BtnBuscarProveedorCA.Visible = est
        Me.LblEstadoProv.Visible = est
        Me.proveedor2_1.Visible = est
        Me.txtinmcontrolaveria_7.Visible = est

    End Sub

    'para ocultar las cajas del Planificacion Mantenimiento - anexo
    Private Sub EstadoInmMantenimiento(ByVal est As Boolean)
        Me.BtnBucarPersonal2.Visible = est
        Me.lblEnlazador2.Visible = est
        Me.personal2_1.Visible = est
        Me.txtinmmantenimiento_6.Visible = est

        Me.BtnBuscarProveedor2.Visible = est
        Me.lblenlazador3.Visible = est
        Me.proveedor3_1.Visible = est
        Me.txtinmmantenimiento_7.Visible = est

    End Sub

    'para ocultar las cajas de REAL Mantenimiento - anexo
    Private Sub EstadoRealMantenimiento(ByVal est As Boolean)
        Me.txtinmrealmantenimiento_5.Visible = est
        Me.txtinmrealmantenimiento_6.Visible = est
        Me.BtnBuscarPersonal_InmReal.Visible = est
        Me.BtnBuscarProveedor_InmReal.Visible = est
        Me.lblinmreal.Visible = est
        Me.personal_2.Visible = est
        Me.proveedor_2.Visible = est
        Me.lblinmreal1.Visible = est

    End Sub

    ''' <summary>
    ''' Dispatches on tablaRel to the matching visibility routine; any other tablaRel value,
    ''' including "inmanexo", leaves every control unchanged.
    ''' </summary>
    Private Sub EstadoCajas(ByVal est As Boolean)
        'para saber que estado poner a las cajas y llamar a sus funciones
        Select Case Me.tablaRel
            Case "inmmantenimiento"
                Me.EstadoInmMantenimiento(est)
            Case "inmcontrolaveria"
                Me.EstadoControlAveria(est)
            Case "inmrealmantenimiento"
                Me.EstadoRealMantenimiento(est)
        End Select
    End Sub

    ''' <summary>
    ''' Blanks the staff and supplier id and name boxes of the tab named by tablaRel; est = False
    ''' does nothing, and so does a tablaRel outside the three cases.
    ''' </summary>
    Private Sub CajasVacias(ByVal est As Boolean)
        If est = True Then
            Select Case Me.tablaRel
                Case "inmmantenimiento"
                    txtinmmantenimiento_7.Text = ""
                    txtinmmantenimiento_6.Text = ""
                    personal2_1.Text = ""
                    proveedor3_1.Text = ""
                Case "inmcontrolaveria"
                    txtinmcontrolaveria_7.Text = ""
                    txtinmcontrolaveria_8.Text = ""
                    personal_1.Text = ""
                    proveedor2_1.Text = ""
                Case "inmrealmantenimiento"
                    txtinmrealmantenimiento_5.Text = ""
                    txtinmrealmantenimiento_6.Text = ""
                    personal_2.Text = ""
                    proveedor_2.Text = ""
            End Select
        End If
    End Sub

    Private Sub Inmovilizado_F_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Handles the context menu shared by the combos: SourceControl is the combo the menu was
    ''' opened on, and its CbBuscarEntidad names the table behind it.
    ''' </summary>
    Private Sub CMCombo_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMCombo.ItemClicked
        Dim tabla As String
        Dim campoid As String
        Dim campodes As String
        Dim cb As New CLPComboBox.ComboBoxEx
        ' Field names are built by prefixing the entity name, so entity X gives idX for the value
        ' column and desX for the text column passed to CargarCombo.
        campoid = "id" & CType(CType(sender, ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx).CbBuscarEntidad
        campodes = "des" & CType(CType(sender, ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx).CbBuscarEntidad
        ' Replaces the combo created in the declaration with the real source combo, so the reload
        ' below refills the control the user right-clicked.
        cb = CType(CType(sender, ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx)
        tabla = "SELECT *  FROM " & CType(CType(sender, ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx).CbBuscarEntidad & ""

        ' Only NuevoMenuItem has an action; clicks on any other item fall through and do nothing.
        Select Case e.ClickedItem.Name
            Case "NuevoMenuItem"
                'Nuevo Item
                Dim Fpregunta As New PREFormTablaTipo.FormTablaTipo(CType(CType(sender, ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx).CbBuscarEntidad, Me.Width, Me.Height, Me.Top)

                Fpregunta.ShowInTaskbar = False
                Fpregunta.Dock = DockStyle.Fill
                Fpregunta.Owner = Me
                ' ShowDialog blocks until the add-item form closes, so the reload below runs only
                ' after any new record has been saved and the combo then includes it.
                Fpregunta.ShowDialog()
                NegFicha.CargarCombo(CType(CType(sender, ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx).CbBuscarEntidad, _
                                            campoid, campodes, 0, cb, _
                                            NEGGeneral.General.tipoConsulta.tablaConFiltro, NEGGeneral.General.tipoAcceso.general)
        End Select

    End Sub

    ''' <summary>
    ''' Chooses between the staff and supplier inputs of the fault-control tab by the text in column
    ''' 1 of the selected row, compared in upper case, so "Interna" and "INTERNA" behave the same.
    ''' </summary>
    Private Sub cmbinmcontrolaveria_6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbinmcontrolaveria_6.SelectedIndexChanged

        ' Clearing first means switching type never leaves a staff id behind when supplier is
        ' chosen, or the reverse.
        Call Me.CajasVacias(True)

        ' A row whose column 0 is 0 leaves visibility as it was after the clear; a text other than
        ' the three listed does the same.
        If Not cmbinmcontrolaveria_6.SelectedItem(0) = 0 Then
            If cmbinmcontrolaveria_6.SelectedItem(1).ToString.ToUpper = "INTERNA" Then
                BtnBuscarProveedorCA.Visible = False
                proveedor2_1.Visible = False
                txtinmcontrolaveria_7.Visible = False

                BtnBuscarPersonal.Visible = True
                lblEstadoPer.Visible = True
                LblEstadoProv.Visible = False
                txtinmcontrolaveria_8.Visible = True
                personal_1.Visible = True
                ' The shared label caption is set again on each switch, because the same label
                ' pair is reused for staff and supplier.
                lblEstadoPer.Text = "Nombre Personal"

            ElseIf cmbinmcontrolaveria_6.SelectedItem(1).ToString.ToUpper = "EXTERNA" Then

                BtnBuscarPersonal.Visible = False
                txtinmcontrolaveria_8.Visible = False
                personal_1.Visible = False

                BtnBuscarProveedorCA.Visible = True
                lblEstadoPer.Visible = False
                LblEstadoProv.Visible = True
                proveedor2_1.Visible = True
                txtinmcontrolaveria_7.Visible = True
                LblEstadoProv.Text = "Nombre Proveedor"

            ElseIf cmbinmcontrolaveria_6.SelectedItem(1).ToString.ToUpper = "NO DEFINIDO" Then

                BtnBuscarPersonal.Visible = False
                txtinmcontrolaveria_8.Visible = False
                personal_1.Visible = False

                BtnBuscarProveedorCA.Visible = False
                lblEstadoPer.Visible = False
                LblEstadoProv.Visible = False
                proveedor2_1.Visible = False
                txtinmcontrolaveria_7.Visible = False
            End If
        End If
    End Sub

    '*Planificación Mantenimiento
    Private Sub cmbinmmantenimiento_4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbinmmantenimiento_4.SelectedIndexChanged
        ' CajasVacias clears by tablaRel, not by which combo fired, so these boxes are blanked
        ' only while tablaRel is "inmmantenimiento".
        Call Me.CajasVacias(True)
        If Not cmbinmmantenimiento_4.SelectedItem(0) = 0 Then
            If cmbinmmantenimiento_4.SelectedItem(0) = 1 Then
                BtnBuscarProveedor2.Visible = False
                proveedor3_1.Visible = False
                txtinmmantenimiento_7.Visible = False

                BtnBucarPersonal2.Visible = True
                lblEnlazador2.Visible = True
                lblenlazador3.Visible = False
                personal2_1.Visible = True
                txtinmmantenimiento_6.Visible = True
                lblEnlazador2.Text = "Nombre Personal"

            ElseIf cmbinmmantenimiento_4.SelectedItem(0) = 2 Then

                BtnBucarPersonal2.Visible = False
                personal2_1.Visible = False
                txtinmmantenimiento_6.Visible = False
                BtnBuscarProveedor2.Visible = True
                lblEnlazador2.Visible = False
                lblenlazador3.Visible = True
                proveedor3_1.Visible = True
                txtinmmantenimiento_7.Visible = True
                lblenlazador3.Text = "Nombre Proveedor"

            ElseIf cmbinmmantenimiento_4.SelectedItem(0) = 0 Then

                BtnBucarPersonal2.Visible = False
                personal2_1.Visible = False
                txtinmmantenimiento_6.Visible = False
                BtnBuscarProveedor2.Visible = False
                lblEnlazador2.Visible = False
                lblenlazador3.Visible = False
                proveedor3_1.Visible = False
                txtinmmantenimiento_7.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Completed-maintenance version of the type switch: id 1 shows the staff boxes, 2 the supplier
    ''' boxes, other non-zero ids change nothing after the clear.
    ''' </summary>
    Private Sub cmbinmrealmantenimiento_4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbinmrealmantenimiento_4.SelectedIndexChanged
        Call Me.CajasVacias(True)
        If Not cmbinmrealmantenimiento_4.SelectedItem(0) = 0 Then
            If cmbinmrealmantenimiento_4.SelectedItem(0) = 1 Then

                BtnBuscarProveedor_InmReal.Visible = False
                proveedor_2.Visible = False
                txtinmrealmantenimiento_6.Visible = False

                BtnBuscarPersonal_InmReal.Visible = True
                lblinmreal.Visible = True
                lblinmreal1.Visible = False
                personal_2.Visible = True
                txtinmrealmantenimiento_5.Visible = True
                lblinmreal.Text = "Nombre Personal"

            ElseIf cmbinmrealmantenimiento_4.SelectedItem(0) = 2 Then

                ' The supplier group is shown before the staff group is hidden; both end up in the
                ' intended state whatever the order.
                BtnBuscarProveedor_InmReal.Visible = True
                proveedor_2.Visible = True
                txtinmrealmantenimiento_6.Visible = True
                lblinmreal.Visible = False
                lblinmreal1.Visible = True
                lblinmreal1.Text = "Nombre Proveedor"
                BtnBuscarPersonal_InmReal.Visible = False
                personal_2.Visible = False
                txtinmrealmantenimiento_5.Visible = False

            ElseIf cmbinmrealmantenimiento_4.SelectedItem(0) = 0 Then
                BtnBuscarProveedor_InmReal.Visible = False
                proveedor_2.Visible = False
                txtinmrealmantenimiento_6.Visible = False
                lblinmreal.Visible = False
                lblinmreal1.Visible = False
                BtnBuscarPersonal_InmReal.Visible = False
                personal_2.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closes the form and nothing else.
    ''' </summary>
    Private Sub TBtnAceptar_Click2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each of the three tabs is reset the same way: both staff and supplier groups hidden and
    ''' their boxes blanked, so a new record starts with no type chosen; any other tablaRel is
    ''' ignored.
    ''' </summary>
    Private Sub TBtnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Select Case Me.tablaRel
            Case "inmmantenimiento"
                Call Me.EstadoCajas(False)
                Call Me.CajasVacias(True)

            Case "inmcontrolaveria"
                Call Me.EstadoCajas(False)
                Call Me.CajasVacias(True)

            Case "inmrealmantenimiento"
                Call Me.EstadoCajas(False)
                Call Me.CajasVacias(True)
        End Select
    End Sub

    ''' <summary>
    ''' Looks up a supplier for the anexo through PBuscar_proveedor; the chosen id lands in
    ''' txtinmanexo_2, which the invoice and delivery-note searches later read.
    ''' </summary>
    Private Sub BusquedaProveedor(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarProveedor.Click
        Try
            Dim bProveedor As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.consulta, "PBuscar_proveedor 0,'GENERAL'", ".:: Proveedor ::.", "proveedor")
            With bProveedor
                ' FilaADevolver is Nothing when the dialog is closed without a selection, and then
                ' the form is left untouched.
                .ShowDialog()

                If IsNothing(.FilaADevolver) = False Then
                    ' Entity-linked boxes are cleared before the new id and name are written, so
                    ' the two values set next survive even if they are among those cleared.
                    Me.LimpiarCajasAnexo()
                    Me.txtinmanexo_2.Text = .FilaADevolver.Item(0).ToString
                    Me.proveedor_1.Text = .FilaADevolver.Item(1).ToString
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Anexo - Busqueda Proveedor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnBuscarFaCompra_Inm_Click(sender As System.Object, e As System.EventArgs) Handles BtnBuscarFaCompra_Inm.Click
        Try
            ' The invoice search is filtered by supplier, so it needs txtinmanexo_2 filled first;
            ' an empty box only shows a message.
            If txtinmanexo_2.Text <> "" Then
                ' CType throws on text that is not a whole number, and the Catch below reports it
                ' in a message box instead of opening the search.
                Dim idproveedor As Integer = CType(txtinmanexo_2.Text, Integer)
                ' The supplier id is written straight into the procedure call text, so a value of
                ' 15 gives "PBuscar_facompraprov 15,'GENERAL'".
                Dim bProveedor As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.consulta, "PBuscar_facompraprov " & idproveedor & ",'GENERAL'", ".:: Factura de Compra ::.", "facompra")
                With bProveedor
                    .ShowDialog()

                    ' No LimpiarCajasAnexo here, so picking an invoice keeps the supplier and
                    ' other linked boxes as they are.
                    If IsNothing(.FilaADevolver) = False Then
                        Me.txtinmanexo_6.Text = .FilaADevolver.Item(0).ToString
                        Me.facompra_1.Text = .FilaADevolver.Item(1).ToString
                    End If
                End With
            Else
                MessageBox.Show("Seleccione un proveedor antes de buscar una factura.", "Busqueda Factura", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Anexo - Busqueda Factura Compra", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Works like the invoice search but calls PBuscar_alcompracabproveedor and fills the
    ''' delivery-note id and description boxes.
    ''' </summary>
    Private Sub BtnBuscarAlCompra_Click(sender As System.Object, e As System.EventArgs) Handles BtnBuscarAlCompra.Click
        Try
            If txtinmanexo_2.Text <> "" Then
                Dim idproveedor As Integer = CType(txtinmanexo_2.Text, Integer)
                Dim bProveedor As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.consulta, "PBuscar_alcompracabproveedor " & idproveedor & ",'GENERAL'", ".:: Albarán de Compra ::.", "alcompracab")
                With bProveedor
                    .ShowDialog()

                    If IsNothing(.FilaADevolver) = False Then
                        Me.txtinmanexo_5.Text = .FilaADevolver.Item(0).ToString
                        Me.alcompracab_1.Text = .FilaADevolver.Item(1).ToString
                    End If
                End With
            Else
                MessageBox.Show("Seleccione un proveedor antes de buscar un albarán.", "Busqueda Albarán", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Anexo - Busqueda Albarán Compra", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Searches active staff through PBuscar_PersonalActivo and fills the fault-control staff id
    ''' (txtinmcontrolaveria_8) and name (personal_1).
    ''' </summary>
    Private Sub BtnBuscarPersonal_Click(sender As System.Object, e As System.EventArgs) Handles BtnBuscarPersonal.Click
        Try
            Dim bPersonal As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.consulta, "PBuscar_PersonalActivo 0,'GENERAL'", ".:: Personal Interno ::.", "personal")
            With bPersonal
                .ShowDialog()

                If IsNothing(.FilaADevolver) = False Then
                    LimpiarCajasAnexo() 'limpio resto de tabs por si eran vacias
                    Me.txtinmcontrolaveria_8.Text = .FilaADevolver.Item(0).ToString
                    Me.personal_1.Text = .FilaADevolver.Item(1).ToString
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Control Avería - Busqueda Personal", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Supplier search for the fault-control tab; it writes to id box 7 and proveedor2_1, the boxes
    ''' shown for the "EXTERNA" type.
    ''' </summary>
    Private Sub BtnBuscarProveedorCA_Click(sender As System.Object, e As System.EventArgs) Handles BtnBuscarProveedorCA.Click
        Try
            Dim bProveedor As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.consulta, "PBuscar_proveedor 0,'GENERAL'", ".:: Proveedor ::.", "proveedor")
            With bProveedor
                .ShowDialog()

                If IsNothing(.FilaADevolver) = False Then
                    LimpiarCajasAnexo() 'limpio resto de tabs por si eran vacias
                    Me.txtinmcontrolaveria_7.Text = .FilaADevolver.Item(0).ToString
                    Me.proveedor2_1.Text = .FilaADevolver.Item(1).ToString
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Control Avería - Busqueda Proveedor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Staff search for the planning tab, filling txtinmmantenimiento_6 and personal2_1, the boxes
    ''' shown when the type id is 1.
    ''' </summary>
    Private Sub BtnBucarPersonal2_Click(sender As System.Object, e As System.EventArgs) Handles BtnBucarPersonal2.Click
        Try
            Dim bPersonal As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.consulta, "PBuscar_PersonalActivo 0,'GENERAL'", ".:: Personal Interno ::.", "personal")
            With bPersonal
                .ShowDialog()

                If IsNothing(.FilaADevolver) = False Then
                    LimpiarCajasAnexo()
                    Me.txtinmmantenimiento_6.Text = .FilaADevolver.Item(0).ToString
                    Me.personal2_1.Text = .FilaADevolver.Item(1).ToString
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Planificación Mantenimiento - Busqueda Personal", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Supplier search for the planning tab, filling txtinmmantenimiento_7 and proveedor3_1, the
    ''' boxes shown when the type id is 2.
    ''' </summary>
    Private Sub BtnBuscarProveedor2_Click(sender As System.Object, e As System.EventArgs) Handles BtnBuscarProveedor2.Click
        Try
            Dim bProveedor As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.consulta, "PBuscar_proveedor 0,'GENERAL'", ".:: Proveedor ::.", "proveedor")
            With bProveedor
                .ShowDialog()

                If IsNothing(.FilaADevolver) = False Then
                    LimpiarCajasAnexo() 'limpio resto de tabs por si eran vacias
                    Me.txtinmmantenimiento_7.Text = .FilaADevolver.Item(0).ToString
                    Me.proveedor3_1.Text = .FilaADevolver.Item(1).ToString
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Planificación Mantenimiento - Busqueda Proveedor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Staff search for the completed-maintenance tab, writing to txtinmrealmantenimiento_5 and
    ''' personal_2.
    ''' </summary>
    Private Sub BtnBuscarPersonal_InmReal_Click(sender As System.Object, e As System.EventArgs) Handles BtnBuscarPersonal_InmReal.Click
        Try
            Dim bPersonal As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.consulta, "PBuscar_PersonalActivo 0,'GENERAL'", ".:: Personal Interno ::.", "personal")
            With bPersonal
                .ShowDialog()

                If IsNothing(.FilaADevolver) = False Then
                    LimpiarCajasAnexo()
                    Me.txtinmrealmantenimiento_5.Text = .FilaADevolver.Item(0).ToString
                    Me.personal_2.Text = .FilaADevolver.Item(1).ToString
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Mantenimiento Realizado - Busqueda Personal", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Supplier search for the completed-maintenance tab, writing to txtinmrealmantenimiento_6 and
    ''' proveedor_2.
    ''' </summary>
    Private Sub BtnBuscarProveedor_InmReal_Click(sender As System.Object, e As System.EventArgs) Handles BtnBuscarProveedor_InmReal.Click
        Try
            Dim bProveedor As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.consulta, "PBuscar_proveedor 0,'GENERAL'", ".:: Proveedor ::.", "proveedor")
            With bProveedor
                .ShowDialog()

                If IsNothing(.FilaADevolver) = False Then
                    LimpiarCajasAnexo()
                    Me.txtinmrealmantenimiento_6.Text = .FilaADevolver.Item(0).ToString
                    Me.proveedor_2.Text = .FilaADevolver.Item(1).ToString
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Mantenimiento Realizado - Busqueda Proveedor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Links the completed maintenance to a planned one: the dialog loads in Tabla mode from the
    ''' source kept in the button's Tag, and a Tag of Nothing fails on ToString and is reported by
    ''' the Catch.
    ''' </summary>
    Private Sub BtnBuscarInmMantenimiento_Click(sender As System.Object, e As System.EventArgs) Handles BtnBuscarInmMantenimiento.Click
        Try
            Dim bMantenimiento As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Tabla, BtnBuscarInmMantenimiento.Tag.ToString, ".:: Planificación Mantenimiento ::.", "inmmantenimiento")
            With bMantenimiento
                .ShowDialog()

                ' Unlike the staff and supplier searches, this one does not clear the other linked
                ' boxes before writing.
                If IsNothing(.FilaADevolver) = False Then
                    Me.txtinmrealmantenimiento_3.Text = .FilaADevolver.Item(0).ToString
                    Me.inmmantenimiento_1.Text = .FilaADevolver.Item(1).ToString
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Mantenimiento Realizado - Busqueda Mantenimiento", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    'TOTAL
    Private Sub cmbinmanexo_8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbinmanexo_8.SelectedIndexChanged, txtinmanexo_7.KeyUp
        ' Shared by the tax-type combo change and every key release in the amount box, so the
        ' total follows both; it acts only while tablaRel is "inmanexo".
        Select Case tablaRel
            Case "inmanexo"
                ' With no tax type selected there is no rate to apply, so the total is left as it
                ' was.
                If cmbinmanexo_8.SelectedItem Is Nothing Then Exit Sub
                ' Column 2 of the selected tax-type row holds the percentage rate.
                Dim tipiva As String = cmbinmanexo_8.SelectedItem(2).ToString
                ' An empty or non-numeric amount leaves the previous total in place rather than
                ' clearing it.
                If txtinmanexo_7.Text <> "" AndAlso IsNumeric(txtinmanexo_7.Text) Then
                    ' Amount 100 with a rate of 21 gives 100 + 100 * 21 / 100 = 121.
                    Dim tot As Double = CDbl(txtinmanexo_7.Text) + CDbl(txtinmanexo_7.Text) * CDbl(tipiva) / 100
                    ' The "{0}" format writes the Double with its default culture formatting and
                    ' no rounding, so 100.5 at a rate of 21 shows 121.605.
                    txtinmanexo_10.Text = String.Format("{0}", tot)
                End If
        End Select
    End Sub
End Class
