' Handles the supplier part of a quote-request form, with four supplier slots. The four
' BtnBuscarPro handlers each fill one slot: its id, name and reference boxes, a mirrored annex
' name box and a proveedor_ box. Each slot needs the one before it filled first. When
' txtpetofertalin_4 holds a material id, the search goes through ProcBusquedaProvee, which lists
' only suppliers linked to that material minus those already chosen; otherwise, if
' txtpetofertalin_6 is filled, it searches over every supplier. TDBGridBTN_Click reads the four
' supplier ids of the selected PetOfertaAnexo row and writes their company names into proveedor_3
' to proveedor_6, the same boxes the search buttons fill with ids.
Imports NEGGeneral.General
Imports PREHerramientaBuscar
Imports PREFormTablaAdvGrid
Imports PREFormTablaTipo

Partial Public Class PetOferta_F_General
    Inherits PREFormFicha.FormFicha

#Region "Handlers Dinámicos TDBGridBTN"

    ''' <summary>
    ''' Metodo para mostrar el detalle
    ''' </summary>
    Private Sub TDBGridBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TDBGridBTN.Click
        ' Any exception, including a failed lookup further down, ends the handler at the Catch
        ' with a message box, so boxes already filled keep their new values and later ones keep
        ' their old values.
        Try
            Dim row As Integer

            ' Only the Tag of the tab page found through tablaRel decides the detail panel: -1
            ' collapses Panel2 and any other value shows it. This runs before the data load, so
            ' the panel state changes even when nothing is loaded.
            If JTab.TabPages.Item(tablaRel).Tag = -1 Then
                Me.SplitContainer3.Panel2Collapsed = True
            Else
                Me.SplitContainer3.Panel2Collapsed = False
            End If

            Dim idborrar As String

            Dim dv As DataTable

            Dim valorid As Integer
            Dim valortmp As Integer

            'cargamos en dv los datos del anexo para rellenar los textbox correspondientes
            If JTab.TabPages.Item(tablaRel).Tag = 0 Then 'hay otras tablas
                ' Column 0 of the current TDBGridBTN row is compared with nombreTablaBorrar.
                ' Supplier data loads only on a match, so a click on any other row just toggles
                ' the panel.
                idborrar = TDBGridBTN.Columns.Item(0).CellText(TDBGridBTN.Row)
                If idborrar = Me.nombreTablaBorrar Then
                    ' With no rows in TDBGrid1, valorid stays 0 and the query asks for
                    ' idPetOfertaAnexo=0. Unless such a row exists, it returns nothing and the
                    ' handler goes to the "no lines" branch below.
                    If Me.TDBGrid1.RowCount > 0 Then
                        row = Me.TDBGrid1.Row
                        ' Column 0 of the selected TDBGrid1 row is taken as the annex id and
                        ' implicitly converted to Integer.
                        valorid = Me.TDBGrid1.Item(row, 0)
                    End If
                    'ahora hace la consulta a la bd
                    dv = NegFicha4.EjecutarSelect("SELECT idProveedor1, idProveedor2, idProveedor3, idProveedor4 FROM PetOfertaAnexo WHERE idPetOfertaAnexo=" & valorid, 0)
                    'se ha encontrado un registro para la muestra de datos

                    If dv.Rows.Count > 0 Then
                        ' Only the first returned row is read. Editing and deleting are enabled
                        ' here, but TBtnNuevo is left as it was.
                        Me.TBtnEditar.Enabled = True
                        Me.TBtnEliminar.Enabled = True
                        'rellenamos los datos de los textboxes
                        If IsDBNull(dv.Rows.Item(0).Item(0)) = False And dv.Rows.Item(0).Item(0).ToString = "0" = False Then
                            valortmp = dv.Rows.Item(0).Item(0)
                            Dim DT2 As DataTable = NegFicha4.EjecutarSelect("select razonsocial from proveedor where idproveedor=" & valortmp, 0)
                            ' An id with no matching proveedor row makes Rows.Item(0) throw, so
                            ' the Catch runs and the remaining boxes are not updated.
                            Me.proveedor_3.Text = DT2.Rows.Item(0).Item(0)
                        Else
                            Me.proveedor_3.Text = ""
                        End If
                        ' Second supplier column goes to proveedor_4, with the same null-or-zero
                        ' clearing rule.
                        If IsDBNull(dv.Rows.Item(0).Item(1)) = False And dv.Rows.Item(0).Item(1).ToString = "0" = False Then
                            valortmp = dv.Rows.Item(0).Item(1)
                            Dim DT3 As DataTable = NegFicha4.EjecutarSelect("select razonsocial from proveedor where idproveedor=" & valortmp, 0)
                            Me.proveedor_4.Text = DT3.Rows.Item(0).Item(0)
                        Else
                            Me.proveedor_4.Text = ""
                        End If
                        ' Third supplier column goes to proveedor_5.
                        If IsDBNull(dv.Rows.Item(0).Item(2)) = False And dv.Rows.Item(0).Item(2).ToString = "0" = False Then
                            valortmp = dv.Rows.Item(0).Item(2)
                            Dim DT4 As DataTable = NegFicha4.EjecutarSelect("select razonsocial from proveedor where idproveedor=" & valortmp, 0)
                            Me.proveedor_5.Text = DT4.Rows.Item(0).Item(0)
                        Else
                            Me.proveedor_5.Text = ""
                        End If
                        ' Fourth supplier column goes to proveedor_6.
                        If IsDBNull(dv.Rows.Item(0).Item(3)) = False And dv.Rows.Item(0).Item(3).ToString = "0" = False Then
                            valortmp = dv.Rows.Item(0).Item(3)
                            Dim DT5 As DataTable = NegFicha4.EjecutarSelect("select razonsocial from proveedor where idproveedor=" & valortmp, 0)
                            Me.proveedor_6.Text = DT5.Rows.Item(0).Item(0)
                        Else
                            Me.proveedor_6.Text = ""
                        End If

                    Else
                        ' No annex row was found, so all three toolbar buttons are disabled before
                        ' the message.
                        Me.TBtnNuevo.Enabled = False
                        Me.TBtnEditar.Enabled = False
                        Me.TBtnEliminar.Enabled = False
                        ' With only an OK button the dialog can return nothing but OK, so Exit Sub
                        ' always runs; the handler would end here anyway.
                        If MessageBox.Show("Ha de crear alguna línea, para poder modificar el anexo.", "NO HAY LINEAS", MessageBoxButtons.OK, MessageBoxIcon.Information) = Windows.Forms.DialogResult.OK Then
                            Exit Sub
                        End If
                    End If
                End If
            End If

        Catch ex As Exception
            ' The caption joins the form name and the handler name, so the box shows where the
            ' error came from.
            MessageBox.Show(ex.Message, Me.Name & "-TDBGridBTN_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Fills supplier slot 1 (id in txtpetofertalin_11, name in _15, reference in _19, annex name
    ''' in txtpetofertaanexo_3, id in proveedor_3). Being the first slot, it has no predecessor
    ''' check. The branch taken depends on whether a material id is in txtpetofertalin_4.
    ''' </summary>
    Private Sub BtnBuscarPro1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarPro1.Click
        Try
            Dim FBuscar As FRMBuscar = Nothing
            ' Without a material id the search needs txtpetofertalin_6 to be non-empty. On that
            ' path the search covers every supplier and no reference is written to _19.
            If Me.txtpetofertalin_4.Text = "" Then
                If Me.txtpetofertalin_6.Text = "" Then
                    MessageBox.Show("Ha de seleccionar un material, para poder asignar un proveedor.", "Petición de oferta - Asignar proveedor 1", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    Dim NombreColumnaMostrar As String
                    Dim NombreColumnaValor As String = "PROVEEDOR"
                    NombreColumnaMostrar = "RAZONSOCIAL"
                    Dim strSQl As String = "select idproveedor, RazonSocial from proveedor"
                    ' The dialog gets the id column name built as "id" & "PROVEEDOR", the display
                    ' column and the query. The material path through ProcBusquedaProvee passes
                    ' "ReferenciaProveedor" in the fourth position, where this call passes an
                    ' empty string.
                    FBuscar = New FRMBuscar(("id" & NombreColumnaValor), NombreColumnaMostrar, strSQl, "", "", Nothing)
                    FBuscar.ShowDialog(Me)
                    ' An empty DevolverColID means no choice was returned, and then the slot's
                    ' boxes keep their previous values.
                    If FBuscar.DevolverColID <> "" Then
                        Me.txtpetofertalin_11.Text = FBuscar.DevolverColID
                        Me.txtpetofertalin_15.Text = FBuscar.DevolverColDesc
                        Me.txtpetofertaanexo_3.Text = FBuscar.DevolverColDesc
                        Me.proveedor_3.Text = FBuscar.DevolverColID 'campo definido para mantenimiento de anexo.
                    End If
                    ' Checks whatever is now in slot 1, chosen just now or earlier. The checkbox
                    ' is enabled and the input type set to Entero when the slot has text, and
                    ' MaxLength when it is empty.
                    If Me.txtpetofertalin_11.Text.Length > 0 Then
                        Me.chkpetofertalin_23.Enabled = True
                        Me.txtpetofertalin_11.CbTipoTexto = CLPTextBox.TipTexto.Entero
                    Else
                        Me.chkpetofertalin_23.Enabled = False
                        Me.txtpetofertalin_11.CbTipoTexto = CLPTextBox.TipTexto.MaxLength
                    End If
                End If
            Else
                ' ProcBusquedaProvee returns Nothing when it fails. AndAlso stops before
                ' DevolverColID is read on Nothing.
                FBuscar = ProcBusquedaProvee()
                If FBuscar IsNot Nothing AndAlso FBuscar.DevolverColID <> "" Then
                    Me.txtpetofertalin_11.Text = FBuscar.DevolverColID
                    Me.txtpetofertalin_15.Text = FBuscar.DevolverColDesc
                    Me.txtpetofertaanexo_3.Text = FBuscar.DevolverColDesc
                    Me.proveedor_3.Text = FBuscar.DevolverColID 'campo definido para la tabla de anexo para mantenerla de el id proveedor.
                    ' A missing reference is shown as "NO DEFINIDA", the same text the search
                    ' query's ISNULL puts in for suppliers without a reference.
                    If FBuscar.DevolverColOpcional1 Is Nothing Then
                        Me.txtpetofertalin_19.Text = "NO DEFINIDA"
                    Else
                        Me.txtpetofertalin_19.Text = FBuscar.DevolverColOpcional1
                    End If
                End If
            End If
            ' Runs after both paths, so the checkbox follows the slot's content even when the
            ' search was cancelled. On the material path CbTipoTexto is not changed.
            If Me.txtpetofertalin_11.Text.Length > 0 Then
                Me.chkpetofertalin_23.Enabled = True
            Else
                Me.chkpetofertalin_23.Enabled = False
            End If
            ' The dialog is disposed only after all its results have been copied. An exception
            ' above skips this line.
            If FBuscar IsNot Nothing Then FBuscar.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarPro1_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Fills supplier slot 2 (_12, _16, _20, txtpetofertaanexo_5, proveedor_4). The material check
    ''' runs first, then the check that slot 1 is filled.
    ''' </summary>
    Private Sub BtnBuscarPro2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarPro2.Click
        Try
            Dim FBuscar As FRMBuscar = Nothing
            If Me.txtpetofertalin_4.Text = "" Then
                If Me.txtpetofertalin_6.Text = "" Then
                    MessageBox.Show("Ha de seleccionar un material, para poder asignar un proveedor.", "Petición de oferta - Asignar proveedor 2", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' Exit Sub inside the Try leaves before a dialog exists, so there is nothing
                    ' to dispose.
                    Exit Sub
                End If
                ' On this path slot 1 counts as empty only when its text is "". The material path
                ' also treats "0" as empty.
                If Me.txtpetofertalin_11.Text = "" Then
                    MessageBox.Show("Debe rellenar la información del proveedor nº1 antes de rellenar la del proveedor nº2", "Petición de ofertas - Proveedor nº2", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                Else
                    Dim NombreColumnaMostrar As String
                    Dim NombreColumnaValor As String = "PROVEEDOR"
                    NombreColumnaMostrar = "RAZONSOCIAL"
                    Dim strSQl As String = "select idproveedor, RazonSocial from proveedor"
                    FBuscar = New FRMBuscar(("id" & NombreColumnaValor), NombreColumnaMostrar, strSQl, "", "", Nothing)
                    FBuscar.ShowDialog(Me)
                    If FBuscar.DevolverColID <> "" Then
                        Me.txtpetofertalin_12.Text = FBuscar.DevolverColID
                        Me.txtpetofertalin_16.Text = FBuscar.DevolverColDesc
                        Me.txtpetofertaanexo_5.Text = FBuscar.DevolverColDesc
                        Me.proveedor_4.Text = FBuscar.DevolverColID 'campo definido para mantenimiento de anexo.
                    End If
                    If Me.txtpetofertalin_12.Text.Length > 0 Then
                        Me.chkpetofertalin_24.Enabled = True
                        Me.txtpetofertalin_12.CbTipoTexto = CLPTextBox.TipTexto.Entero
                    Else
                        Me.chkpetofertalin_24.Enabled = False
                        Me.txtpetofertalin_12.CbTipoTexto = CLPTextBox.TipTexto.MaxLength
                    End If
                End If
            Else
                ' "0" counts as empty here, matching how ProcBusquedaProvee decides which slots
                ' are filled.
                If Me.txtpetofertalin_11.Text = "" Or Me.txtpetofertalin_11.Text = "0" Then
                    MessageBox.Show("Debe rellenar la información del proveedor nº1 antes de rellenar la del proveedor nº2", "Petición de ofertas - Proveedor nº2", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                Else
                    FBuscar = ProcBusquedaProvee()
                    If FBuscar IsNot Nothing AndAlso FBuscar.DevolverColID <> "" Then
                        Me.txtpetofertalin_12.Text = FBuscar.DevolverColID
                        Me.txtpetofertalin_16.Text = FBuscar.DevolverColDesc
                        Me.txtpetofertaanexo_5.Text = FBuscar.DevolverColDesc
                        Me.proveedor_4.Text = FBuscar.DevolverColID 'campo definido para la tabla de anexo para mantenerla de el id proveedor.
                        If FBuscar.DevolverColOpcional1 Is Nothing Then
                            Me.txtpetofertalin_20.Text = "NO DEFINIDA"
                        Else
                            Me.txtpetofertalin_20.Text = FBuscar.DevolverColOpcional1
                        End If
                        ' Unlike slot 1, the checkbox is only ever enabled here, on a selection. A
                        ' cancelled search leaves it as it was.
                        Me.chkpetofertalin_24.Enabled = True
                    End If
                End If
            End If
            If FBuscar IsNot Nothing Then FBuscar.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarPro2_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Fills supplier slot 3 (_13, _17, _21, txtpetofertaanexo_7, proveedor_5) and requires slot 2
    ''' first. The structure is the same as slot 2's handler.
    ''' </summary>
    Private Sub BtnBuscarPro3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarPro3.Click
        Try
            Dim FBuscar As FRMBuscar = Nothing
            If Me.txtpetofertalin_4.Text = "" Then
                If Me.txtpetofertalin_6.Text = "" Then
                    MessageBox.Show("Ha de seleccionar un material, para poder asignar un proveedor.", "Petición de oferta - Asignar proveedor 3", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If
                If Me.txtpetofertalin_12.Text = "" Then
                    MessageBox.Show("Debe rellenar la información del proveedor nº2 antes de rellenar la del proveedor nº3", "Petición de ofertas - Proveedor nº3", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                Else
                    Dim NombreColumnaMostrar As String
                    Dim NombreColumnaValor As String = "PROVEEDOR"
                    NombreColumnaMostrar = "RAZONSOCIAL"
                    Dim strSQl As String = "select idproveedor, RazonSocial from proveedor"
                    FBuscar = New FRMBuscar(("id" & NombreColumnaValor), NombreColumnaMostrar, strSQl, "", "", Nothing)
                    FBuscar.ShowDialog(Me)

                    If FBuscar.DevolverColID <> "" Then
                        Me.txtpetofertalin_13.Text = FBuscar.DevolverColID
                        Me.txtpetofertalin_17.Text = FBuscar.DevolverColDesc
                        Me.txtpetofertaanexo_7.Text = FBuscar.DevolverColDesc
                        Me.proveedor_5.Text = FBuscar.DevolverColID
                    End If
                    If Me.txtpetofertalin_13.Text.Length > 0 Then
                        Me.chkpetofertalin_25.Enabled = True
                        Me.txtpetofertalin_13.CbTipoTexto = CLPTextBox.TipTexto.Entero
                    Else
                        Me.chkpetofertalin_25.Enabled = False
                        Me.txtpetofertalin_13.CbTipoTexto = CLPTextBox.TipTexto.MaxLength
                    End If
                End If
            Else
                ' "" or "0" in slot 2 blocks slot 3, the same emptiness test ProcBusquedaProvee
                ' applies.
                If Me.txtpetofertalin_12.Text = "" Or Me.txtpetofertalin_12.Text = "0" Then
                    MessageBox.Show("Debe rellenar la información del proveedor nº2 antes de rellenar la del proveedor nº3", "Petición de ofertas - Proveedor nº3", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                Else
                    FBuscar = ProcBusquedaProvee()
                    If FBuscar IsNot Nothing AndAlso FBuscar.DevolverColID <> "" Then
                        Me.txtpetofertalin_13.Text = FBuscar.DevolverColID
                        Me.txtpetofertalin_17.Text = FBuscar.DevolverColDesc
                        ' The reference is copied exactly as returned. Slots 1 and 2 instead
                        ' replace Nothing with "NO DEFINIDA".
                        Me.txtpetofertalin_21.Text = FBuscar.DevolverColOpcional1
                        Me.txtpetofertaanexo_7.Text = FBuscar.DevolverColDesc
                        Me.proveedor_5.Text = FBuscar.DevolverColID 'campo definido para la tabla de anexo para mantenerla de el id proveedor.
                        Me.chkpetofertalin_25.Enabled = True
                    End If
                End If
            End If
            ' Disposes the dialog after its values have been read; on the Exit Sub paths FBuscar
            ' is still Nothing.
            If FBuscar IsNot Nothing Then FBuscar.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarPro3_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Fills supplier slot 4 (_14, _18, _22, txtpetofertaanexo_9, proveedor_6) and requires slot 3
    ''' first. The structure is the same as slot 3's handler.
    ''' </summary>
    Private Sub BtnBuscarPro4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarPro4.Click
        Try
            Dim FBuscar As FRMBuscar = Nothing
            If Me.txtpetofertalin_4.Text = "" Then
                If Me.txtpetofertalin_6.Text = "" Then
                    MessageBox.Show("Ha de seleccionar un material, para poder asignar un proveedor.", "Petición de oferta - Asignar proveedor 4", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If
                If Me.txtpetofertalin_13.Text = "" Then
                    MessageBox.Show("Debe rellenar la información del proveedor nº3 antes de rellenar la del proveedor nº4", "Petición de ofertas - Proveedor nº4", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                Else
                    Dim NombreColumnaMostrar As String
                    Dim NombreColumnaValor As String = "PROVEEDOR"
                    NombreColumnaMostrar = "RAZONSOCIAL"
                    Dim strSQl As String = "select idproveedor, RazonSocial from proveedor"
                    FBuscar = New FRMBuscar(("id" & NombreColumnaValor), NombreColumnaMostrar, strSQl, "", "", Nothing)
                    FBuscar.ShowDialog(Me)

                    If FBuscar.DevolverColID <> "" Then
                        Me.txtpetofertalin_14.Text = FBuscar.DevolverColID
                        Me.txtpetofertalin_18.Text = FBuscar.DevolverColDesc
                        Me.txtpetofertaanexo_9.Text = FBuscar.DevolverColDesc
                        Me.proveedor_6.Text = FBuscar.DevolverColID 'campo definido para mantenimiento de anexo.
                    End If

                    If Me.txtpetofertalin_14.Text.Length > 0 Then
                        Me.chkpetofertalin_26.Enabled = True
                        Me.txtpetofertalin_14.CbTipoTexto = CLPTextBox.TipTexto.Entero
                    Else
                        Me.chkpetofertalin_26.Enabled = False
                        Me.txtpetofertalin_14.CbTipoTexto = CLPTextBox.TipTexto.MaxLength
                    End If
                End If
            Else
                If Me.txtpetofertalin_13.Text = "" Or Me.txtpetofertalin_13.Text = "0" Then
                    MessageBox.Show("Debe rellenar la información del proveedor nº3 antes de rellenar la del proveedor nº4", "Petición de ofertas - Proveedor nº4", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                Else
                    FBuscar = ProcBusquedaProvee()
                    If FBuscar IsNot Nothing AndAlso FBuscar.DevolverColID <> "" Then
                        Me.txtpetofertalin_14.Text = FBuscar.DevolverColID
                        Me.txtpetofertalin_18.Text = FBuscar.DevolverColDesc
                        ' As in slot 3, the reference is copied as returned, with no "NO DEFINIDA"
                        ' substitution.
                        Me.txtpetofertalin_22.Text = FBuscar.DevolverColOpcional1
                        Me.txtpetofertaanexo_9.Text = FBuscar.DevolverColDesc
                        Me.proveedor_6.Text = FBuscar.DevolverColID 'campo definido para la tabla de anexo para mantenerla de el id proveedor.
                        Me.chkpetofertalin_26.Enabled = True
                    End If
                End If
            End If
            ' Disposes the dialog once its values are copied into the slot.
            If FBuscar IsNot Nothing Then FBuscar.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarPro4_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Función para la aplicación de condición para la búsqueda de proveedores
    ''' </summary>
    Private Function ProcBusquedaProvee() As FRMBuscar
        ' Opens the supplier dialog modally for the material in txtpetofertalin_4, leaving out
        ' suppliers already placed in a slot. The dialog is returned undisposed because the caller
        ' reads DevolverColID, DevolverColDesc and DevolverColOpcional1 from it and then disposes
        ' it.
        Try
            'En caso de que esté el proveedor1, 2 y3
            Dim prov1 As Integer
            ' prov1 to prov3 hold the ids to exclude, filled in slot order. They start at 0, and
            ' the "= 0" tests below use 0 to mean "not yet assigned". This works because a slot
            ' holding "0" never counts as filled.
            Dim prov2 As Integer
            Dim prov3 As Integer

            ' One flag per slot: 1 when its text is neither "" nor "0", otherwise 0.
            Dim prov1Ex As Integer
            Dim prov2Ex As Integer
            Dim prov3Ex As Integer
            Dim prov4Ex As Integer
            Dim hayex As Integer
            Dim strasql As String

            ' The slot 1 test; the next three repeat it for slots 2 to 4.
            If Me.txtpetofertalin_11.Text = "" Or Me.txtpetofertalin_11.Text = "0" Then
                prov1Ex = 0
            Else
                prov1Ex = 1
            End If
            If Me.txtpetofertalin_12.Text = "" Or Me.txtpetofertalin_12.Text = "0" Then
                prov2Ex = 0
            Else
                prov2Ex = 1
            End If
            If Me.txtpetofertalin_13.Text = "" Or Me.txtpetofertalin_13.Text = "0" Then
                prov3Ex = 0
            Else
                prov3Ex = 1
            End If
            If Me.txtpetofertalin_14.Text = "" Or Me.txtpetofertalin_14.Text = "0" Then
                prov4Ex = 0
            Else
                prov4Ex = 1
            End If
            ' Example: slots 1 and 3 filled gives 1 + 0 + 1 + 0 = 2, so Case 2 runs and excludes
            ' those two ids.
            hayex = prov1Ex + prov2Ex + prov3Ex + prov4Ex

            ' hayex counts how many slots are filled, so the case decides how many ids to exclude,
            ' not which slots hold them. When the Catch below runs, no dialog opens and the
            ' function returns Nothing.
            Select Case hayex
                ' No slot is filled, so the stored procedure PBuscar_proveedor1 is called with the
                ' material id and hayex, which is 0 here. CLng throws on a non-numeric material,
                ' and the Catch then handles it.
                Case Is = 0 'no hay proveedor
                    Dim NombreColumnaMostrar As String
                    Dim NombreColumnaValor As String = "PROVEEDOR"
                    NombreColumnaMostrar = "RAZONSOCIAL"
                    strasql = "EXEC PBuscar_proveedor1  " & CLng(Me.txtpetofertalin_4.Text) & ", " & hayex
                    Dim FBuscar As New FRMBuscar(("id" & NombreColumnaValor), NombreColumnaMostrar, strasql, "ReferenciaProveedor", "", Nothing)
                    FBuscar.ShowDialog(Me)
                    ' The result is returned by assigning to the function name. The dialog has
                    ' already been closed by the user, but it is not disposed here.
                    ProcBusquedaProvee = FBuscar
                Case Is = 1 'existe al menos uno de ellos
                    ' The first filled slot in order 1 to 4 supplies the single excluded id.
                    ' Example: only slot 3 holding "45" gives prov1 = 45 and the clause
                    ' "Proveedor.idProveedor <> 45". Slot text that is not an integer makes the
                    ' implicit conversion throw.
                    If prov1Ex = 1 Then 'es el proveedor1
                        prov1 = Me.txtpetofertalin_11.Text
                    ElseIf prov2Ex = 1 Then 'es el proveedor2
                        prov1 = Me.txtpetofertalin_12.Text
                    ElseIf prov3Ex = 1 Then 'es el proveedor3
                        prov1 = Me.txtpetofertalin_13.Text
                    ElseIf prov4Ex = 1 Then 'es el proveedor4
                        prov1 = Me.txtpetofertalin_14.Text
                    End If
                    Dim NombreColumnaMostrar As String
                    Dim NombreColumnaValor As String = "PROVEEDOR"
                    NombreColumnaMostrar = "RAZONSOCIAL"
                    ' The query lists only suppliers linked to the material through RlMatPro, with
                    ' the reference column defaulting to 'NO DEFINIDA'.
                    strasql = "SELECT Proveedor.idProveedor, Proveedor.RazonSocial, ISNULL(RlMatPro.ReferenciaProveedor, 'NO DEFINIDA') AS ReferenciaProveedor FROM RlMatPro INNER JOIN Proveedor ON RlMatPro.idProveedor = Proveedor.idProveedor WHERE RlMatPro.idMaterial =" & CLng(Me.txtpetofertalin_4.Text) & " AND Proveedor.idProveedor <> " & prov1
                    Dim FBuscar As New FRMBuscar(("id" & NombreColumnaValor), NombreColumnaMostrar, strasql, "ReferenciaProveedor", "", Nothing)
                    FBuscar.ShowDialog(Me)
                    ProcBusquedaProvee = FBuscar
                Case Is = 2 'existe al menos 2 de ellos
                    ' Each filled slot, taken in order, goes into prov1 if it is still 0 and
                    ' otherwise into prov2. Example: slot 2 = 10 and slot 4 = 20 give prov1 = 10,
                    ' prov2 = 20.
                    If prov1Ex = 1 Then 'es el proveedor1
                        If prov1 = 0 Then
                            prov1 = Me.txtpetofertalin_11.Text
                        Else
                            prov2 = Me.txtpetofertalin_11.Text
                        End If
                    End If
                    If prov2Ex = 1 Then 'es el proveedor2
                        If prov1 = 0 Then
                            prov1 = Me.txtpetofertalin_12.Text
                        Else
                            prov2 = Me.txtpetofertalin_12.Text
                        End If
                    End If
                    If prov3Ex = 1 Then 'es el proveedor3
                        If prov1 = 0 Then
                            prov1 = Me.txtpetofertalin_13.Text
                        Else
                            prov2 = Me.txtpetofertalin_13.Text
                        End If
                    End If
                    If prov4Ex = 1 Then 'es el proveedor4
                        If prov1 = 0 Then
                            prov1 = Me.txtpetofertalin_14.Text
                        Else
                            prov2 = Me.txtpetofertalin_14.Text
                        End If
                    End If
                    Dim NombreColumnaMostrar As String
                    Dim NombreColumnaValor As String = "PROVEEDOR"
                    NombreColumnaMostrar = "RAZONSOCIAL"
                    ' Two exclusion clauses, one per collected id.
                    strasql = "SELECT Proveedor.idProveedor, Proveedor.RazonSocial, ISNULL(RlMatPro.ReferenciaProveedor, 'NO DEFINIDA') AS ReferenciaProveedor FROM RlMatPro INNER JOIN Proveedor ON RlMatPro.idProveedor = Proveedor.idProveedor WHERE RlMatPro.idMaterial =" & CLng(Me.txtpetofertalin_4.Text) & " AND Proveedor.idProveedor <> " & prov1 & " AND Proveedor.idProveedor <> " & prov2
                    Dim FBuscar As New FRMBuscar(("id" & NombreColumnaValor), NombreColumnaMostrar, strasql, "ReferenciaProveedor", "", Nothing)
                    FBuscar.ShowDialog(Me)
                    ProcBusquedaProvee = FBuscar
                Case Is = 3 'existe al menos 3 de ellos
                    ' The same fill-in-order scheme across three holders. Example: slots 1 = 5, 2
                    ' = 8 and 4 = 9 give prov1 = 5, prov2 = 8, prov3 = 9.
                    If prov1Ex = 1 Then 'es el proveedor1
                        If prov1 = 0 Then
                            prov1 = Me.txtpetofertalin_11.Text
                        ElseIf prov2 = 0 Then
                            prov2 = Me.txtpetofertalin_11.Text
                        Else
                            prov3 = Me.txtpetofertalin_11.Text
                        End If
                    End If
                    If prov2Ex = 1 Then 'es el proveedor2
                        If prov1 = 0 Then
                            prov1 = Me.txtpetofertalin_12.Text
                        ElseIf prov2 = 0 Then
                            prov2 = Me.txtpetofertalin_12.Text
                        Else
                            prov3 = Me.txtpetofertalin_12.Text
                        End If
                    End If
                    If prov3Ex = 1 Then 'es el proveedor3
                        If prov1 = 0 Then
                            prov1 = Me.txtpetofertalin_13.Text
                        ElseIf prov2 = 0 Then
                            prov2 = Me.txtpetofertalin_13.Text
                        Else
                            prov3 = Me.txtpetofertalin_13.Text
                        End If
                    End If
                    If prov4Ex = 1 Then 'es el proveedor4
                        If prov1 = 0 Then
                            prov1 = Me.txtpetofertalin_14.Text
                        ElseIf prov2 = 0 Then
                            prov2 = Me.txtpetofertalin_14.Text
                        Else
                            prov3 = Me.txtpetofertalin_14.Text
                        End If
                    End If
                    Dim NombreColumnaMostrar As String
                    Dim NombreColumnaValor As String = "PROVEEDOR"
                    NombreColumnaMostrar = "RAZONSOCIAL"
                    ' Three exclusion clauses built from the ids just collected.
                    strasql = "SELECT Proveedor.idProveedor, Proveedor.RazonSocial, ISNULL(RlMatPro.ReferenciaProveedor, 'NO DEFINIDA') AS ReferenciaProveedor FROM RlMatPro INNER JOIN Proveedor ON RlMatPro.idProveedor = Proveedor.idProveedor WHERE RlMatPro.idMaterial =" & CLng(Me.txtpetofertalin_4.Text) & " AND Proveedor.idProveedor <> " & prov1 & " AND Proveedor.idProveedor <> " & prov2 & " AND Proveedor.idProveedor <> " & prov3
                    Dim FBuscar As New FRMBuscar(("id" & NombreColumnaValor), NombreColumnaMostrar, strasql, "ReferenciaProveedor", "", Nothing)
                    FBuscar.ShowDialog(Me)

                    ProcBusquedaProvee = FBuscar
                ' With every slot filled, the four ids are read straight from the text boxes with
                ' CInt instead of being collected into variables.
                Case Is = 4 'existen los 4
                    Dim NombreColumnaMostrar As String
                    Dim NombreColumnaValor As String = "PROVEEDOR"
                    NombreColumnaMostrar = "RAZONSOCIAL"
                    strasql = "SELECT Proveedor.idProveedor, Proveedor.RazonSocial, ISNULL(RlMatPro.ReferenciaProveedor, 'NO DEFINIDA') AS ReferenciaProveedor FROM RlMatPro INNER JOIN Proveedor ON RlMatPro.idProveedor = Proveedor.idProveedor WHERE RlMatPro.idMaterial =" & CLng(Me.txtpetofertalin_4.Text) & " AND Proveedor.idProveedor <> " & CInt(Me.txtpetofertalin_11.Text) & " AND Proveedor.idProveedor <> " & CInt(Me.txtpetofertalin_12.Text) & " AND Proveedor.idProveedor <> " & CInt(Me.txtpetofertalin_13.Text) & " AND Proveedor.idProveedor <> " & CInt(Me.txtpetofertalin_14.Text)
                    Dim FBuscar As New FRMBuscar(("id" & NombreColumnaValor), NombreColumnaMostrar, strasql, "ReferenciaProveedor", "", Nothing)
                    FBuscar.ShowDialog(Me)
                    ProcBusquedaProvee = FBuscar
            End Select
        Catch ex As Exception
            ' The caption names the function. The caller then gets Nothing and leaves the slot
            ' unchanged.
            MessageBox.Show(ex.Message, "ProcBusquedaProvee", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

#End Region
End Class
