' Opens the search windows, context menus and record buttons of the material form, and fills its
' price fields. Most search handlers build an "EXEC PBuscar_..." script from the current record id
' (idTabla) or from a prerequisite text box. They pass it to FRMBuscar with the tab control and
' the current relation (tablaRel) and show it through NGGeneral.AbrirVentana. Code after that call
' then reads fields such as txtrlmatcli_9, so it depends on what those boxes hold once the window
' call returns. Toolbar and relation handlers branch on tablaRel in upper case, and type, family
' and subfamily must be chosen in that order.
Imports NEGGeneral.General
Imports NEGGeneralAdvGrid.Grid
Imports NEGFichas.Fichas
Imports CLPTextBox
Imports PreFormTablaTipo
Imports PREFormFichaSimple
Imports PREFormTablaAdvGrid
Imports PREHerramientaBuscar
Imports PREMenuMDI
Imports PREFormFichaFinanciero
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.SqlClient
Imports CLPComboBox
Imports PREMessagePersonal
Imports NEGGeneralAdvGrid
Imports System.Drawing.Printing
Imports NEGUpdater
Imports PREFormTabla
Imports PREFormEjecutarAccion
Imports PreAccionMejora
Imports ComponentFactory.Krypton.Toolkit
Imports PREFormTablaAdvGrid.frmTablaAdvGrid
Imports PREGenerarMaterial
Imports PRECopiarMaterial
Imports PREGenerarKitVenta
Imports PREGenerarPartida
Imports PREGestionConsultasAdvGrid
Imports NEGPrilaLin

Partial Public Class Material_F_General
    Inherits PREFormFicha.FormFicha

    'Icono destinado a buscar Proveedores
    Private Sub BtnBuscarProveedor_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim Ofertas As New NEGFichas.Financiero
        Dim DTOferta As New DataTable
        Dim FrmBuscarProveedor As FRMBuscar
        Dim ScriptBuscar As String
        Try
            ' The sender must be a KryptonButton; its upper-cased Name picks the branch. A failed
            ' cast or a non-numeric CInt below is caught and shown as a message.
            Select Case CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Name.ToUpper.ToString
                Case "BTNBUSCARPROVEEDOR"
                    ' A supplier search is only possible once txtrlmatcli_1 holds the numeric
                    ' material-client id used as the procedure argument.
                    If txtrlmatcli_1.Text <> "" Then
                        ScriptBuscar = "EXEC PBuscar_RLMatPro " & CInt(txtrlmatcli_1.Text) & ",'MATERIAL'"
                        FrmBuscarProveedor = New FRMBuscar(ScriptBuscar, "RLMatPro", Me.JTab, Me.tablaRel, Nothing)
                        NGGeneral.AbrirVentana(CType(FrmBuscarProveedor, Form), Me)
                        ' Runs after the search window call; a supplier id in txtrlmatcli_9
                        ' triggers loading that supplier's price and discount for this
                        ' material-client.
                        If txtrlmatcli_9.Text <> "" Then
                            'Botones Actualizar Precio Proveedor
                            DTOferta = Ofertas.PrecioProveedor(CInt(txtrlmatcli_9.Text), CInt(txtrlmatcli_1.Text))
                            ' With no offer rows, txtPrecioProveedor and txtTotalProveedor keep
                            ' their previous values, and the copy into txtrlmatcli_6 below still
                            ' uses the old total.
                            If DTOferta.Rows.Count > 0 Then
                                Dim Precio As Double = CDbl(DTOferta.Rows(0).Item("Precio"))
                                Dim Dto As Double = CDbl(DTOferta.Rows(0).Item("Descuento"))
                                Dim TotalDto As Double
                                Dim Total As Double
                                txtPrecioProveedor.Text = Precio.ToString("#,##0.00")
                                txtrlmatcli_13.Text = Dto.ToString("#,##0.00")

                                ' The discount is a percentage: Precio 200 and Descuento 15 give
                                ' TotalDto 30 and Total 170, shown as "170.00" (1234.5 would show
                                ' as "1,234.50" with culture-dependent separators).
                                TotalDto = Precio * Dto / 100
                                Total = Precio - TotalDto
                                txtTotalProveedor.Text = Total.ToString("#,##0.00")
                            End If
                            ' A value of "-1" in txtrlmatcli_6 is blanked. Any other value is
                            ' replaced by the formatted net supplier total, group separators
                            ' included.
                            If txtrlmatcli_6.Text.ToString = "-1" Then
                                txtrlmatcli_6.Text = ""
                            Else
                                txtrlmatcli_6.Text = txtTotalProveedor.Text
                            End If
                        End If
                    End If
                Case "BTNPROVEEDORTALLER" 'ESPECIFICACION TALLER
                    ' The workshop supplier search is keyed by the material record id and receives
                    ' the relation name in lower case, unlike the other searches.
                    ScriptBuscar = "EXEC PBuscar_proveedortaller " & CStr(idTabla) & ",''"
                    FrmBuscarProveedor = New FRMBuscar(ScriptBuscar, "proveedortaller", Me.JTab, CStr(Me.tablaRel.ToLower), Nothing)
                    NGGeneral.AbrirVentana(CType(FrmBuscarProveedor, Form), Me)
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarProveedor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    'Icono destinado a buscar Proveedores
    Private Sub BusquedaProveedor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnBuscarProveedor_Material.Click
        Dim ScriptBuscar As String
        ' Lists the suppliers of the current material; the button's Tag names the calling form for
        ' FRMBuscar. There is no Try here, so an empty Tag throws to the caller.
        ScriptBuscar = "EXEC PBuscar_promat " & CStr(Me.idTabla) & ",''"
        Dim NombreFormularioLlamador As String
        NombreFormularioLlamador = BtnBuscarProveedor_Material.Tag.ToString
        Dim FrmBuscarTrabajo As New FRMBuscar(ScriptBuscar, NombreFormularioLlamador, Me.JTab, Me.tablaRel, Nothing)
        NGGeneral.AbrirVentana(CType(FrmBuscarTrabajo, Form), Me)
    End Sub


    Private Sub BusquedaCliente_Click(ByVal sender As Object, ByVal e As EventArgs)

        Dim ScriptBuscar As String
        ScriptBuscar = "EXEC PBuscar_climat " & CStr(Me.idTabla) & ",''"
        Dim NombreFormularioLlamador As String
        NombreFormularioLlamador = BtnBuscarCliente.Tag.ToString
        ' The caller name comes from BtnBuscarCliente.Tag, while the script is keyed by the
        ' material record id.
        Dim FrmBuscarTrabajo As New FRMBuscar(ScriptBuscar, NombreFormularioLlamador, Me.JTab, Me.tablaRel, Nothing)
        NGGeneral.AbrirVentana(CType(FrmBuscarTrabajo, Form), Me)
        ' Once a material-client id is present, the price boxes are seeded. The generic cost fills
        ' both the generic price and total, and the generic sale price fills both sale fields, so
        ' each total starts equal to its price.
        If txtrlmatcli_1.Text <> "" Then

            Dim DTCosteMat As New DataTable
            DTCosteMat = PrecioCosteMaterial(idTabla)
            If DTCosteMat.Rows.Count > 0 Then
                txtPrecioGenerico.Text = DTCosteMat.Rows(0).Item(0)
                txtPrecioVenta.Text = NGSQLFinanciero.PrecioMaterialGenerico(CInt(txtrlmatcli_1.Text), "MATERIAL").Rows(0).Item(0)
                txtTotalGenerico.Text = DTCosteMat.Rows(0).Item(0)
                txtTotalVenta.Text = NGSQLFinanciero.PrecioMaterialGenerico(CInt(txtrlmatcli_1.Text), "MATERIAL").Rows(0).Item(0)
            End If
        End If

        ' The price-source radio buttons are enabled even when no client was chosen.
        EstadoRadioButton(True)
    End Sub

    ''' <summary>
    ''' Stores the table name in casoBusqueda, which is shared with the rest of the form, before the
    ''' window opens. The constructor depends on the button's container: a SplitterPanel targets
    ''' SplitContainer2 and passes True, a tab page targets JTab.
    ''' </summary>
    Public Sub LanzarVentanaBusqueda(ByVal nombretabla As String, ByVal boton As ComponentFactory.Krypton.Toolkit.KryptonButton)
        Me.casoBusqueda = nombretabla
        Dim FrmBuscarTrabajo As FRMBuscar
        If TypeOf boton.Parent Is SplitterPanel Then
            FrmBuscarTrabajo = New FRMBuscar(nombretabla, Me.SplitContainer2, Me.tablaRel, Me.dtSeguridadUsuarioFicha, idUsuario, True, 0, Nothing)
        ElseIf TypeOf boton.Parent Is Janus.Windows.UI.Tab.UITabPage Then
            FrmBuscarTrabajo = New FRMBuscar(nombretabla, Me.JTab, Me.tablaRel, Me.dtSeguridadUsuarioFicha, idUsuario, 0, Nothing)
        Else
            ' For any other parent, AbrirVentana receives Nothing.
            FrmBuscarTrabajo = Nothing
        End If

        NGGeneral.AbrirVentana(CType(FrmBuscarTrabajo, Form), Me)
    End Sub

    Private Sub BusquedaMaterialAlternativo_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim ScriptBuscar As String
        ' Alternative-material search, keyed by the current material id; the caller name comes
        ' from BtnBuscarMaterial.Tag.
        ScriptBuscar = "EXEC PBuscar_matalternativo  " & CStr(Me.idTabla) & ",''"
        Dim NombreFormularioLlamador As String
        NombreFormularioLlamador = BtnBuscarMaterial.Tag.ToString
        Dim FrmBuscarTrabajo As New FRMBuscar(ScriptBuscar, NombreFormularioLlamador, Me.JTab, Me.tablaRel, Nothing)
        NGGeneral.AbrirVentana(CType(FrmBuscarTrabajo, Form), Me)
    End Sub

    Private Sub BtnMrpFamilia_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim FrmBuscarFamilia As FRMBuscar
        Dim DTFamilia As DataTable
        Dim ScriptBuscar As String
        ' A family can only be chosen under a material type, so an empty txtmatanexo_2 stops here
        ' with a message.
        If txtmatanexo_2.Text = "" Then
            MessageBox.Show("Antes de escoger la Familia de Material debes escoger el Tipo de Material", "Familia Material", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            DTFamilia = New DataTable
            ' Checks that the type has families before opening the search, so the user gets a
            ' specific message instead of an empty list.
            DTFamilia = NGSQL.EjecutarSelect(" SELECT * FROM MtrFamilia  WHERE (idMtrTipo = " & CInt(txtmatanexo_2.Text) & ")")
            If DTFamilia.Rows.Count <= 0 Then
                MessageBox.Show("Este Tipo de Material no tiene ninguna familia de material dada de alta", "Comprobar Familia Material", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                ScriptBuscar = "EXEC PBuscar_mtrfamilia " & CInt(txtmatanexo_2.Text) & ",''"
                FrmBuscarFamilia = New FRMBuscar(ScriptBuscar, BtnMrpFamilia.Tag.ToString, Me.JTab, Me.tablaRel, Nothing)
                NGGeneral.AbrirVentana(CType(FrmBuscarFamilia, Form), Me)
            End If
            ' Runs whenever a type is set, even when the type has no families and no search window
            ' opened.
            CambiarTipoFamiliaMaterial()
        End If
    End Sub

    Private Sub BtnSubFamilia_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim FrmBuscarSubFamilia As FRMBuscar
        Dim DTSubFamilia As DataTable
        Dim ScriptBuscar As String
        ' A subfamily needs a family in txtmatanexo_3, just as a family needs a type.
        If txtmatanexo_3.Text = "" Then
            MessageBox.Show("Antes de escoger la SubFamilia del Material debés escoger la Familia del Material", "SubFamilia Material", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            DTSubFamilia = New DataTable
            ' Checks that the family has subfamilies before opening the search, and shows a
            ' message when it has none.
            DTSubFamilia = NGSQL.EjecutarSelect(" SELECT * FROM SubFamilia  WHERE ( idMtrFamilia = " & CInt(txtmatanexo_3.Text) & ")")
            If DTSubFamilia.Rows.Count <= 0 Then
                MessageBox.Show("Esta Familia de Material no tiene ninguna SubFamilia dada de Alta", "Comprobar SubFamilia", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                ScriptBuscar = "EXEC PBuscar_subfamilia " & CInt(txtmatanexo_3.Text) & ",''"
                FrmBuscarSubFamilia = New FRMBuscar(ScriptBuscar, BtnSubFamilia.Tag.ToString, Me.JTab, Me.tablaRel, Nothing)
                NGGeneral.AbrirVentana(CType(FrmBuscarSubFamilia, Form), Me)
            End If
        End If
    End Sub

    Private Sub BtnBusqueda_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Changing the material type first clears the family fields, so a family or subfamily
        ' chosen under the previous type is not kept.
        Select Case CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Name.ToUpper.ToString
            Case "BTNMTRTIPO"
                LimpiarFamiliaMaterial()
        End Select
        ' ultimoBoton is recorded before the window opens, and the button's Tag supplies the table
        ' name for LanzarVentanaBusqueda.
        ultimoBoton = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton)
        LanzarVentanaBusqueda(CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString, CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton))
        Select Case CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Name.ToUpper.ToString
            Case "BTNMTRTIPO"
                ' After the type search returns, the header checks are bound to the chosen type
                ' id; with no type chosen the step is skipped.
                If txtmatanexo_2.Text <> "" Then Enlazar_CheckCabecera(CInt(txtmatanexo_2.Text))
        End Select
    End Sub

    Private Sub BtnBuscarAlmacen_Material_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnBuscarAlmacen_Material.Click
        Try
            Dim FrmBuscarAlmacen As FRMBuscar
            ' Warehouse search for the current material; any failure is shown as a message instead
            ' of being thrown.
            Dim ScriptBuscar As String = "EXEC PBuscar_almmat " & CStr(Me.idTabla) & ",''"
            FrmBuscarAlmacen = New FRMBuscar(ScriptBuscar, BtnBuscarAlmacen_Material.Tag.ToString, Me.JTab, Me.tablaRel, Nothing)
            NGGeneral.AbrirVentana(CType(FrmBuscarAlmacen, Form), Me)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarAlmacen_Material", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub TBtnAceptar_Click2(ByVal sender As Object, ByVal e As EventArgs) Handles TBtnAceptar.Click
        ' A form opened from the list finds that list form by the table name derived from this
        ' form's Name and refreshes its grid. A form opened from a search returns to the form that
        ' called it. The form closes in either case.
        If Not abiertoDesdeBusqueda Then
            CType(My.Application.OpenForms(NGGeneral.DameNombres(Me.Name, tipNombre.nombreTabla)), PREFormTablaAdvGrid.frmTabla).RefrescarGridDesdeFicha()
        Else
            AbrirFormularioLLamadorBusqueda()
        End If
        Me.Close()
    End Sub

    Private Sub TBtnCerrar_Click2(ByVal sender As Object, ByVal e As EventArgs) Handles TBtnCerrar.Click
        ' Closing without saving only needs to return to the calling form when the form was opened
        ' from a search.
        If abiertoDesdeBusqueda Then
            AbrirFormularioLLamadorBusqueda()
        End If
        Me.Close()
    End Sub

    'Propiedad del Boton Editar --Sustituye a la de Nuevo Boton.
    ' 24-05-2013 -- Este botón se pulsa para mostrar datos que se van a modificar.
    Private Sub TBtnEditar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnEditar.Click

        ' For RLMATCLI, re-enables the increment boxes and radio buttons that btnAceptar disables,
        ' so the price source can be changed again. MATETIQUETAS becomes view-only: the new and
        ' accept buttons are hidden and cancel reads "Cerrar". Other relations are left unchanged.
        Select Case Me.tablaRel.ToUpper
            Case "RLMATCLI"
                '--------- PARA PODER VOLVER ATRAS CUANDO TRABAJO Y ESTADOS DE PRECIOS
                Me.tIncGenerico.Enabled = True
                Me.tIncProveedor.Enabled = True
                Me.tIncVenta.Enabled = True
                EstadoRadioButton(True)

            Case "MATETIQUETAS"
                Me.btnNuevaRela.Visible = False
                Me.btnAceptar.Visible = False
                Me.btnCancelar.Text = "Cerrar"
            Case Else

        End Select


    End Sub

    ''Propiedad del Boton Nuevo
    ' 24-05-2013 -- Este botón se pulsa cuando vas a crear un nuevo Registro 
    '   En vez de un nuevo Registro lo que hace es limpiar datos para una o varias relaciones ya cargadas.
    Private Sub TBtnNuevo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TBtnNuevo.Click
        Dim DtCosteMaterial As New DataTable
        Dim DTAlmacen As New DataTable
        Select Case tablaRel.ToUpper
            Case "MATIDIOMA"
                ' For a new translation, the text defaults to text_1 and the language combo to
                ' value 0 labelled "ESPAÑOL".
                txtmatidioma_3.Text = text_1.Text.ToString
                With cmbmatidioma_2
                    .SelectedValue = 0
                    .Text = "ESPAÑOL"
                End With
            Case "RLMATPRO"
                ' The supplier cost is prefilled from the material's cost only when the first cell
                ' is present and not DBNull.
                DtCosteMaterial = PrecioCosteMaterial(idTabla)

                If DtCosteMaterial.Rows.Count > 0 Then
                    If DtCosteMaterial.Rows(0).Item(0) IsNot DBNull.Value Then
                        Me.txtrlmatpro_3.Text = CDbl(DtCosteMaterial.Rows(0).Item(0))
                    End If
                End If
            Case "MATANEXO"
                StockMaterial()
            Case "RLMATCLI"
                ' Here the initial price state is set up before txtrlmatcli_6 is filled with the
                ' sale price; btnNuevaRela does the same two steps in the opposite order.
                AsignarYEstadoPrecioInicial()

                DtCosteMaterial = PrecioVentaMaterial(idTabla)

                If DtCosteMaterial.Rows.Count > 0 Then
                    If DtCosteMaterial.Rows(0).Item(0) IsNot DBNull.Value Then
                        txtrlmatcli_6.Text = CDbl(DtCosteMaterial.Rows(0).Item(0))
                    End If
                End If

            Case "MATALMACEN"

                ' The default-warehouse check depends on how many warehouse rows the material has:
                ' exactly one ticks it, more than one clears it, and zero leaves it as it was.
                DTAlmacen = ComprobarNumFilas("MATALMACEN", Me.tabla)
                If DTAlmacen.Rows.Count = 1 Then
                    chkmatalmacen_5.Checked = True
                ElseIf DTAlmacen.Rows.Count > 1 Then
                    chkmatalmacen_5.Checked = False
                End If
            Case "MATPARTIDA"
                ' A new batch rebinds both the size/colour list and the material-type list.
                Enlazar_MatPartidas("talla_color")
                Enlazar_MatPartidas("mtrtipo")
            Case Else

        End Select

        DtCosteMaterial.Columns.Clear()

    End Sub

    Private Sub cmbmatidioma_2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' A first column of 0 in the selected item marks the default language; choosing it copies
        ' the text from text_1 and pins the value at 0. The handler has no Handles clause, so it
        ' is attached elsewhere.
        If Me.cmbmatidioma_2.SelectedItem(0) = 0 Then
            Me.txtmatidioma_3.Text = Me.text_1.Text.ToString
            Me.cmbmatidioma_2.SelectedValue = 0
        End If
    End Sub

    Private Sub cmbmatanexo_14_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbmatanexo_11.SelectedIndexChanged
        ' A selection change in cmbmatanexo_11 recalculates the VAT-inclusive price for
        ' TXTMATANEXO_10.
        CalculoPrecioIva("TXTMATANEXO_10")
    End Sub


    Private Sub CMCombo_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMCombo.ItemClicked

        Dim comboADevolver As New ComboBoxEx
        ' The source control must be a ComboBoxEx, and its CbBuscarEntidad names the table. The id
        ' and description columns are built by prefixing "id" and "des", so a table "Talla" gives
        ' "idTalla" and "desTalla". The local idTabla hides the form's field of the same name.
        Dim tablaDestino As String = CType(CType(sender, System.Windows.Forms.ContextMenuStrip).SourceControl(), ComboBoxEx).CbBuscarEntidad
        Dim idTabla As String = "id" & tablaDestino
        Dim desTabla As String = "des" & tablaDestino
        comboADevolver = CType(CType(sender, System.Windows.Forms.ContextMenuStrip).SourceControl(), ComboBoxEx)
        Dim ScriptFamilia As String = "SELECT * " & _
                                 " FROM " & tablaDestino & ""
        Select Case e.ClickedItem.Name
            Case "NuevoMenuItem"
                ' The new-entry form is modal, so the combo reload below only runs after it closes
                ' and can then show the entries just added.
                Dim FrmNuevaTabla As New FormTablaTipo(tablaDestino, Me.Width, Me.Height, Me.Top)
                FrmNuevaTabla.ShowInTaskbar = False
                FrmNuevaTabla.Dock = DockStyle.Fill
                FrmNuevaTabla.Owner = Me
                FrmNuevaTabla.NomFormularioLlamador = Me.Name
                FrmNuevaTabla.ShowDialog()
                NGFichas.CargarCombo(tablaDestino, idTabla, desTabla, 0, comboADevolver, tipoConsulta.consultaNormal)
        End Select

    End Sub

    'Propiedad del Boton Nuevo
    Private Sub CMTHerramientaBuscar_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)
        Dim tablaDestino, idTabla, desTabla As String
        ' The table comes from BtnTalla.Tag whichever control opened the menu. No combo is
        ' reloaded after the modal form closes.
        tablaDestino = Me.BtnTalla.Tag.ToString
        idTabla = "id" & tablaDestino
        desTabla = "des" & tablaDestino
        Select Case e.ClickedItem.Name
            Case "CMTNuevo"
                Dim FrmNuevaTabla As New FormTablaTipo(tablaDestino, Me.Width, Me.Height, Me.Top)
                FrmNuevaTabla.ShowInTaskbar = False
                FrmNuevaTabla.Dock = DockStyle.Fill
                FrmNuevaTabla.Owner = Me
                FrmNuevaTabla.NomFormularioLlamador = Me.Name
                FrmNuevaTabla.ShowDialog()
        End Select
    End Sub


    Private Sub TDBGridBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TDBGridBTN.Click

        Dim DtTablas As New DataTable

        Try

            ' A tab whose Tag is -1 hides the detail panel; any other Tag value shows it.
            If CInt(JTab.TabPages(Me.tablaRel).Tag) = -1 Then
                SplitContainer3.Panel2Collapsed = True
            Else
                SplitContainer3.Panel2Collapsed = False
            End If

            ' The first column of the current button-grid row names the relation.
            ' matcaracteristicas enables the characteristics button only when
            ' FilasMarCaracteristicas returns rows; with zero rows the button keeps its current
            ' state.
            If TDBGridBTN.Columns(0).CellText(TDBGridBTN.Row) = "matcaracteristicas" Then
                DtTablas = FilasMarCaracteristicas()
                If DtTablas.Rows.Count > 0 Then
                    BtnCaracteristicasMaterial.Enabled = True
                End If
            Else
                BtnCaracteristicasMaterial.Enabled = False
            End If


            If TDBGridBTN.Columns(0).CellText(TDBGridBTN.Row) = "matestructura" Then

                ' For the structure relation, the text_7 checkbox decides whether the detail panel
                ' and the New button are available.
                If text_7.Checked = False Then
                    SplitContainer3.Panel2Collapsed = True
                    TBtnNuevo.Enabled = False
                Else
                    SplitContainer3.Panel2Collapsed = False
                    TBtnNuevo.Enabled = True
                End If


            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TDBGridBTN_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub TDBGridBTN_RowColChange(ByVal sender As System.Object, ByVal e As C1.Win.C1TrueDBGrid.RowColChangeEventArgs) Handles TDBGridBTN.RowColChange
        ' Every row or column change locks TDBGrid1 against editing before the relation-specific
        ' reload runs.
        TDBGrid1.AllowUpdate = False

        If Me.tablaRel.ToUpper = "RLMATCLI" Then
            ' RLMATCLI reloads the price fields of the selected row, and MATANEXO rechecks the VAT
            ' data for the current material.
            RecuperarDatosPrecios()
        ElseIf Me.tablaRel.ToUpper = "MATANEXO" Then
            ComprobarDatosTabla(idTabla, "IVA_ANEXO")
        End If

    End Sub


    ' 24-05-2013 -- Este botón se pulsa para validar los datos de lo que se va a cargar
    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Select Case tablaRel.ToUpper
            Case "MATALMACEN"
                ' Confirms a warehouse relation; the default-warehouse routine only runs when the
                ' default check is ticked.
                If chkmatalmacen_5.Checked = True Then
                    AlmacenPredeterminado()
                End If
            Case "RLMATCLI"
                ' Copies the chosen price source into txtrlmatcli_11 and its increment into
                ' txtrlmatcli_12. The supplier price goes through CDbl, so "1,234.50" is parsed
                ' under the current culture. With no radio checked, both fields keep their values.
                If RbtnGenerico.Checked = True Then
                    txtrlmatcli_11.Text = txtPrecioGenerico.Text
                    txtrlmatcli_12.Text = tIncGenerico.Text
                ElseIf RbtnProveedor.Checked = True Then
                    txtrlmatcli_11.Text = CDbl(txtPrecioProveedor.Text)
                    txtrlmatcli_12.Text = tIncProveedor.Text
                ElseIf RbtnVenta.Checked = True Then
                    txtrlmatcli_11.Text = txtPrecioVenta.Text
                    txtrlmatcli_12.Text = tIncVenta.Text
                End If
                ' Locks the increments and radio buttons until TBtnEditar re-enables them, then
                ' refreshes the grid.
                tIncGenerico.Enabled = False
                tIncProveedor.Enabled = False
                tIncVenta.Enabled = False
                EstadoRadioButton(False)
                RefrescarGrid()

        End Select
    End Sub

    Private Sub btnNuevaRela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevaRela.Click

        ' Takes the same steps as TBtnNuevo, with two differences: there is no MATANEXO case, and
        ' RLMATCLI also enables the price-source radio buttons.
        Dim DTCosteMaterial As New DataTable
        Dim DTAlmacen As New DataTable
        Select Case tablaRel.ToUpper
            Case "MATIDIOMA"
                txtmatidioma_3.Text = text_1.Text.ToString
                cmbmatidioma_2.SelectedValue = 0
                cmbmatidioma_2.Text = "ESPAÑOL"
            Case "RLMATPRO"
                DTCosteMaterial = PrecioCosteMaterial(idTabla)

                If DTCosteMaterial.Rows.Count > 0 Then
                    If DTCosteMaterial.Rows(0).Item(0) IsNot DBNull.Value Then
                        Me.txtrlmatpro_3.Text = CDbl(DTCosteMaterial.Rows(0).Item(0))
                    End If
                End If
            Case "RLMATCLI"
                ' The sale price is written into txtrlmatcli_6 before AsignarYEstadoPrecioInicial
                ' runs, so that routine sees the prefilled value.
                DTCosteMaterial = PrecioVentaMaterial(idTabla)

                If DTCosteMaterial.Rows.Count > 0 Then
                    If DTCosteMaterial.Rows(0).Item(0) IsNot DBNull.Value Then
                        Me.txtrlmatcli_6.Text = CDbl(DTCosteMaterial.Rows(0).Item(0))
                    End If
                End If
                AsignarYEstadoPrecioInicial()
                EstadoRadioButton(True)
            Case "MATALMACEN"
                ' Uses the same rule as TBtnNuevo: one warehouse row ticks the default check,
                ' several clear it, and none leave it unchanged.
                DTAlmacen = ComprobarNumFilas("MATALMACEN", Me.tabla)
                If DTAlmacen.Rows.Count = 1 Then
                    chkmatalmacen_5.Checked = True
                ElseIf DTAlmacen.Rows.Count > 1 Then
                    chkmatalmacen_5.Checked = False
                End If
            Case "MATPARTIDA"
                Enlazar_MatPartidas("talla_color")
                Enlazar_MatPartidas("mtrtipo")
        End Select
        DTCosteMaterial.Columns.Clear()

    End Sub


End Class
