' Handles the events of a sales order record form: pricing and unit conversion on order lines,
' header totals, report printing, staff assignment and the searches that fill header and line
' boxes. Line edits flow through CalcularDatosLinea and then CalculoDatosCabecera, which rebuilds
' the header from the saved lines. The form-wide state ties the handlers together: tablaRel picks
' the active tab, idTabla and idTablaRel identify the order and its line, and PPUI says whether
' the internal quantity drives the sales one. CantCambiada and CPteServ are set while the quantity
' is typed and read later by validarDatosTab. ultimoBoton and casoBusqueda record which search is
' running.
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class PedVenta_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

#Region "TabGeneral"
    
#Region "Grid Principal"

#Region "Botones Detalle"
    ''' <summary>
    ''' Runs the search chosen by the radio buttons, then prices the selected line. It fills the
    ''' unit labels, resets the internal quantity (C.I.) to 1, recomputes the line and moves focus.
    ''' Any exception skips the remaining steps and is shown with the handler name as caption.
    ''' </summary>
    Private Sub BtnBusquedaEspecial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBusquedaEspecial.Click
        Dim Importe As Double
        Dim Tabla As New DataTable
        Try


            ' The search target is "Material" or "CntFacturable", matching the radio that is
            ' checked; with neither checked, no search runs and no price is set.
            If RadioButMaterial.Checked = True Then
                BusquedaRadioButton("Material", sender)
            ElseIf RadioButConceptosFacturables.Checked = True Then
                BusquedaRadioButton("CntFacturable", sender)
            End If

            If RadioButMaterial.Checked = True Then
                ' A material price needs both the material id (_3) and the client (text_3).
                ' Without a client only a message is shown, but the unit labels below are still
                ' refreshed.
                If txtpedventalinea_3.Text <> "" Then
                    If text_3.Text <> "" Then
                        If text_29.Text = "" Then 'es unaventa rapida
                            ' With text_29 empty, -1 is passed in its place; otherwise its text
                            ' goes as the fourth argument.
                            Tabla = negFichaFinanciero.PrecioCliente(text_3.Text, txtpedventalinea_3.Text, "MATERIAL", -1)
                        Else
                            Tabla = negFichaFinanciero.PrecioCliente(text_3.Text, txtpedventalinea_3.Text, "MATERIAL", text_29.Text)
                        End If


                        If Tabla.Rows.Count > 0 Then
                            ' The first row carries the price in column 0 and three more values in
                            ' columns 1 to 3. The price is shown with two decimals and thousands
                            ' grouping in the current culture, so 1234.5 displays with a group
                            ' separator and ",50" or ".50" depending on the culture.
                            Importe = Tabla.Rows(0).Item(0)
                            txtpedventalinea_7.Text = Format(Importe, "#,##0.00")
                            txtpedventalinea_9.Text = Tabla.Rows(0).Item(1).ToString
                            txtpedventalinea_18.Text = Tabla.Rows(0).Item(2).ToString
                            txtpedventalinea_19.Text = Tabla.Rows(0).Item(3).ToString
                        Else
                            ' No price row resets the price and the _9 box to "0" and blanks _18
                            ' and _19, so values from an earlier material do not linger.
                            txtpedventalinea_7.Text = "0"
                            txtpedventalinea_9.Text = "0"
                            txtpedventalinea_18.Text = ""
                            txtpedventalinea_19.Text = ""
                        End If
                    Else
                        MessageBox.Show("Debería haber seleccionado antes el cliente", "Asignar Precio", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If


                    ' The three labels beside the quantity boxes all show the same sales-unit
                    ' description; DesUnidad falls back to "U" when the material has no sales
                    ' unit.
                    Dim ObsUnidadVenta As String = comprobarUnidadVenta()
                    Me.LabelEx53.Text = ObsUnidadVenta
                    Me.LabelEx86.Text = ObsUnidadVenta
                    Me.LabelEx87.Text = ObsUnidadVenta

                    Me.LabelEx53.Visible = True
                    Me.LabelEx86.Visible = True
                    Me.LabelEx87.Visible = True

                    Me.LabelEx53.ForeColor = Color.Black
                    Me.LabelEx86.ForeColor = Color.Black
                    Me.LabelEx87.ForeColor = Color.Black

                    Dim ObsUnidadInterna As String = comprobarUnidadInterna()
                    Me.LabelEx89.Text = ObsUnidadInterna
                    Me.LabelEx90.Text = ObsUnidadInterna
                    Me.LabelEx91.Text = ObsUnidadInterna

                    Me.LabelEx89.Visible = True
                    Me.LabelEx90.Visible = True
                    Me.LabelEx91.Visible = True

                    Me.LabelEx89.ForeColor = Color.Black
                    Me.LabelEx90.ForeColor = Color.Black
                    Me.LabelEx91.ForeColor = Color.Black
                Else
                    ' With no material id only this label is reset; the other five unit labels
                    ' keep whatever text they had.
                    LabelEx53.Text = "U"
                End If
            ElseIf RadioButConceptosFacturables.Checked = True Then
                If txtpedventalinea_4.Text <> "" Then
                    ' A billable concept is priced by its id in _4 alone, with no client involved.
                    ' Only column 0 is used, and _9, _18 and _19 are always cleared.
                    Tabla = negFichaFinanciero.PrecioCntFacturable(txtpedventalinea_4.Text)
                    If Tabla.Rows.Count > 0 Then
                        Importe = Tabla.Rows(0).Item(0)
                        txtpedventalinea_7.Text = Format(Importe, "#,##0.00")

                        txtpedventalinea_9.Text = "0"
                        txtpedventalinea_18.Text = ""
                        txtpedventalinea_19.Text = ""
                    Else
                        txtpedventalinea_7.Text = "0"

                        txtpedventalinea_9.Text = "0"
                        txtpedventalinea_18.Text = ""
                        txtpedventalinea_19.Text = ""
                    End If

                End If
            End If
            'Preguntamos si el material seleccionado va en formatos , si va en formatos ponemos que no puede modificar la unidad interna 
            txtpedventalinea_25.Text = 1
            ' C.I. was just set to 1, so the line totals are rebuilt from the new price and that
            ' quantity before focus moves.
            CalcularDatosLinea()


            ' When PPUI is on and the material's factor is exactly 1 (which includes the default 1
            ' ObtenerFactor returns when units or factor rows are missing), C.I. is locked and
            ' focus goes to the sales quantity (_6). A material with another factor takes focus to
            ' C.I. Billable concepts always lock C.I.
            If PPUI = True Then
                If RadioButMaterial.Checked = True Then

                    Dim n As Double = ObtenerFactor(txtpedventalinea_3.Text)
                    If n = 1 Then        ' si va en formatos es decir si tiene factor multiplicador
                        txtpedventalinea_25.Enabled = False
                        txtpedventalinea_6.Focus()
                    Else
                        txtpedventalinea_25.Focus()
                    End If
                Else
                    txtpedventalinea_25.Enabled = False
                    txtpedventalinea_6.Focus()
                End If
            Else
                txtpedventalinea_6.Focus()
            End If

        Catch ex As Exception
            ' The exception text is shown with the handler's name as caption and nothing is
            ' rethrown, so the line stays as far as it got.
            MessageBox.Show(ex.Message, "BtnBusquedaEspecial_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Lets the user pick one of the client's bank accounts; a client is required because the
    ''' search procedure is filtered by client id.
    ''' </summary>
    Private Sub BtnBuscarBanco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarCliBanco.Click
        Try

            If text_3.Text = "" Then
                MessageBox.Show("Seleccione un cliente antes de seleccionar un banco.", "Selección Banco", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            ' CInt normalises the client id before it is put into the call, so a box holding
            ' "0042" gives the call text PBuscar_clibanco 42, 'GENERAL'.
            Dim NuevoFrmBuscar As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Procedimiento, _
                                                                       "PBuscar_clibanco " & CStr(CInt(text_3.Text)) & ", '" & "GENERAL" & "'", "Buscar Banco Cliente", tabla.ToString)
            NuevoFrmBuscar.ShowDialog(Me)
            ' Closing the search without choosing leaves FilaADevolver as Nothing and both boxes
            ' unchanged; otherwise column 0 (the id) goes to text_21 and column 1 to text_31.
            If Not IsNothing(NuevoFrmBuscar.FilaADevolver) Then
                text_21.Text = NuevoFrmBuscar.FilaADevolver(0).ToString
                text_31.Text = NuevoFrmBuscar.FilaADevolver(1).ToString
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarBanco_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

#Region "Botones aceptar y cancelar linea"
    ''' <summary>
    ''' Accepting an order line reconciles the two quantities, then recomputes the line and the
    ''' header. CUI runs first so that a sales quantity rounded up from C.I. is turned back into
    ''' C.I. For example, with factor 4 and C.I. 2.3, C.V. becomes ceiling(9.2) = 10 and CUV then
    ''' sets C.I. to 10 / 4 = 2.5. Other tabs do nothing here.
    ''' </summary>
    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try
            Select Case tablaRel.ToUpper.ToString
                Case "PEDVENTALINEA"
                    comprobarCantidades("CUI")
                    comprobarCantidades("CUV")
                    CalcularDatosLinea()
                    CalculoDatosCabecera()
            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnAceptar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Validation hook of the record form. Each failing rule adds a line to one combined message,
    ''' which is shown once, and the method returns False if any rule failed. Tabs other than the
    ''' order lines pass unchecked.
    ''' </summary>
    Public Overrides Function validarDatosTab() As Boolean
        Dim mensaje As String = "Para poder continuar debe comprobar la siguiente información: " & vbCrLf & vbCrLf
        Dim Result As Boolean
        ' bResultado starts True so that only failed rules can turn it off; Result is left at its
        ' default False until the end.
        Dim bResultado As Boolean = True

        Try
            Select Case tablaRel.ToUpper.ToString
                Case "PEDVENTALINEA"
                    If txtpedventalinea_5.Text = "" Then
                        mensaje &= "   - La linea ha de asignarse a un material o a un concepto facturable." & vbCrLf
                        bResultado = False
                    End If

                    ' Only a box holding the lone minus sign is rejected here; an empty box does
                    ' not fail this rule.
                    If txtpedventalinea_6.Text = "-" Then
                        mensaje &= "   - La cantidad de venta (C.V.) ha de tener un valor, ya sea positivo o negativo." & vbCrLf
                        bResultado = False
                    End If

                    If txtpedventalinea_25.Text = "-" Then
                        mensaje &= "   - La cantidad de interna (C.I.) ha de tener un valor, ya sea positivo o negativo." & vbCrLf
                        bResultado = False
                    End If

                    ' Both flags come from txtpedventalinea_6_TextChanged: the quantity was
                    ' changed and it ended below what is already served (_21).
                    If CantCambiada = True AndAlso CPteServ = False Then
                        mensaje &= "   - No se puede modificar la cantidad con un valor inferior a lo ya servido. " & vbCrLf & _
                                   "     Elimine el albarán asociado e intentelo de nuevo." & vbCrLf
                        bResultado = False
                    End If
            End Select

            If bResultado = False Then
                MessageBox.Show(mensaje, "Validar información", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If

            Result = bResultado

        Catch ex As Exception
            MessageBox.Show(ex.Message, "validarDatosTab", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        ' If an exception is raised before Result is assigned, it is still False, so the record is
        ' treated as not valid.
        Return Result

    End Function
    ''' <summary>
    ''' Cancelling a line edit only rebuilds the header; CalculoDatosCabecera sums the saved lines,
    ''' so the header drops any figures from the discarded edit.
    ''' </summary>
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Try
            Select Case tablaRel.ToUpper.ToString
                Case "PEDVENTALINEA"
                    CalculoDatosCabecera()
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnCancelar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

#Region "Cambios texto"
    ''' <summary>
    ''' Any key released in these line boxes (price, quantity, discounts and the served/pending
    ''' boxes) recomputes the line at once. text_17 is also wired to text_11_keyup, so a key there
    ''' recomputes both the line and the header.
    ''' </summary>
    Private Sub txtpedventalinea_5_keyup(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpedventalinea_10.KeyUp, text_17.KeyUp, text_12.KeyUp, txtpedventalinea_9.KeyUp, txtpedventalinea_6.KeyUp, txtpedventalinea_8.KeyUp, txtpedventalinea_13.KeyUp, txtpedventalinea_7.KeyUp, txtpedventalinea_21.KeyUp, txtpedventalinea_20.KeyUp
        Try
            CalcularDatosLinea()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "txtpedventalinea_5_keyup", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Keys in the header percentage boxes and in text_16 rebuild the header totals straight away.
    ''' </summary>
    Private Sub text_11_keyup(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles text_16.KeyUp, text_17.KeyUp, text_15.KeyUp, text_10.KeyUp, text_22.KeyUp
        Try
            CalculoDatosCabecera()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "text_11_keyup", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Prints or previews an order report. The clicked item's Name is the report file, its Text is
    ''' the report's external name in CFGINFORME, and its Tag is the report folder. Only the five
    ''' order report names listed are handled.
    ''' </summary>
    Private Sub CmTBtnImprimir_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMTBtnImprimir.ItemClicked
        Dim rptForm As New PREFormTablaAdvGrid.frmReport("cob")
        Dim Tab As New DataTable
        Dim resTab As New DataTable
        Dim Impresora As String
        Dim sTitulo As String = e.ClickedItem.Name
        Dim consulta As String
        Dim AliasTabla As String = e.ClickedItem.Tag.ToString

        rptForm.CrystalReportViewer1.Dock = DockStyle.Fill

        Select Case e.ClickedItem.Name.ToUpper
            Case "PEDIDOVENTA.RPT", "PEDIDOVENTASINOBSERVACIONES.RPT", "PEDIDOVENTAPDF.RPT", "PEDIDOVENTANOVALORADO.RPT", "PEDIDOVENTANOVALORADOPDF.RPT"
                ' The configuration row is looked up by external name and by this form's
                ' idCfgCampo; without a row, nothing is printed and the form is disposed below.
                Tab = ngSQL.EjecutarSelect("SELECT * FROM CFGINFORME WHERE NombreExterno='" & e.ClickedItem.Text & "' AND idCfgcampo=" & idCfgCampo & "", NEGGeneralAdvGrid.Grid.tipoAcceso.Empresa)
                If Tab.Rows.Count > 0 Then
                    Dim vp As Boolean
                    ' VistaPrevia 0 prints directly; any other value opens the viewer as an MDI
                    ' child of this form's parent.
                    If CInt(Tab.Rows(0).Item("VistaPrevia")) = 0 Then
                        vp = False
                    Else
                        vp = True
                    End If

                    ' The file name may be swapped for a client-language variant; see
                    ' comprobarIdiomaDoc.
                    sTitulo = comprobarIdiomaDoc(e.ClickedItem.Name).ToString

                    'REALIZO LA LLAMADA A EJECUTAR
                    consulta = "Exec PedidoVenta_RPT '" & idTabla.ToString & "'"
                    Try
                        resTab = NegFicha.EjecutarSelect(consulta, Global.NEGGeneral.General.tipoAcceso.Empresa)

                        ' A tag starting with two backslashes is a network path used as is.
                        ' Otherwise it is appended straight to the application folder with no
                        ' separator added, so a tag such as \Informes\ gives the application
                        ' folder followed by \Informes\PedidoVenta.rpt.
                        If Strings.Left(AliasTabla, 2) = "\\" Then
                            rptForm.reportDocument1.FileName = AliasTabla & sTitulo
                        Else
                            rptForm.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString & AliasTabla & sTitulo
                        End If

                        ' The report is bound to the rows of PedidoVenta_RPT for this order, not
                        ' to its own database connection.
                        rptForm.reportDocument1.SetDataSource(resTab)
                        rptForm.CrystalReportViewer1.ReportSource = rptForm.reportDocument1

                        If vp = True Then
                            rptForm.CrystalReportViewer1.Visible = True
                            rptForm.MdiParent = Me.MdiParent
                            rptForm.Dock = DockStyle.Fill
                            rptForm.Show()
                        Else
                            rptForm.CrystalReportViewer1.Visible = False
                            Dim CopiasImp As Integer
                            ' A null copy count prints a single copy. The page range 0, 0 asks
                            ' Crystal Reports to print all pages, uncollated.
                            If IsDBNull(Tab.Rows(0).Item("ncopias")) = True Then
                                CopiasImp = 1
                            Else
                                CopiasImp = Tab.Rows(0).Item("ncopias")
                            End If
                            rptForm.reportDocument1.PrintToPrinter(CopiasImp, False, 0, 0)
                        End If


                    Catch ex As Exception
                        MessageBox.Show(ex.Message, "Imprimir informe", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End Try
                End If
        End Select

        ' A previewed report keeps its form open. In every other case (printed directly, no
        ' configuration row, an unlisted item, or a failure) the document is closed and the form
        ' disposed.
        If Not rptForm.Visible Then
            If rptForm.reportDocument1.IsLoaded Then rptForm.reportDocument1.Close()
            rptForm.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Returns the report file name for the client in text_3. With no cliIdioma row, or with
    ''' Spanish, the clicked file is kept. Any other language maps the valued report variants (not
    ''' the "no valorado" ones) to "PedidoVenta" + SufInformes + ".rpt", e.g. suffix "EN" gives
    ''' "PedidoVentaEN.rpt".
    ''' </summary>
    Private Function comprobarIdiomaDoc(generico As String) As String

        ' CInt on an empty or non-numeric client box, or a language id with no tipIdioma row,
        ' raises inside this Try. The Catch then shows the message and returns the clicked name
        ' unchanged.
        Try
            Dim idClienteSelect As String = text_3.Text
            Dim resultado As DataTable
            Dim rDoc As DataTable
            Dim dDoc As String

            'COMPROBAMOS EL IDIOMA DEL CLIENTE
            resultado = NegFicha.EjecutarSelect("SELECT idIdiomaPed FROM cliIdioma WHERE idCliente =" & CStr(CInt(idClienteSelect)), Global.NEGGeneral.General.tipoAcceso.Empresa)
            If resultado.Rows.Count < 1 Then
                dDoc = generico
            Else
                Dim idIdiomaCampaña As Integer = resultado.Rows(0).Item(0)
                rDoc = NegFicha.EjecutarSelect("SELECT desTipIdioma, SufInformes FROM tipIdioma WHERE idTipIdioma=" & idIdiomaCampaña, Global.NEGGeneral.General.tipoAcceso.Empresa)

                'COMO LA PLANTILLA BASE DE LA BBDD ESTÁ EN ESPAÑOL LA DEJAMOS COMO ESTA. SI NO CAMBIAMOS TODO EL NOMBRE 
                If rDoc.Rows(0).Item(0).ToString = "ESPAÑOL" OrElse generico.ToUpper.Contains("NOVALORADO") Then
                    dDoc = generico
                Else
                    dDoc = "PedidoVenta" & rDoc.Rows(0).Item(1).ToString & ".rpt"
                End If
            End If

            comprobarIdiomaDoc = dDoc
        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarIdiomaDoc", MessageBoxButtons.OK, MessageBoxIcon.Information)
            comprobarIdiomaDoc = generico
        End Try

    End Function
#End Region
#End Region

#Region "TabGeneralLineas"
#Region "Botones Menu"

#Region "Botones Detalle"
    ''' <summary>
    ''' The detail panel collapses when the Tag of the tab page for tablaRel is -1 and opens for any
    ''' other value. A Tag that CInt cannot convert ends in the message box.
    ''' </summary>
    Private Sub TDBGridBTN1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TDBGridBTN.Click
        Try
            If CInt(JTab.TabPages(tablaRel).Tag) = -1 Then
                SplitContainer3.Panel2Collapsed = True
            Else
                SplitContainer3.Panel2Collapsed = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TDBGridBTN_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    ''' <summary>
    ''' Opens project assignment for this order and the current line, passing the line's quantity
    ''' and description; the dialog is modal and its result is not read here.
    ''' </summary>
    Private Sub Btn_Pry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Pry.Click
        Try

            Dim exitda As New PREAsignacionProyectos.frmAsignacionProyectos(idTabla, idTablaRel, txtpedventalinea_6.Text, tabla, tablaRel, txtpedventalinea_5.Text)
            exitda.ShowDialog()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Btn_Pry_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#Region "BuscarGenerales"
    ''' <summary>
    ''' Picks an active staff member for the order annex: column 0 (the staff id) goes to
    ''' txtpedventaanexo_6 and column 1 (the name) to personal_1.
    ''' </summary>
    Private Sub btnbuscarpersonal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbuscarpersonal.Click
        Dim nombre As String = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString
        Dim titulo As String = "Buscar Personal"
        Try
            Dim buscarFrm As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Procedimiento, _
                        "PBuscar_personalActivo ", titulo, tabla.ToString)
            buscarFrm.ShowDialog(Me)
            If Not IsNothing(buscarFrm.FilaADevolver) Then
                txtpedventaanexo_6.Text = buscarFrm.FilaADevolver(0).ToString
                personal_1.Text = buscarFrm.FilaADevolver(1).ToString
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnbuscarpersonal_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Same search as btnbuscarpersonal_Click, but it fills the second staff slot
    ''' (txtpedventaanexo_9 and personal_3), which no TextChanged handler mirrors.
    ''' </summary>
    Private Sub btnbuscarpersonal_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbuscarpersonal_1.Click
        Dim nombre As String = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString
        Dim titulo As String = "Buscar Personal"
        Try
            Dim buscarFrm As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Procedimiento, _
                        "PBuscar_personalActivo ", titulo, tabla.ToString)
            buscarFrm.ShowDialog(Me)
            If Not IsNothing(buscarFrm.FilaADevolver) Then
                txtpedventaanexo_9.Text = buscarFrm.FilaADevolver(0).ToString
                personal_3.Text = buscarFrm.FilaADevolver(1).ToString
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnbuscarpersonal_1_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region
#End Region
#End Region
#End Region

#Region "Personal"
    ''' <summary>
    ''' Ensures the order's PedVentaAnexo row names a staff member, defaulting to the logged-in
    ''' user's. If a row with idPersonal exists, its name is only displayed. If the row exists with
    ''' a null idPersonal, the user's staff id is shown and written back. If there is no row, the
    ''' user's staff id is shown and a new row is inserted. A user with no CfgUsuario row leaves
    ''' idPersonal at 0 and the name empty, and 0 is what gets stored.
    ''' </summary>
    Private Sub UsuarioAutomatico()
        Dim Tabla As New DataTable
        Dim nombre As String = ""

        Dim TPersona As DataTable
        Dim ResPer As DataTable
        Dim TPers As DataTable
        Dim idPersonal As Integer
        Try
            Tabla = NegFicha.EjecutarSelect("SELECT * FROM PEDVENTAANEXO WHERE IDPEDVENTA=" & idTabla, Global.NEGGeneral.General.tipoAcceso.Empresa)

            If Tabla.Rows.Count > 0 Then
                If IsDBNull(Tabla.Rows(0).Item("idPersonal")) = False Then

                    TPersona = New DataTable
                    ' The full name joins first name and both surnames with spaces, and a null
                    ' part becomes a single space. A person with no second surname therefore gets
                    ' trailing spaces.
                    TPersona = NegFicha.EjecutarSelect("SELECT (isnull(Personal.Nombre, ' ') + ' ' + isnull(Personal.Apellido1, ' ' ) + ' ' + isnull(Personal.Apellido2, ' ')) as Personal FROM personal WHERE idPersonal=" & Tabla.Rows(0).Item("idPersonal"), Global.NEGGeneral.General.tipoAcceso.Empresa)
                    If TPersona.Rows.Count > 0 Then

                        Personal_2.Text = TPersona.Rows(0).Item("personal").ToString

                    End If
                Else

                    ResPer = New DataTable
                    ' The user-to-staff link is read from the configuration database; the staff
                    ' names come from the company database.
                    ResPer = NegFicha.EjecutarSelect("SELECT idPersonal FROM CfgUsuario WHERE idCfgUsuario=" & idUsuario, Global.NEGGeneral.General.tipoAcceso.Configuracion)
                    TPers = New DataTable
                    If ResPer.Rows.Count > 0 Then

                        idPersonal = ResPer.Rows(0).Item("idPersonal")
                        TPers = NegFicha.EjecutarSelect("SELECT (isnull(Personal.Nombre, ' ') + ' ' + isnull(Personal.Apellido1, ' ' ) + ' ' + isnull(Personal.Apellido2, ' ')) as Personal FROM Personal WHERE(IDPersonal = " & idPersonal & ")", Global.NEGGeneral.General.tipoAcceso.Empresa)

                        If TPers.Rows.Count > 0 Then
                            nombre = TPers.Rows(0).Item("Personal").ToString
                        Else
                            nombre = ""
                        End If
                    End If
                    txtpedventaanexo_6.Text = idPersonal.ToString
                    personal_1.Text = nombre.ToString
                    ' Personal_2 is set last, after personal_1 and after the TextChanged copy
                    ' fired by setting txtpedventaanexo_6, so it ends up with the new name.
                    Personal_2.Text = nombre.ToString


                    NegFicha.EjecutarSQL("Update PedVentaAnexo set idPersonal=" & idPersonal.ToString _
                                         & " Where idPedVenta=" & idTabla, Global.NEGGeneral.General.tipoAcceso.Empresa)

                End If

            Else

                ResPer = New DataTable
                ResPer = NegFicha.EjecutarSelect("SELECT idPersonal FROM CfgUsuario WHERE idCfgUsuario=" & idUsuario, Global.NEGGeneral.General.tipoAcceso.Configuracion)
                TPers = New DataTable
                If ResPer.Rows.Count > 0 Then

                    idPersonal = ResPer.Rows(0).Item("idPersonal")
                    TPers = NegFicha.EjecutarSelect("SELECT (isnull(Personal.Nombre, ' ') + ' ' + isnull(Personal.Apellido1, ' ' ) + ' ' + isnull(Personal.Apellido2, ' ')) as Personal FROM Personal WHERE(IDPersonal = " & idPersonal & ")", Global.NEGGeneral.General.tipoAcceso.Empresa)

                    If TPers.Rows.Count > 0 Then
                        nombre = TPers.Rows(0).Item("Personal").ToString
                    Else
                        nombre = ""
                    End If
                End If
                txtpedventaanexo_6.Text = idPersonal.ToString
                personal_1.Text = nombre.ToString
                Personal_2.Text = nombre.ToString

                Dim Tope As Integer
                ' The new annex key comes from CalcularIdMaximo on PedVentaAnexo. The three
                ' signature-type ids are stored as 0 and the staff id as resolved above.
                Tope = NegFicha.CalcularIdMaximo("PedVentaAnexo", Global.NEGGeneral.General.tipoAcceso.Empresa)

                NegFicha.EjecutarSQL("Insert Into PedVentaAnexo (idPedVentaAnexo, idPedVenta, idTipFirmreal, idTipFirmrev, idTipFirmAprob, idPersonal) Values (" & Tope & ", " & idTabla & ", " & 0 & ", " & 0 & ", " & 0 & ", " & idPersonal.ToString & ")", Global.NEGGeneral.General.tipoAcceso.Empresa)

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "UsuarioAutomatico", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Whenever the staff id box changes, Personal_2 copies personal_1 as it is at that moment.
    ''' </summary>
    Private Sub txtpedventaanexo_6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpedventaanexo_6.TextChanged
        Personal_2.Text = personal_1.Text

    End Sub
#End Region

#Region "Cálculos de cabecera y unidades"
    ' The header totals: lines from PedVentaLinea, then discount (10), prompt payment (22), VAT (13),
    ' R.E. (15) and R.F. (17) percentages, as in the other sales documents.
    Private Sub CalculoDatosCabecera()
        Dim dt As DataTable
        ' Nothing is computed until the form reports it is loaded, so TextChanged and KeyUp events
        ' raised while the boxes are filled do not run the totals.
        If Not FormularioCargado Then Exit Sub
        Try
            ' The subtotal comes from the order's saved lines, not from the line being edited.
            Dim SubTotal As Double = negFichaFinanciero.CalcularSubTotalFactura("PedVenta", "PedVentaLinea", idTabla)
            AsignarValorCajasCabecera()
            ' The VAT figure is taken from column index 2 of the item selected in the text_13
            ' combo; the other figures are read from the boxes' text. Each column of the returned
            ' row fills one header box.
            dt = negFichaFinanciero.CalcularCabeceraFinanciero(SubTotal, text_10.Text, text_13.SelectedItem(2), text_15.Text, text_17.Text, text_22.Text)
            text_9.Text = dt.Rows(0).Item("SUBTOTAL").ToString
            text_11.Text = dt.Rows(0).Item("DESCEUROS").ToString
            text_23.Text = dt.Rows(0).Item("PROPAGOEUROS").ToString
            text_12.Text = dt.Rows(0).Item("BASEIMPONIBLE").ToString
            text_14.Text = dt.Rows(0).Item("IVAEUROS").ToString
            text_16.Text = dt.Rows(0).Item("REEUROS").ToString
            text_18.Text = dt.Rows(0).Item("RFEUROS").ToString
            text_19.Text = dt.Rows(0).Item("TOTALCAB").ToString
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CalculoDatosCabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ' A line removed with the record form's Eliminar: the header totals are rebuilt from the lines that remain.
    Private Sub TBtnEliminar_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnEliminar.Click
        CalculoDatosCabecera()
    End Sub

    ' "CUI": the sales quantity (C.V., _6) from the internal one (C.I., _25), rounded up, only where C.I. is the quantity
    ' entered (PPUI, as CalcularDatosLinea reads it); "CUV": C.I. from C.V. The boxes hold the quantity with a decimal comma.
    Private Sub comprobarCantidades(ByVal Origen As String)
        ' Val turns an empty material box into 0, so a line with no material leaves both
        ' quantities untouched.
        Dim IdMat As Integer = Val(txtpedventalinea_3.Text)
        If IdMat <= 0 Then Exit Sub
        Dim Factor As Double = ObtenerFactor(IdMat)
        Select Case Origen
            Case "CUI"
                ' -Int(-x) rounds up to the next whole number: with factor 12, C.I. 1.5 gives 18
                ' and C.I. 1.1 gives 13.2, rounded to 14; C.I. -1.1 gives -13. A non-numeric C.I.
                ' counts as 0.
                If PPUI Then txtpedventalinea_6.Text = -Int(-(If(IsNumeric(txtpedventalinea_25.Text), CDbl(txtpedventalinea_25.Text), 0) * Factor))
            Case "CUV"
                ' No rounding is applied here: with factor 4, C.V. 10 gives C.I. 2.5.
                txtpedventalinea_25.Text = If(IsNumeric(txtpedventalinea_6.Text), CDbl(txtpedventalinea_6.Text), 0) / Factor
        End Select
    End Sub

    ' The pending quantity (Pte. Servir, _20) follows the sales quantity less what is already served (_21);
    ' CantCambiada and CPteServ tell validarDatosTab that a quantity below the served one is refused. A quantity typed
    ' by the user carries C.I. (_25) with it, as the quote's C.V. does (PREPresupuesto's txtprelinea_6_Validated), before the line is saved.
    Private Sub txtpedventalinea_6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpedventalinea_6.TextChanged
        ' Any numeric change sets CantCambiada, including text placed by code. For example, C.V. 8
        ' with 3 served gives a pending quantity of 5. C.V. 2 with 3 served clears CPteServ,
        ' leaves the pending box as it was, and validarDatosTab then refuses the line.
        If Not IsNumeric(txtpedventalinea_6.Text) Then Exit Sub
        ' Only a change made while the box has focus converts to C.I., so quantities set by code
        ' (comprobarCantidades, BtnUnidades) do not start a second conversion back.
        If txtpedventalinea_6.Focused Then comprobarCantidades("CUV")
        Dim servida As Double = If(IsNumeric(txtpedventalinea_21.Text), CDbl(txtpedventalinea_21.Text), 0)
        CantCambiada = True
        CPteServ = CDbl(txtpedventalinea_6.Text) >= servida
        If CPteServ Then txtpedventalinea_20.Text = CStr(CDbl(txtpedventalinea_6.Text) - servida)
    End Sub

    ' A description typed by the user on a material line with no material makes it a billable-concept line, as the
    ' work order lines do (PREOrdenTrabajo), so CalcularDatosLinea keeps its C.I. (_25) equal to the quantity.
    Private Sub txtpedventalinea_5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpedventalinea_5.TextChanged
        If RadioButMaterial.Checked And txtpedventalinea_3.Text = "" And txtpedventalinea_5.Focused Then
            RadioButMaterial.Checked = False
            RadioButConceptosFacturables.Checked = True
        End If
    End Sub

    ' Sales units in one internal unit of the material (MatUdMedidaAB, either way round); 1 without both units.
    Private Function ObtenerFactor(ByVal idMat As Integer) As Double
        ' If the material lacks a sales or an internal unit, the factor is 1. A row stored as
        ' internal→sales with Factor 12 gives 12; if only the sales→internal row exists with
        ' Factor 12, the result is 1/12.
        Dim uv As Integer = idUnidad(idMat, "Venta")
        Dim ui As Integer = idUnidad(idMat, "Interna")
        If uv = -1 Or ui = -1 Then Return 1
        ' Both lookups reuse the same connection object and its three parameters; the unit ids
        ' come from idUnidad.
        Dim con As New DATConSQLServer.ConexionSQLSERVER
        con.AgregarParametro("idMat", idMat)
        con.AgregarParametro("uv", uv)
        con.AgregarParametro("ui", ui)
        Dim dt As DataTable = con.CargarDataTable("SELECT Factor FROM MatUdMedidaAB WHERE idMaterial=@idMat AND idTipUniMedA=@ui AND idTipUniMedB=@uv", , NEGGeneralAdvGrid.Grid.tipoAcceso.Empresa)
        If dt.Rows.Count > 0 Then Return CDbl(dt.Rows(0)("Factor"))
        dt = con.CargarDataTable("SELECT Factor FROM MatUdMedidaAB WHERE idMaterial=@idMat AND idTipUniMedA=@uv AND idTipUniMedB=@ui", , NEGGeneralAdvGrid.Grid.tipoAcceso.Empresa)
        If dt.Rows.Count > 0 Then Return 1 / CDbl(dt.Rows(0)("Factor"))
        Return 1
    End Function

    ''' <summary>
    ''' Uso is placed into the SQL as a column name and is passed only as "Venta" or "Interna" in
    ''' this code. The first matching unit id is returned, or -1 when the material has none for that
    ''' use.
    ''' </summary>
    Private Function idUnidad(ByVal idMat As Integer, ByVal Uso As String) As Integer
        Dim con As New DATConSQLServer.ConexionSQLSERVER
        con.AgregarParametro("idMat", idMat)
        Dim dt As DataTable = con.CargarDataTable("SELECT idTipUnidadMedida FROM RLMatUdMedida WHERE idMaterial=@idMat AND " & Uso & "=1", , NEGGeneralAdvGrid.Grid.tipoAcceso.Empresa)
        If dt.Rows.Count > 0 Then Return CInt(dt.Rows(0)(0))
        Return -1
    End Function

    Private Function comprobarUnidadVenta() As String
        Return DesUnidad("Venta")
    End Function

    Private Function comprobarUnidadInterna() As String
        Return DesUnidad("Interna")
    End Function

    ' The unit of the line's material (txtpedventalinea_3), "U" when it has none.
    Private Function DesUnidad(ByVal Uso As String) As String
        Try
            If txtpedventalinea_3.Text = "" Then Return "U"
            Dim con As New DATConSQLServer.ConexionSQLSERVER
            con.AgregarParametro("idMat", CInt(txtpedventalinea_3.Text))
            ' The LEFT JOIN keeps a unit link even when its TipUnidadMedida row is missing. A
            ' non-numeric material box raises in CInt and, like any other error, shows a message
            ' and returns "U".
            Dim dt As DataTable = con.CargarDataTable("SELECT TipUnidadMedida.DesTipUnidadMedida FROM RLMatUdMedida LEFT OUTER JOIN TipUnidadMedida ON RLMatUdMedida.idTipUnidadMedida=TipUnidadMedida.idTipUnidadMedida WHERE " & Uso & "=1 AND idMaterial=@idMat", , NEGGeneralAdvGrid.Grid.tipoAcceso.Empresa)
            If dt.Rows.Count > 0 Then Return dt.Rows(0)(0).ToString
        Catch ex As Exception
            MessageBox.Show(ex.Message, "DesUnidad", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
        Return "U"
    End Function
#End Region

#Region "Carga y búsquedas de cabecera"
    Private Sub PedVenta_F_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The counter check runs first, before the payment-condition description is cleared.
            ComprobarContador()
            ' text_33 shows the description of the payment condition in text_7.
            If text_7.Text = "" Then
                text_33.Text = ""
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub PedVenta_F_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Try
            ' abiertoDesdeBusqueda is reset once any search button has been used on this form.
            If abiertoDesdeBusqueda And Not IsNothing(ultimoBoton) Then
                abiertoDesdeBusqueda = False
            End If
            ' This runs on every activation. Only the first can insert the annex row; later
            ' activations find it and only refresh names.
            UsuarioAutomatico()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "PedVenta_F_General_Activated", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the selected client's payment data into the header: column 0 sets the payment form
    ''' combo, 1 the description, 2 and 3 the text_22 and text_17 percentages, 5 the payment
    ''' condition (0 when null), and 4 the VAT combo. It then loads the default address and rebuilds
    ''' the totals. Nothing happens without a client.
    ''' </summary>
    Private Sub EnlazarDatosCliente()
        Dim dtFormaCondPago As DataTable
        If text_3.Text = "" Then Exit Sub
        dtFormaCondPago = negFichaFinanciero.EnlazarFormaCondicionPago(CInt(text_3.Text))
        If dtFormaCondPago.Rows.Count > 0 Then
            text_8.SelectedValue = dtFormaCondPago.Rows(0).Item(0)
            text_33.Text = dtFormaCondPago.Rows(0).Item(1).ToString
            text_22.Text = dtFormaCondPago.Rows(0).Item(2).ToString
            text_17.Text = dtFormaCondPago.Rows(0).Item(3).ToString
            ' "0" is written first so a client with no payment condition does not inherit the
            ' previous client's one.
            text_7.Text = "0"
            If dtFormaCondPago.Rows(0).Item(5) IsNot DBNull.Value Then
                text_7.Text = dtFormaCondPago.Rows(0).Item(5).ToString
            End If
            text_13.SelectedValue = dtFormaCondPago.Rows(0).Item(4).ToString
        End If
        EnlazarDomicilioPredeterminado()
        CalculoDatosCabecera()
    End Sub

    ' Opens the search for nombretabla over the container that holds the button, as the other record forms do.
    Public Sub LanzarVentanaBusqueda(ByVal nombretabla As String, ByVal boton As ComponentFactory.Krypton.Toolkit.KryptonButton)
        Dim frm As PREHerramientaBuscar.FRMBuscar = Nothing
        ' casoBusqueda records which table is being searched. The window is hosted on
        ' SplitContainer4 for buttons on a splitter panel and on JTab for buttons on a tab page.
        casoBusqueda = nombretabla
        If TypeOf boton.Parent Is System.Windows.Forms.SplitterPanel Then
            frm = New PREHerramientaBuscar.FRMBuscar(nombretabla, SplitContainer4, tablaRel, dtSeguridadUsuarioFicha, idUsuario)
        ElseIf TypeOf boton.Parent Is Janus.Windows.UI.Tab.UITabPage Then
            frm = New PREHerramientaBuscar.FRMBuscar(nombretabla, Me.JTab, tablaRel, dtSeguridadUsuarioFicha, idUsuario)
        End If
        NegGeneral.AbrirVentana(frm, Me, Global.NEGGeneral.General.tipoFormulario.Busqueda)
    End Sub

    Private Sub Busqueda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarCliente.Click, BtnCnPago.Click, BtnBuscarclidomiciliofact.Click, BtnBuscarPry.Click
        Try
            ultimoBoton = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton)
            ' Choosing a new client first clears the header boxes so nothing from the old client
            ' remains; the address search needs a client and stops with a message otherwise.
            If ultimoBoton Is BtnBuscarCliente Then LimpiarCajasCabecera()
            If ultimoBoton Is BtnBuscarclidomiciliofact And text_3.Text = "" Then
                MessageBox.Show("Ha de seleccionar un cliente antes de escoger un domicilio.", "Selección Domicilio", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            LanzarVentanaBusqueda(ultimoBoton.Tag.ToString, ultimoBoton)
            ' The search window is modal: the boxes it filled are followed up here. A new client
            ' brings its payment data and default address.
            Select Case ultimoBoton.Name
                Case "BtnBuscarCliente"
                    EnlazarDatosCliente()
                Case "BtnCnPago"
                    CalculoDatosCabecera()
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Busqueda_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ' The line boxes bound to "prelinea" and "mtrtalla" are filled by the search window.
    Private Sub BusquedaLinea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarPreLinea.Click, BtnBuscarTalla.Click
        Try
            ultimoBoton = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton)
            ' The size button always searches "mtrtalla" whatever its Tag; the other line button
            ' uses the table named in its Tag.
            If ultimoBoton Is BtnBuscarTalla Then
                LanzarVentanaBusqueda("mtrtalla", ultimoBoton)
            Else
                LanzarVentanaBusqueda(ultimoBoton.Tag.ToString, ultimoBoton)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BusquedaLinea_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub CMTalla_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMTalla.ItemClicked
        ' Only the AddCalibreItem entry acts: it opens the calibre form modally, and nothing on
        ' this form is reloaded afterwards.
        If e.ClickedItem.Name = "AddCalibreItem" Then
            Dim frm As New PREFaVenta.frmCalibre()
            frm.ShowDialog(Me)
        End If
    End Sub

    Private Sub BtnBuscarCfgContador_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarCfgContador.Click
        Try
            ' The search lists the counters configured for this form's idCfgCampo. Column 0 (the
            ' counter id) goes to text_20 and column 1 to text_32, and the next number is taken
            ' from that counter.
            Dim frm As New PREHerramientaBuscarAG.frmBuscar(1, "PBuscar_cfgcontador_especifico " & idCfgCampo & ", 'Contador'", "Buscar Contador", tabla.ToString)
            frm.ShowDialog(Me)
            If Not IsNothing(frm.FilaADevolver) Then
                text_20.Text = frm.FilaADevolver.Item(0).ToString
                text_32.Text = frm.FilaADevolver.Item(1).ToString
                text_1.Text = NegFicha.Contador(CInt(text_20.Text), tabla)
                'Esto lo hacemos para generar informe
                NumOficial = text_1.Text
                ' idCfgContador is kept in step with the counter chosen, beside the number in
                ' NumOficial.
                idCfgContador = CInt(text_20.Text)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarCfgContador_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ' Serial numbers tied to the current order line.
    Private Sub Btn_VerNSeries_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_VerNSeries.Click
        Try
            ' The current line id comes from idTablaRel and the line description is passed for
            ' display.
            Dim frm As New PRENSerie.FrmNSerieTrazabilidad("PedVentaLinea", CInt(idTablaRel), txtpedventalinea_5.Text)
            frm.ShowDialog(Me)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Btn_VerNSeries_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub text_1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles text_1.KeyUp
        'Esto lo hacemos para generar informe
        NumOficial = text_1.Text
    End Sub

    Private Sub BtnVerContador_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnVerContador.Click
        ' ContadorActivo records whether the counter description text_32 is in front, so each
        ' click swaps it in front of or behind the boxes it shares space with.
        If ContadorActivo = False Then
            text_32.BringToFront()
            ContadorActivo = True
        Else
            text_32.SendToBack()
            ContadorActivo = False
        End If
    End Sub

    Private Sub text_27_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles text_27.Click
        ' The province picker opens only when text_25 is set to numeric text; column 1 of the
        ' chosen TipProvincia row becomes text_27.
        If text_25.CbTipoTexto = CLPTextBox.TipTexto.Numerico Then
            Dim frm As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Tabla, "TipProvincia", "Seleccione una provincia", tabla.ToString)
            frm.ShowDialog(Me)
            If Not IsNothing(frm.FilaADevolver) Then
                text_27.Text = frm.FilaADevolver(1).ToString
            End If
        End If
    End Sub

    Private Sub BtnFactor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnFactor.Click
        ' Toggles the conversion panel. When it opens, it shows both ratios for the line's
        ' material: with factor 12, 1 internal = 12 sales and 1 sales = 0.0833… internal. The
        ' values are refreshed only on opening.
        If EstadoGBFactor = True Then
            EstadoGBFactor = False
            GBFactor.SendToBack()
            GBFactor.Visible = False
        Else
            EstadoGBFactor = True
            GBFactor.BringToFront()
            GBFactor.Visible = True
            Dim Factor As Double = ObtenerFactor(CInt(Val(txtpedventalinea_3.Text)))
            FactorA_1.Text = 1
            FactorB_1.Text = Factor
            FactorA_2.Text = 1
            FactorB_2.Text = 1 / Factor
        End If
    End Sub

    Private Sub BtnUnidades_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnUnidades.Click
        Try
            Dim dthunidades As DataTable
            Dim IdMat As Integer = -1
            Dim CantPte As Double = 0
            ' Without a material, -1 is passed; without a quantity, 0.
            If txtpedventalinea_3.Text <> "" Then IdMat = CInt(txtpedventalinea_3.Text)
            If txtpedventalinea_6.Text <> "" Then CantPte = CDbl(txtpedventalinea_6.Text)
            Dim Formulario As New PREFaVenta.frmUnidades(IdMat, CantPte)
            Formulario.ShowDialog()
            ' frmUnidades hands its result back through TMPCantVenta, emptied once read.
            dthunidades = NegFicha.EjecutarSelect("SELECT * FROM TMPCantVenta ", Global.NEGGeneral.General.tipoAcceso.Empresa)
            If dthunidades.Rows.Count > 0 Then
                ' Setting C.V. from code does not convert C.I. because the box lacks focus, but
                ' its TextChanged still updates the pending quantity. The temporary row is deleted
                ' only after it has been read and applied.
                txtpedventalinea_6.Text = CDbl(dthunidades.Rows(0)("Cantidad"))
                CalcularDatosLinea()
                NegFicha.EjecutarSQL("DELETE FROM TMPCantVenta ", Global.NEGGeneral.General.tipoAcceso.Empresa)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnUnidades_Click", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Private Sub BtnMasUtilidades_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMasUtilidades.Click
        ' The extra-tools menu opens at the mouse position.
        CMSMasUtilidades.Show(Cursor.Position)
    End Sub

    Private Sub CMSMasUtilidades_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMSMasUtilidades.ItemClicked
        Try
            Select Case e.ClickedItem.Name.ToUpper
                Case "IENVIAREMAIL"
                    ' Email needs a client and a Yes answer. The sender is built with the order
                    ' id, "PedVenta" and the client id, and nothing else is called on it here.
                    If text_3.Text = "" Then
                        MessageBox.Show("El Pedido ha de tener cliente poder utilizar estas herramientas.", "Comprobar Cliente", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    ElseIf MessageBox.Show("¿Desea enviar un email con el pedido al cliente?", "Enviar email", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = System.Windows.Forms.DialogResult.Yes Then
                        Dim enviText As New PREEnviarEmail.PREEnviarEmail(CInt(idTabla), "PedVenta", CInt(text_3.Text))
                    End If
                Case "IASIGNARALLPRY"
                    ' Assigns every line of this order to a project through a modal form, which is
                    ' disposed once closed.
                    Dim frm As New PREAsignacionProyectos.frmAllToPry(CInt(idTabla), "PedVenta", "PedVentaLinea")
                    frm.ShowDialog(Me)
                    frm.Dispose()
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CMSMasUtilidades_ItemClicked", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    'cuando se cliquea en el menu contextual desde los combobox de la ficha,se carga ventana de mantenimiento de la tabla y se recarga el combo
    Private Sub CMCombo_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMCombo.ItemClicked
        Try
            ' The combo is the control that opened the menu. After the table form closes, it is
            ' reloaded from the table named in CbBuscarEntidad using the id<table>/des<table>
            ' column convention; for example, TipPago loads idTipPago and desTipPago.
            Dim combo As CLPComboBox.ComboBoxEx = CType(CType(sender, System.Windows.Forms.ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx)
            Dim nombretabla As String = combo.CbBuscarEntidad
            Select Case e.ClickedItem.Name
                Case "NuevoMenuItem"
                    Dim frm As New PREFormTablaTipo.FormTablaTipo(nombretabla, Me.Width, Me.Height, Me.Top)
                    frm.ShowInTaskbar = False
                    frm.Dock = DockStyle.Fill
                    frm.Owner = Me
                    frm.ShowDialog()
                    frm.Dispose()
                    NegFicha.CargarCombo(nombretabla, "id" & nombretabla, "des" & nombretabla, 0, combo, Global.NEGGeneral.General.tipoConsulta.Normal)
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CMCombo_ItemClicked", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

End Class
