' Event handlers for the material form: toolbar buttons, the relation list grid TDBGridBTN, the
' detail grid TDBGrid1, combo context menus and barcode generation. Most handlers branch on
' tablaRel upper-cased, the related-table name that also keys a page in JTab, so one button
' behaves differently for each relation. For RLMATCLI the price controls form a cycle: Nuevo,
' Editar or a double click enable the increment boxes and radio buttons, and btnAceptar or
' btnCancelar disable them again. idTabla is the current material's key and is concatenated into
' every query and stored procedure call made here.
Imports CrystalDecisions.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine
Imports PREFormFicha
Imports PREFormTablaAdvGrid.FormTablaAdv
Imports NEGFichas.NegFichas
Imports PREHerramientaBuscar.PMResultadoDePuntos
Imports PREHerramientaBuscarAG
Imports PREFormTablaTipo.FormTablaTipo

Partial Public Class Material_F_General
    Inherits FormFicha

    ''' <summary>
    ''' Opens a modal search that runs the PBuscar_almmat procedure for the current material, with
    ''' an empty string as its second argument. When the dialog returns a row, column 0 goes to
    ''' txtmatalmacen_2 and column 1 to almacen_1. When no row is returned, both boxes keep their
    ''' values. Any exception is shown in an information box rather than propagated.
    ''' </summary>
    Private Sub BtnBuscarAlmacen_Material_Click(sender As Object, e As EventArgs) Handles BtnBuscarAlmacen_Material.Click
        Try
            Dim f1 As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.SPDevuelveDataTable, "PBuscar_almmat " & idTabla & ",''", "Buscar Almacen", "Material")
            f1.ShowDialog(Me)
            If Not (IsNothing(f1.FilaADevolver)) Then
                txtmatalmacen_2.Text = f1.FilaADevolver(0).ToString
                almacen_1.Text = f1.FilaADevolver(1).ToString
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarAlmacen_Material", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Aceptar and Cerrar share this handler, so comprobarUds runs before the form closes in both
    ''' cases.
    ''' </summary>
    Private Sub TBtnAceptar_Click2(sender As Object, e As EventArgs) Handles TBtnAceptar.Click, TBtnCerrar.Click
        Call comprobarUds()

        Me.Close()
    End Sub

    ''' <summary>
    ''' Prefills the editor for a new row of the active relation. Relations with no Case here get no
    ''' prefill.
    ''' </summary>
    Private Sub TBtnNuevo_Click(sender As Object, e As EventArgs) Handles TBtnNuevo.Click
        Dim dt As New DataTable
        Dim dt1 As New DataTable
        Select Case tablaRel.ToUpper
            Case "MATIDIOMA"
                ' The translation text starts as a copy of text_1, and the language combo is set
                ' to value 0 with the text ESPAÑOL.
                txtmatidioma_3.Text = text_1.Text.ToString
                With cmbmatidioma_2
                    .SelectedValue = 0
                    .Text = "ESPAÑOL"
                End With
            Case "RLMATPRO"
                ' The cost price comes from the first cell of the table PrecioCosteMaterial
                ' returns. An empty table or a DBNull cell leaves txtrlmatpro_3 unchanged.
                dt = PrecioCosteMaterial(idTabla)
                If dt.Rows.Count > 0 Then
                    If dt.Rows(0).Item(0) IsNot System.DBNull.Value Then
                        txtrlmatpro_3.Text = CDbl(dt.Rows(0).Item(0)).ToString
                    End If
                End If
            Case "MATANEXO"
                Call StockMaterial()

            Case "RLMATCLI"
                ' Initial price state is set before the sale price is loaded, which is the reverse
                ' of the order used in btnNuevaRela.
                Call AsignarYEstadoPrecioInicial()
                dt = PrecioVentaMaterial(idTabla)
                If dt.Rows.Count > 0 Then
                    If dt.Rows(0).Item(0) IsNot System.DBNull.Value Then
                        txtrlmatcli_6.Text = CDbl(dt.Rows(0).Item(0)).ToString
                    End If
                End If
            Case "MATALMACEN"
                ' Exactly one returned row ticks chkmatalmacen_5, and more than one clears it.
                ' Zero rows leaves the box as it was.
                dt1 = ComprobarNumFilas("MATALMACEN", tabla)
                If dt1.Rows.Count = 1 Then
                    chkmatalmacen_5.Checked = True
                ElseIf dt1.Rows.Count > 1 Then
                    chkmatalmacen_5.Checked = False
                End If
            Case "MATPARTIDA"
                Enlazar_MatPartidas("talla_color")
                Enlazar_MatPartidas("mtrtipo")
            Case "MATETIQUETAS"
                EntrarEtiquetas()
            Case "RLMATUDMEDIDA"
                ComprobacionGestiones("NUEVO")
        End Select

        ' dt is the table returned by the price query for RLMATPRO and RLMATCLI, and a fresh empty
        ' table otherwise.
        dt.Columns.Clear()
    End Sub

    ''' <summary>
    ''' Editing an RLMATCLI row unlocks the three increment boxes and the radio buttons, which
    ''' btnAceptar and btnCancelar lock again.
    ''' </summary>
    Private Sub TBtnEditar_Click(sender As Object, e As EventArgs) Handles TBtnEditar.Click
        Select Case tablaRel.ToUpper
            Case "RLMATCLI"
                tIncGenerico.Enabled = True
                tIncProveedor.Enabled = True
                tIncVenta.Enabled = True
                Call EstadoRadioButton(True)
            Case "MATETIQUETAS"
                EntrarEtiquetas()
            Case "RLMATUDMEDIDA"
                ComprobacionGestiones("EDITAR")

        End Select
    End Sub

    ''' <summary>
    ''' Late-bound: SelectedItem must be indexable, because its first field is compared with 0, the
    ''' value TBtnNuevo gives to ESPAÑOL. When that value is chosen, the translation text is reset
    ''' to text_1.
    ''' </summary>
    Private Sub cmbmatidioma_2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbmatidioma_2.SelectedIndexChanged
        'comprobar idioma
        Dim selected As Object = cmbmatidioma_2.SelectedItem

        If selected(0) = 0 Then
            txtmatidioma_3.Text = text_1.Text.ToString
            cmbmatidioma_2.SelectedValue = 0
        End If

    End Sub

    ''' <summary>
    ''' Any change of the IVA combo cmbmatanexo_8 recomputes the price, keyed by the name
    ''' TXTMATANEXO_10.
    ''' </summary>
    Private Sub cmbmatanexo_14_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbmatanexo_8.SelectedIndexChanged
        Call CalculoPrecioIva("TXTMATANEXO_10")
    End Sub

    ''' <summary>
    ''' Shared by every ComboBoxEx that uses CMCombo. SourceControl is the combo that opened the
    ''' menu, and its CbBuscarEntidad gives both the table to edit and the column names, e.g. a
    ''' value of X gives idX and desX.
    ''' </summary>
    Private Sub CMCombo_ItemClicked(sender As Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMCombo.ItemClicked

        Dim entidad As String
        Dim combo As New CLPComboBox.ComboBoxEx
        Dim frs, id, des As String

        frs = CType(CType(sender, System.Windows.Forms.ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx).CbBuscarEntidad
        id = ("id" & frs)
        des = ("des" & frs)
        combo = CType(CType(sender, System.Windows.Forms.ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx)
        entidad = "SELECT *  FROM " & frs & ""

        Select Case e.ClickedItem.Name

            'NUEVO
            Case "NuevoMenuItem"
                ' The type table editor is modal. The combo is reloaded only after it closes, so
                ' rows added there appear in the list straight away.
                Dim formde As New PREFormTablaTipo.FormTablaTipo(frs, Me.Width, Me.Height, Me.Top)
                With formde
                    .ShowInTaskbar = False
                    .Dock = System.Windows.Forms.DockStyle.Fill
                    .Owner = Me
                    .ShowDialog()
                End With
                formde.Dispose()
                Call NegFichas.CargarCombo(frs, id, des, 0, combo)
                Exit Select

        End Select
    End Sub

    ''' <summary>
    ''' The table to edit is read from BtnTalla.Tag, so the Tag must be set before this menu is
    ''' used; a Nothing Tag throws on ToString. Unlike CMCombo, nothing is reloaded after the editor
    ''' closes.
    ''' </summary>
    Private Sub CMTHerramientaBuscar_ItemClicked(sender As Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMTHerramientaBuscar.ItemClicked

        Dim frs, id, des As String

        frs = BtnTalla.Tag.ToString

        id = ("id" & frs)
        des = ("des" & frs)

        Select Case e.ClickedItem.Name

            'NUEVO
            Case "CMTNuevo"
                Dim formde As New PREFormTablaTipo.FormTablaTipo(frs, Me.Width, Me.Height, Me.Top)
                With formde
                    .ShowInTaskbar = False
                    .Dock = System.Windows.Forms.DockStyle.Fill
                    .Owner = Me
                    .ShowDialog()
                End With
                formde.Dispose()
                Exit Select

        End Select
    End Sub


    ''' <summary>
    ''' Runs when a relation is clicked in TDBGridBTN. The order matters: the Tag-based panel
    ''' collapse is applied first, and the matestructura branch below may then override it.
    ''' </summary>
    Private Sub TDBGridBTN_Click(sender As Object, e As EventArgs) Handles TDBGridBTN.Click
        Dim dtStructura As New DataTable
        Try
            ' A Tag of -1 on the relation's tab page hides the editor panel.
            If CInt(JTab.TabPages(tablaRel).Tag) = -1 Then
                SplitContainer3.Panel2Collapsed = True
            Else
                SplitContainer3.Panel2Collapsed = False
            End If


            ' The characteristics button is enabled only for matcaracteristicas when
            ' FilasMarCaracteristicas returns rows. With zero rows the button keeps its previous
            ' state.
            If TDBGridBTN.Columns(0).CellText(TDBGridBTN.Row) = "matcaracteristicas" Then
                dtStructura = FilasMarCaracteristicas()
                If dtStructura.Rows.Count > 0 Then
                    BtnCaracteristicasMaterial.Enabled = True
                End If
            Else
                BtnCaracteristicasMaterial.Enabled = False
            End If

            If TDBGridBTN.Columns(0).CellText(TDBGridBTN.Row) = "matestructura" Then

                ' For matestructura, the text_7 checkbox alone decides both the panel's visibility
                ' and whether Nuevo is available.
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
    ''' <summary>
    ''' Moving in the relation list always makes TDBGrid1 read-only, then reloads prices for
    ''' RLMATCLI or the IVA label state for MATANEXO.
    ''' </summary>
    Private Sub TDBGridBTN_RowColChange(sender As Object, e As C1.Win.C1TrueDBGrid.RowColChangeEventArgs) Handles TDBGridBTN.RowColChange
        TDBGrid1.AllowUpdate = False

        If tablaRel.ToUpper = "RLMATCLI" Then
            Call RecuperarDatosPrecios()
        ElseIf tablaRel.ToUpper = "MATANEXO" Then
            Call ComprobarDatosTabla(idTabla, "IVA_ANEXO")
        End If
    End Sub

    ''' <summary>
    ''' Commits the editor for the active relation.
    ''' </summary>
    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        Select Case tablaRel.ToUpper
            Case "MATALMACEN"
                If chkmatalmacen_5.Checked = True Then
                    Call AlmacenPredeterminado()
                End If

            Case "RLMATCLI"
                ' txtrlmatcli_11 and txtrlmatcli_12 take the price and increment of whichever
                ' radio button is checked. If none is checked, both keep their values.
                If RbtnGenerico.Checked = True Then
                    txtrlmatcli_11.Text = txtPrecioGenerico.Text
                    txtrlmatcli_12.Text = tIncGenerico.Text
                ElseIf RbtnProveedor.Checked = True Then
                    ' The supplier price is normalised through CDbl only when numeric. Otherwise
                    ' txtrlmatcli_11 keeps its previous value, while the increment is still
                    ' copied.
                    If IsNumeric(txtPrecioProveedor.Text) Then txtrlmatcli_11.Text = CDbl(txtPrecioProveedor.Text).ToString
                    txtrlmatcli_12.Text = tIncProveedor.Text
                ElseIf RbtnVenta.Checked = True Then
                    txtrlmatcli_11.Text = txtPrecioVenta.Text
                    txtrlmatcli_12.Text = tIncVenta.Text
                End If
                tIncGenerico.Enabled = False
                tIncProveedor.Enabled = False
                tIncVenta.Enabled = False
                Call EstadoRadioButton(False)
                ' Controls are locked before the grid refresh, so the grid is reloaded with the
                ' editor already closed.
                Call RefrescarGrid()
        End Select
    End Sub
    ''' <summary>
    ''' Same prefill as TBtnNuevo for a subset of relations. MATANEXO, MATETIQUETAS and
    ''' RLMATUDMEDIDA are not handled here.
    ''' </summary>
    Private Sub btnNuevaRela_Click(sender As Object, e As EventArgs) Handles btnNuevaRela.Click
        Dim dt As New DataTable
        Dim dt1 As New DataTable
        Select Case tablaRel.ToUpper
            Case "MATIDIOMA"
                txtmatidioma_3.Text = text_1.Text.ToString
                cmbmatidioma_2.SelectedValue = 0
                cmbmatidioma_2.Text = "ESPAÑOL"
            Case "RLMATPRO"
                dt = PrecioCosteMaterial(idTabla)
                If dt.Rows.Count > 0 Then
                    If dt.Rows(0).Item(0) IsNot System.DBNull.Value Then
                        ' Decimals are kept with CDbl, as in TBtnNuevo.
                        txtrlmatpro_3.Text = CDbl(dt.Rows(0).Item(0)).ToString
                    End If
                End If
            Case "RLMATCLI"
                dt = PrecioVentaMaterial(idTabla)
                If dt.Rows.Count > 0 Then
                    If dt.Rows(0).Item(0) IsNot System.DBNull.Value Then
                        txtrlmatcli_6.Text = CDbl(dt.Rows(0).Item(0)).ToString
                    End If
                End If
                ' For RLMATCLI the sale price is loaded first, then initial price state is
                ' assigned and the radio buttons are enabled.
                Call AsignarYEstadoPrecioInicial()
                EstadoRadioButton(True)
            Case "MATALMACEN"
                dt1 = ComprobarNumFilas("MATALMACEN", tabla)
                If dt1.Rows.Count = 1 Then
                    chkmatalmacen_5.Checked = True
                ElseIf dt1.Rows.Count > 1 Then
                    chkmatalmacen_5.Checked = False
                End If

            Case "MATPARTIDA"
                Enlazar_MatPartidas("talla_color")
                Enlazar_MatPartidas("mtrtipo")

        End Select

        dt.Columns.Clear()
    End Sub

    ''' <summary>
    ''' Reverts editor state without saving.
    ''' </summary>
    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Select Case tablaRel.ToUpper
            Case "RLMATCLI"
                Call EstadoOcultoCajasPrecio()
                Call EstadoRadioButton(False)
            Case "MATETIQUETAS"
                ' All 21 label-position buttons, three per row across seven rows, return to the
                ' Standalone style, and the start and end label fields are cleared.
                btnEt11.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
                btnEt12.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
                btnEt13.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
                btnEt21.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
                btnEt22.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
                btnEt23.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
                btnEt31.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
                btnEt32.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
                btnEt33.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
                btnEt41.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
                btnEt42.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
                btnEt43.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
                btnEt51.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
                btnEt52.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
                btnEt53.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
                btnEt61.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
                btnEt62.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
                btnEt63.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
                btnEt71.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
                btnEt72.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
                btnEt73.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
                TxtIniEti.Text = ""
                TxtFinEti.Text = ""
        End Select

    End Sub

    ''' <summary>
    ''' Although named Click, this handles DoubleClick, so it and TDBGrid1_DoubleClick_1 both run on
    ''' one double click.
    ''' </summary>
    Private Sub TDBGrid1_Click(sender As Object, e As EventArgs) Handles TDBGrid1.DoubleClick

        Select Case tablaRel.ToUpper
            Case "MATANEXO"
                ' The family change and last purchase invoice lookup run only when txtmatanexo_2
                ' has text. The IVA price is recomputed in either case.
                If txtmatanexo_2.Text <> "" Then
                    Call CambiarTipoFamiliaMaterial()
                    FacturaCompraUltima(idTabla)
                End If
                Call CalculoPrecioIva("TXTMATANEXO_10")

            Case "RLMATCLI"
                RecuperarDatosPrecios()
        End Select

        ' Only a checked radio button in GroupBox1 affects the boxes: the supplier boxes are
        ' enabled for RbtnProveedor and disabled for Venta or Generico. If none is checked, the
        ' boxes stay as they are.
        For Each c As Object In GroupBox1.Controls
            If TypeOf c Is RadioButton Then
                If CType(c, RadioButton).Checked Then
                    Select Case c.Name.ToString.ToUpper

                        Case "RBTNVENTA"
                            EstadoCajasProveedor(False)
                        Case "RBTNGENERICO"
                            EstadoCajasProveedor(False)
                        Case "RBTNPROVEEDOR"
                            EstadoCajasProveedor(True)
                    End Select

                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Double-clicking an RLMATCLI row unlocks its price controls the same way TBtnEditar does.
    ''' </summary>
    Private Sub TDBGrid1_DoubleClick_1(sender As Object, e As EventArgs) Handles TDBGrid1.DoubleClick

        Dim dt As New DataTable

        Select Case tablaRel.ToUpper
            Case "RLMATCLI"
                tIncGenerico.Enabled = True
                tIncProveedor.Enabled = True
                tIncVenta.Enabled = True
                Call EstadoRadioButton(True)
            Case "MATANEXO"
                StockMaterial()
                Call ComprobarDatosTabla(idTabla, "IVA_ANEXO")
            Case "MATCARACTERISTICAS"
                ' The type search opens only when the current column's caption is Nombre Familia.
                If TDBGrid1.Columns(TDBGrid1.Col).Caption = "Nombre Familia" Then
                    Call CuadroBusquedaMtrTipo()
                End If

        End Select
    End Sub

    Private Sub TDBGrid1_RowColChange_1(sender As Object, e As C1.Win.C1TrueDBGrid.RowColChangeEventArgs) Handles TDBGrid1.RowColChange
        Select Case tablaRel.ToUpper
            Case "RLMATCLI"
                RecuperarDatosPrecios()
            Case "MATCARACTERISTICAS"
                TDBGrid1.AllowUpdate = False
                ' Receives e.LastRow, the row that was current before the move, not the new one.
                Call ActulizarCaracteristicas(e.LastRow)

            Case "MATANEXO"
                FacturaCompraUltima(idTabla)

        End Select

        ' Same supplier box rule as the double-click handler, so the boxes follow the radio
        ' buttons after every row move.
        For Each c As Object In GroupBox1.Controls
            If TypeOf c Is RadioButton Then
                If CType(c, RadioButton).Checked Then
                    Select Case c.Name.ToString.ToUpper

                        Case "RBTNVENTA"
                            EstadoCajasProveedor(False)
                        Case "RBTNGENERICO"
                            EstadoCajasProveedor(False)
                        Case "RBTNPROVEEDOR"
                            EstadoCajasProveedor(True)
                    End Select

                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Every key release in any of the three increment boxes recomputes the tariff price, so the
    ''' result updates while typing.
    ''' </summary>
    Private Sub txtIncGenerico_KeyUp(sender As Object, e As KeyEventArgs) Handles tIncProveedor.KeyUp, tIncVenta.KeyUp, tIncGenerico.KeyUp
        Call CalcularPrecioTarifa()
    End Sub

    Private Sub txtmatanexo_10_KeyUp(sender As Object, e As KeyEventArgs) Handles txtmatanexo_17.KeyUp, txtmatanexo_7.KeyUp
        ' The sender's name, upper-cased, becomes the key, so CalculoPrecioIva receives
        ' TXTMATANEXO_17 or TXTMATANEXO_7, the same naming used with TXTMATANEXO_10 elsewhere.
        Dim Valor As String = CType(sender, CLPTextBox.TextBoxEx).Name.ToUpper
        Call CalculoPrecioIva(Valor)

    End Sub

    Private Sub chkmatanexo_23_CheckedChanged(sender As Object, e As EventArgs)
        ' The label and IVA combo state follow chkmatanexo_20, and the combo is reset to value 0
        ' in both branches.
        If chkmatanexo_20.Checked = True Then
            LabelIva.Text = "Venta Con IVA"
            cmbmatanexo_8.Enabled = True
            cmbmatanexo_8.SelectedValue = 0
        ElseIf chkmatanexo_20.Checked = False Then
            LabelIva.Text = "Venta Sin IVA"
            cmbmatanexo_8.Enabled = False
            cmbmatanexo_8.SelectedValue = 0
        End If
        ' txtmatanexo_17 is overwritten with txtmatanexo_7 before the price is recomputed.
        txtmatanexo_17.Text = txtmatanexo_7.Text
        CalculoPrecioIva(False)
    End Sub


    ''' <summary>
    ''' For IVA_ANEXO, reads the material's Iva flag from MatAnexo. A flag of 1 enables the IVA
    ''' combo and 0 disables it, with the combo reset to value 0 either way. No rows, another flag
    ''' value or another caso leaves the controls untouched.
    ''' </summary>
    Private Function ComprobarDatosTabla(idCaso As Integer, caso As String) As Boolean
        Dim dt As New DataTable
        Try

            Select Case caso.ToUpper.ToString
                Case "IVA_ANEXO"
                    dt = NGSQL.EjecutarSelect(" SELECT Iva " _
                                        & " FROM MatAnexo " _
                                        & " WHERE (idMaterial = " & idCaso & ") ")

                    If dt.Rows.Count > 0 Then
                        Select Case CInt(dt.Rows(0).Item("Iva"))

                            Case 1
                                LabelIva.Text = "Precio Con IVA"
                                cmbmatanexo_8.Enabled = True
                                cmbmatanexo_8.SelectedValue = 0
                            Case 0
                                LabelIva.Text = "Precio Sin IVA"
                                cmbmatanexo_8.Enabled = False
                                cmbmatanexo_8.SelectedValue = 0
                        End Select
                    End If

            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ComprobarIva_Anexo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Function
    ''' <summary>
    ''' Fills partida fields from related tables. Each Case returns as soon as it is done.
    ''' </summary>
    Private Sub Enlazar_MatPartidas(caso As String)
        Dim dt As New DataTable
        Try

            Select Case caso.ToUpper.ToString
                Case "TALLA_COLOR"
                    ' TOP 1 without ORDER BY takes whichever MATTALCOL row the server returns
                    ' first. The LEFT OUTER JOIN keeps rows with no composition, whose DBNull then
                    ' shows as an empty string, while a null MODELO shows as a dash.
                    dt = NGSQL.EjecutarSelect(" SELECT TOP 1 " _
                                        & " " & vbTab & "TIPCOMPOSICION.DESTIPCOMPOSICION AS COMPOSICION," _
                                        & " " & vbTab & "ISNULL(MODELO ,'-') as MODELO " _
                                        & " FROM " _
                                        & " " & vbTab & "MATTALCOL LEFT OUTER JOIN " _
                                        & "     " & vbTab & "TIPCOMPOSICION ON TIPCOMPOSICION.IDTIPCOMPOSICION = MATTALCOL.IDTIPCOMPOSICION " _
                                        & " WHERE " _
                                        & vbTab & " " & vbTab _
                                        & "(IDMATERIAL = " & idTabla & ")  ")
                    If dt.Rows.Count > 0 Then
                        txtmatpartida_6.Text = dt.Rows(0).Item("COMPOSICION").ToString
                        txtmatpartida_7.Text = dt.Rows(0).Item("MODELO").ToString
                    End If

                    Return

                Case "MTRTIPO"
                    ' MatAnexo_IdMtrTipo is called again for each read. If it returns no rows,
                    ' Rows(0) throws and the catch below shows the message.
                    If MatAnexo_IdMtrTipo().Rows(0).Item("IDMTRTIPO") IsNot System.DBNull.Value Then

                        dt = NGSQL.EjecutarSelect("SELECT Tipo " _
                                            & "FROM MtrTipo " _
                                            & "WHERE (idMtrTipo = " & CInt(MatAnexo_IdMtrTipo().Rows(0).Item("IDMTRTIPO")) & ") ")

                        If dt.Rows.Count > 0 Then
                            ' The type id and its Tipo text are written only when the MtrTipo
                            ' lookup finds a row.
                            txtmatpartida_9.Text = CInt(MatAnexo_IdMtrTipo().Rows(0).Item("IDMTRTIPO")).ToString

                            mtrtipo_2.Text = dt.Rows(0).Item("TIPO").ToString
                        End If

                    End If

                    Return

            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Enlazar_MatPartidas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub


    ''' <summary>
    ''' After a Yes confirmation, builds a 13-character code: the prefix 84, the last six characters
    ''' of cfgempresa.ean and a four-digit sequence, giving 12 characters, followed by the digit
    ''' Generar_DC returns.
    ''' </summary>
    Private Sub BtnGenerarCodeBar_Click(sender As Object, e As EventArgs) Handles BtnGenerarCodeBar.Click
        Try
            If MessageBox.Show("¿Estas seguro que deseas generar el Código de Barras?", "Codigo Barras", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then
                Dim Prefijo, UltimosNum, CodigoPartEmp, CodigoDD, GenEAN13, UltimoEAN, Codigo_Barra As String
                Dim dt As DataTable
                Dim dt1 As DataTable

                Prefijo = "84"      '---> Prefijo por defecto Generico
                dt1 = NegFichas.EjecutarSelect("select RIGHT(ean,6) from cfgempresa")
                ' Assumes cfgempresa has a row. An empty table throws here, and the catch reports
                ' it.
                CodigoPartEmp = dt1.Rows(0).Item(0).ToString    '--> Obtenemos los ultimos 6 numeros de la empresa
                ' For each stored code starting with 84, other than the one excluded literal, this
                ' takes the four characters before the final one. For example, 8412345623105 gives
                ' 2310. The descending string sort places the highest code first.
                dt = NegFichas.EjecutarSelect("SELECT LEFT(RIGHT(CodigoBarra, 5), 4) FROM Material WHERE (CodigoBarra LIKE N'84%') AND CodigoBarra<>'84112213121' ORDER BY CodigoBarra DESC")
                ' With no earlier code, numbering starts at 0001.
                If dt.Rows.Count < 1 Then
                    UltimosNum = "0001"
                Else
                    ' Once the stored number reaches 9999 this gives five digits, and no code
                    ' is generated.
                    UltimoEAN = CInt(dt.Rows(0).Item(0)) + 1   '---> 2310 + 1 = 2311
                    ' The incremented value is a string padded to four characters, e.g. 7 becomes
                    ' 0007 and 42 becomes 0042.
                    If Len(UltimoEAN) = 1 Then
                        UltimosNum = ("000" & UltimoEAN)
                    ElseIf Len(UltimoEAN) = 2 Then
                        UltimosNum = ("00" & UltimoEAN)
                    ElseIf Len(UltimoEAN) = 3 Then
                        UltimosNum = ("0" & UltimoEAN)
                    ElseIf Len(UltimoEAN) = 4 Then
                        UltimosNum = UltimoEAN
                    Else
                        Throw New Exception("No quedan números disponibles para generar el Código de Barras.")
                    End If
                End If

                GenEAN13 = (Prefijo & CodigoPartEmp & UltimosNum)
                CodigoDD = Generar_DC(GenEAN13).ToString         '--> 1 Numero
                Codigo_Barra = (GenEAN13 & CodigoDD)
                ' Only the text box is filled. The code is not written to the database here.
                text_2.Text = Codigo_Barra
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnGenerarCodeBar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class
