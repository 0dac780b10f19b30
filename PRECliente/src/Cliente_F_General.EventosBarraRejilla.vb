' Event handlers for a client record form with related-data tabs. Most handlers branch on
' tablaRel, the related table now shown, compared in upper case, so each tab gets its own reaction
' to toolbar buttons, grid row changes and double-clicks. The lookup buttons open frmBuscar
' modally with a stored-procedure call and copy the returned row into text boxes by column
' position; cnpago_1, which BtnCnPago_Click fills, is the field validarDatosTab later requires for
' CLIANEXO. Nearly every handler catches its own exceptions and shows them in an information box
' titled with the handler name, so errors never reach the caller.
Imports PREFormFicha
Imports PREFormTablaAdvGrid
Imports System.Drawing
Imports System.Data
Imports PREFormTablaTipo
Imports System.Windows.Forms
Imports C1.Win.C1TrueDBGrid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base.ViewInfo
Imports PREHerramientaBuscarAG

Partial Public Class Cliente_F_General
    Inherits PREFormFicha.FormFicha

    Private Sub CMTHerramientaBuscar_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMTHerramientaBuscar.ItemClicked
        Try
            '-------------------------------------------------------------------------------------------------
            ' NOMBRE: CMTHerramientaBuscar_ItemClicked
            ' DESCRIPCION: Metodo que se activa al elegir una opcion del pop Up menu de buscar. 
            ' FECHA CREACION: 06-03-2009
            '
            '-------------------------------------------------------------------------------------------------


            ' - creamos la variable que guardará la tabla que se buscará en la form
            Dim nomTablaBuscar, campoId, campoDes As String
            Dim formTipos As FormTablaTipo
            Dim tablaBuscar As String
            ' The table to search comes from BtnDiaPago's Tag, and the id and description column
            ' names are built by prefixing it: a Tag of "tipdiapago" gives "idtipdiapago" and
            ' "destipdiapago". Without a Tag the ToString call throws and the error goes to the
            ' message box.
            tablaBuscar = BtnDiaPago.Tag.ToString
            campoId = "id" & tablaBuscar
            campoDes = "des" & tablaBuscar


            ' Only the item named "CMTNuevo" has an action; any other menu item does nothing.
            Select Case e.ClickedItem.Name
                Case "CMTNuevo"


                    ' The type-table form is sized from this form's width, height and top, and it
                    ' is owned by this form. ShowDialog blocks until the user closes it.
                    formTipos = New FormTablaTipo(tablaBuscar, Me.Width, Me.Height, Me.Top)
                    formTipos.ShowInTaskbar = False
                    formTipos.Dock = DockStyle.Fill
                    formTipos.Owner = Me
                    formTipos.ShowDialog()

            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CMTHerramientaBuscar_ItemClicked", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Column 1 of the selected row holds the contact type text, and the "NO DEFINIDO" value
    ''' decides whether a link field is shown at all.
    ''' </summary>
    Private Sub cmbclicontacto_2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbclicontacto_2.SelectedIndexChanged
        Try

            '-------------------------------------------------------------------------------------------------
            ' NOMBRE: cmbclicontacto_2_SelectedIndexChanged
            ' DESCRIPCION: Designar el cambio de valor al seleccionar una fila del combobox
            ' FECHA CREACION: 17-09-2008
            '
            '-------------------------------------------------------------------------------------------------
            If cmbclicontacto_2.SelectedItem(1) <> "NO DEFINIDO" Then

                ' - visibilidad del textbox con el enlace que corresponde
                txtclicontacto_3.Visible = True
                lblEnlazar.Visible = True

                ' The link box is cleared so that a link typed under the previous contact type is
                ' not kept under the new label.
                txtclicontacto_3.Text = ""

                ' - ponemos el texto del Label dependiendo del combo
                lblEnlazar.Text = cmbclicontacto_2.SelectedItem(1)
            ElseIf cmbclicontacto_2.SelectedItem(1) = "NO DEFINIDO" Then
                ' Hiding the fields leaves whatever text txtclicontacto_3 already holds.
                txtclicontacto_3.Visible = False
                lblEnlazar.Visible = False
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "cmbclicontacto_2_SelectedIndexChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Column 1 is copied into the label only when column 0 of the selected row is not 0, so
    ''' picking the row whose key is 0 leaves the previous label text in place.
    ''' </summary>
    Private Sub cmbclianexo_2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbclianexo_2.SelectedIndexChanged
        Try
            '-------------------------------------------------------------------------------------------------
            ' NOMBRE: cmbclianexo_2_SelectedIndexChanged
            ' DESCRIPCION: seleccion del semestre
            ' FECHA CREACION: 17-09-2008
            '
            '-------------------------------------------------------------------------------------------------
            If cmbclianexo_2.SelectedItem(0) <> 0 Then
                lblclianexo.Text = cmbclianexo_2.SelectedItem(1)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "cmbclianexo_2_SelectedIndexChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub cmbclibanco_6_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbclibanco_6.SelectedIndexChanged
        ' Any error here, such as reading column 2 with no item selected, is reported in a message
        ' box and the text box keeps its old value.
        Try
            '--------------------------------------------------------------------------
            '
            ' FECHA CREACION:  04-01-2009
            '
            ' DESCRIPCION:      Coloca el valor del combobox en el textbox 
            '                   2 para poder insertar en la base de datos el valor.
            '
            '---------------------------------------------------------------------------
            txtclibanco_2.Text = cmbclibanco_6.SelectedItem(2).ToString


        Catch ex As Exception
            MessageBox.Show(ex.Message, "cmbclibanco_6_SelectedIndexChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub TBtnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnNuevo.Click
        ' This starts as an empty table, and only the CLIBANCO branch replaces it.
        Dim TablaComprobacion As New DataTable

        Try

            '--------------------------------------------------------------------------
            '
            ' FECHA CREACION:  04-01-2009
            '
            '---------------------------------------------------------------------------

            Select Case tablaRel.ToUpper
                ' A new contact starts in the same hidden-link state that "NO DEFINIDO" produces
                ' in cmbclicontacto_2_SelectedIndexChanged.
                Case "CLICONTACTO" ' ''  NO ENLAZAR
                    txtclicontacto_3.Visible = False
                    lblEnlazar.Visible = False

                Case "RLMATCLI"
                    Call AsignarYEstadoPrecioInicial()

                Case "CLIBANCO"
                    ' The row count sets the default checkbox for a new bank entry. With exactly 1
                    ' row it is checked, with 2 or more it is cleared, and with 0 rows it is left
                    ' as it was.
                    TablaComprobacion = ComprobarNumFilas("CLIBANCO", tabla)

                    If TablaComprobacion.Rows.Count = 1 Then
                        chkclibanco_7.Checked = True
                    End If
                    If TablaComprobacion.Rows.Count > 1 Then
                        chkclibanco_7.Checked = False
                    End If
                    txtclibanco_4.BackColor = Color.White

                Case "CLIDOMICILIO"
                    ' The checkbox ends as the opposite of the function's result: True clears
                    ' chkclidomicilio_7 and False checks it.
                    If ComprobarSiDomicilioTieneCasillaActiva() = True Then
                        chkclidomicilio_7.Checked = False
                    End If
                    If ComprobarSiDomicilioTieneCasillaActiva() = False Then
                        chkclidomicilio_7.Checked = True
                    End If
                Case "CLIANEXO"
                    ' The same anexo logic runs on edit and on grid double-click. When
                    ' chkclianexo_4 is checked the boxes are enabled; otherwise they are disabled
                    ' and txtclianexo_5 and txtclianexo_19 are emptied.
                    If chkclianexo_4.Checked = True Then
                        EstadoCajasAnexo(True)
                    Else
                        EstadoCajasAnexo(False)
                        txtclianexo_5.Text = ""
                        txtclianexo_19.Text = ""
                    End If

            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnNuevo_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Both Aceptar and Cerrar only close the form; nothing is saved here.
    ''' </summary>
    Private Sub TBtn_Click2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click, TBtnCerrar.Click
        Try
            Me.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtn_Click2", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub TBtnEditar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnEditar.Click

        Try
            Select Case tablaRel.ToUpper

                ' Editing a material-price row makes the three increment boxes and the radio
                ' buttons editable, exactly as a double-click on TDBGrid1 does.
                Case "RLMATCLI"
                    tIncGenerico.Enabled = True
                    tIncProveedor.Enabled = True
                    tIncVenta.Enabled = True
                    Call EstadoRadioButton(True)
                Case "CLIANEXO"
                    If chkclianexo_4.Checked = True Then
                        EstadoCajasAnexo(True)
                    Else
                        EstadoCajasAnexo(False)
                        txtclianexo_5.Text = ""
                        txtclianexo_19.Text = ""
                    End If


            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnEditar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub TDBGridBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TDBGridBTN.Click

        Try

            ' The tab page is looked up by tablaRel, and a Tag of -1 collapses the detail panel. A
            ' Tag of Nothing converts to 0 and keeps the panel open, while a non-numeric Tag fails
            ' in CInt and is reported.
            If CInt(JTab.TabPages(Me.tablaRel).Tag) = -1 Then 'Si no hay datos
                SplitContainer3.Panel2Collapsed = True

            Else
                SplitContainer3.Panel2Collapsed = False

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TDBGridBTN_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub TDBGridBTN_RowColChange(ByVal sender As System.Object, ByVal e As C1.Win.C1TrueDBGrid.RowColChangeEventArgs) Handles TDBGridBTN.RowColChange
        Try
            ' The button is enabled again on every row change and is turned off again only for
            ' RLMATCLI, after the prices have been loaded.
            btnNuevaRela.Enabled = True
            Select Case tablaRel.ToUpper
                Case "RLMATCLI"
                    Call RecuperarDatosPrecios()
                    btnNuevaRela.Enabled = False

            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TDBGridBTN_RowColChange", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub TDBGrid1_RowColChange_1(ByVal sender As Object, ByVal e As C1.Win.C1TrueDBGrid.RowColChangeEventArgs) Handles TDBGrid1.RowColChange
        Try
            Select Case tablaRel.ToUpper
                Case "CLIBANCO"
                    ' The bank check runs here with mode "M", while the txtclibanco_5 focus loss
                    ' runs it with an empty string.
                    Call comprobacionDatosBancarios("M")
                Case "RLMATCLI"
                    Call RecuperarDatosPrecios()
                    'Comprobamos si hay algo seleccionado de los radiobutton
                    Dim objeto As Object
                    ' Only radio buttons in GroupBox1 are examined. A checked supplier button
                    ' enables the supplier boxes, sale or generic disables them, and if none is
                    ' checked their state stays unchanged.
                    For Each objeto In GroupBox1.Controls
                        If TypeOf (objeto) Is RadioButton Then
                            If CType(objeto, RadioButton).Checked Then
                                Select Case objeto.Name.ToString.ToUpper
                                    Case "RBTNVENTA"
                                        Call EstadoCajasProveedor(False)
                                    Case "RBTNGENERICO"
                                        Call EstadoCajasProveedor(False)
                                    Case "RBTNPROVEEDOR"
                                        Call EstadoCajasProveedor(True)

                                End Select

                            End If


                        End If
                    Next

            End Select


        Catch ex As Exception
            MessageBox.Show(ex.Message, "TDBGrid1_RowColChange_1", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub TDBGrid1_DoubleClick_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDBGrid1.DoubleClick
        Try

            Select Case tablaRel.ToUpper

                Case "RLMATCLI"
                    tIncGenerico.Enabled = True
                    tIncProveedor.Enabled = True
                    tIncVenta.Enabled = True
                    Call EstadoRadioButton(True)
                Case "CLIANEXO"
                    If chkclianexo_4.Checked = True Then
                        EstadoCajasAnexo(True)
                    Else
                        EstadoCajasAnexo(False)
                        txtclianexo_5.Text = ""
                        txtclianexo_19.Text = ""
                    End If

            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TDBGrid1_DoubleClick_1", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#Region "Calcular Precio"
    ''' <summary>
    ''' One handler covers key release in all three increment boxes, so the tariff price is
    ''' recalculated after every keystroke in any of them.
    ''' </summary>
    Private Sub txtIncGenerico_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tIncProveedor.KeyUp, tIncVenta.KeyUp, tIncGenerico.KeyUp
        Try
            Call CalcularPrecioTarifa()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "txtIncGenerico_KeyUp", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

#Region "CajaAnexo5"
    Private Sub txtclianexo_18_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtclianexo_18.LostFocus
        Try

            '-------------------------------------------------------------------------------------------------
            ' NOMBRE: txtclianexo_18_LostFocus
            ' FECHA CREACION: 29-01-2009
            '
            '-------------------------------------------------------------------------------------------------

            If txtclianexo_18.Text = "" Then
                ' Only a completely empty box gets the default; the integer 1 is converted to the
                ' text "1", and whitespace-only text is kept.
                txtclianexo_18.Text = 1
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "txtclianexo_18_LostFocus", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


#End Region

#Region "DATOS BANCARIOS"

    Private Sub txtclibanco_5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtclibanco_5.LostFocus
        Try
            ' The bank data is checked each time this box loses focus, using the empty-string
            ' mode.
            comprobacionDatosBancarios("")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "txtclibanco_5_LostFocus", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#Region "Validar datos"
    ''' <summary>
    ''' Returns True unless tablaRel is CLIANEXO and cnpago_1 is empty. In that case it lists the
    ''' missing fields in one message and returns False. Other tabs are never checked here.
    ''' </summary>
    Public Overridable Function validarDatosTab() As Boolean
        Try
            Dim datosValidos As Boolean = True

            Dim DtCampos As String
            Dim DtEnviar As Boolean = False

            Select Case tablaRel.ToString.ToUpper

                Case "CLIANEXO"
                    ' cnpago_1 is filled only through the BtnCnPago_Click lookup, so an empty
                    ' value means no payment condition has been picked yet.
                    If cnpago_1.Text = "" Then 'Condicion de Pago
                        DtCampos = " • Condicion de Pago" & vbCrLf
                        DtEnviar = True
                    End If

                    If DtEnviar Then
                        MessageBox.Show("Para poder continuar debes de rellenar la siguiente informacion : " & vbCrLf & DtCampos, "Datos Incompletos", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        datosValidos = False
                    End If

            End Select
            Return datosValidos
        Catch ex As Exception
        End Try

    End Function
#End Region

#Region "Tecla F1"
    Private Sub Cliente_F_General_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim tabSelect As String

        'Ayuda Online
        If (e.KeyCode = Keys.F1) Then
            ' When the toolbar panel is disabled, F1 opens the help topic for the selected tab,
            ' and tabs not listed open nothing. When it is enabled, F1 opens the general topic.
            If Me.KryptonPanelToolBarFicha.Enabled = False Then

                ' Tab keys are compared in lower case here, unlike the upper-case tablaRel checks
                ' elsewhere.
                tabSelect = JTab.SelectedTab.Key.ToLower
                Select Case tabSelect
                    Case "rlmatcli"
                        System.Windows.Forms.Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "1109")

                    Case "cliespecialidad"
                        System.Windows.Forms.Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "1107")

                    Case "cliidioma"
                        System.Windows.Forms.Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "1108")

                    Case "clianexo"
                        System.Windows.Forms.Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "1102")

                    Case "clidomicilio"
                        System.Windows.Forms.Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "1106")

                    Case "clicontacto"
                        System.Windows.Forms.Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "1105")

                    Case "clibanco"
                        System.Windows.Forms.Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "1103")

                    Case "rlpercli"
                        System.Windows.Forms.Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "1110")


                    Case "rlcntcli"
                        System.Windows.Forms.Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "1104")


                End Select
            Else
                System.Windows.Forms.Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "1101")
            End If

        End If


    End Sub

#End Region

    Private Sub BtnCnPago_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCnPago.Click
        Dim forma As frmBuscar

        ' The search runs the stored procedure with arguments 0 and '0', and frmBuscar is told to
        ' load it as a procedure for the current table.
        Dim sqlBuscar As String = "PBuscar_cnpago 0, '0' "
        forma = New frmBuscar(frmBuscar.TipoCarga.Procedimiento, sqlBuscar, ".:: Seleccione condición de pago ::.", Me.tabla.ToString)

        forma.ShowDialog(Me)
        ' If no row comes back, the fields keep their values. Otherwise column 0 goes to
        ' txtclianexo_10 and columns 1 to 3 go to the cnpago_1 to cnpago_3 boxes.
        If Not IsNothing(forma.FilaADevolver) Then
            txtclianexo_10.Text = forma.FilaADevolver.Item(0).ToString
            cnpago_1.Text = forma.FilaADevolver.Item(1).ToString
            cnpago_2.Text = forma.FilaADevolver.Item(2).ToString
            cnpago_3.Text = forma.FilaADevolver.Item(3).ToString
        End If

    End Sub

    Private Sub BtnDiaPago_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDiaPago.Click
        Dim forma As frmBuscar

        Dim sqlBuscar As String = "PBuscar_tipdiapago 0, '0' "
        forma = New frmBuscar(frmBuscar.TipoCarga.Procedimiento, sqlBuscar, ".:: Seleccione día de pago ::.", Me.tabla.ToString)

        forma.ShowDialog(Me)
        ' The returned row must have at least five columns: column 0 fills txtclianexo_16 and
        ' columns 1 to 4 fill the tipdiapago boxes.
        If Not IsNothing(forma.FilaADevolver) Then
            txtclianexo_16.Text = forma.FilaADevolver.Item(0).ToString
            tipdiapago_1.Text = forma.FilaADevolver.Item(1).ToString
            tipdiapago_2.Text = forma.FilaADevolver.Item(2).ToString
            tipdiapago_3.Text = forma.FilaADevolver.Item(3).ToString
            tipdiapago_4.Text = forma.FilaADevolver.Item(4).ToString


        End If

    End Sub


    Private Sub BtnBuscarPersonal_CliPersonal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarPersonal_CliPersonal.Click
        Dim forma As frmBuscar
        ' The current record's idTabla is written into txtrlpercli_2 before the search opens, so
        ' it is set even if the user cancels.
        txtrlpercli_2.Text = Me.idTabla
        Dim sqlBuscar As String = "PBuscar_PersonalActivo 0,'0' "
        forma = New frmBuscar(frmBuscar.TipoCarga.Procedimiento, sqlBuscar, ".:: Seleccione personal ::.", Me.tabla.ToString)

        forma.ShowDialog(Me)
        If Not IsNothing(forma.FilaADevolver) Then


            ' Column 0 of the chosen staff row goes to txtrlpercli_1 and columns 1 to 3 go to the
            ' personal_1 to personal_3 boxes.
            txtrlpercli_1.Text = forma.FilaADevolver.Item(0).ToString
            personal_1.Text = forma.FilaADevolver.Item(1).ToString
            personal_2.Text = forma.FilaADevolver.Item(2).ToString
            personal_3.Text = forma.FilaADevolver.Item(3).ToString

        End If
    End Sub

End Class
