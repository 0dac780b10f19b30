' Drives the supplier part of a PetOferta record sheet, with up to four supplier slots on a line
' and an annexe tab that shows the same suppliers. Each BtnBuscarPro handler either opens an
' unfiltered FRMBuscar over all proveedor rows or calls ProcBusquedaProvee. That function lists
' only suppliers linked to the material in txtpetofertalin_4 and leaves out those already placed
' in other slots. A chosen id and name are copied into the slot's lin, anexo and proveedor fields,
' and the slot's check box is enabled or disabled from whether its id field is filled.
' TDBGridBTN_Click reloads the four supplier names for the annexe row selected in TDBGrid1, and
' btnNuevaRela_Click locks the search buttons and reloads the slots from petofertaLin for idTabla,
' all through NegFicha.EjecutarSelect.
Partial Public Class PetOferta_F_General
    Inherits PREFormFicha.FormFicha

    ''' <summary>
    ''' Enlace con la capa de negocios
    ''' </summary>
    Private NegFicha As NEGFichas.General

    ''' <summary>
    ''' Each supplier slot n (1 to 4) is a group of controls. BtnBuscarPron opens the search.
    ''' txtpetofertalin_(10+n) holds the id, _(14+n) the name and _(18+n) the reference.
    ''' chkpetofertalin_(22+n) follows whether the slot is filled. txtpetofertaanexo_(2n+1) holds
    ''' the id and proveedor_(2+n) the name.
    ''' </summary>
    Friend WithEvents txtpetofertalin_4 As CLPTextBox.TextBoxEx
    ''' <summary>
    ''' The search handlers read this together with txtpetofertalin_4, whose text is parsed as the
    ''' material id for the filtered queries. When _4 is empty, a non-empty _6 allows an unfiltered
    ''' supplier search, and an empty _6 shows the 'select material first' message instead.
    ''' </summary>
    Friend WithEvents txtpetofertalin_6 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpetofertaanexo_5 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpetofertaanexo_7 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpetofertaanexo_9 As CLPTextBox.TextBoxEx
    Friend WithEvents proveedor_3 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpetofertaanexo_3 As CLPTextBox.TextBoxEx
    Friend WithEvents proveedor_4 As CLPTextBox.TextBoxEx
    Friend WithEvents proveedor_6 As CLPTextBox.TextBoxEx
    Friend WithEvents proveedor_5 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpetofertalin_19 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpetofertalin_15 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarPro1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtpetofertalin_11 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpetofertalin_22 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpetofertalin_18 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarPro4 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtpetofertalin_14 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpetofertalin_21 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpetofertalin_17 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarPro3 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtpetofertalin_13 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpetofertalin_20 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpetofertalin_16 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarPro2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtpetofertalin_12 As CLPTextBox.TextBoxEx
    Friend WithEvents chkpetofertalin_26 As CLPCheckBox.CheckBoxEx
    Friend WithEvents chkpetofertalin_25 As CLPCheckBox.CheckBoxEx
    Friend WithEvents chkpetofertalin_24 As CLPCheckBox.CheckBoxEx
    Friend WithEvents chkpetofertalin_23 As CLPCheckBox.CheckBoxEx

    ''' <summary>
    ''' Control del click en la segunda pestaña para traer los datos de proveedores introducidos en la primera
    ''' </summary>
    Private Sub TDBGridBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' a receives the single PetOfertaAnexo row holding four supplier ids, and c is reused for
        ' each razonsocial lookup.
        Dim a As DataTable
        Dim c As DataTable
        Dim idfila As Integer
        Dim idpedidoanexo As Integer
        Dim idproveedor1 As Integer
        Dim idproveedor2 As Integer
        Dim idproveedor3 As Integer
        Dim idproveedor4 As Integer
        Try
            ' A Tag of -1 on the tablaRel page hides Panel2 and any other numeric Tag shows it.
            ' CInt(Nothing) is 0, so a page with no Tag also shows the panel.
            If CInt(JTab.TabPages.Item(tablaRel).Tag) = -1 Then
                SplitContainer3.Panel2Collapsed = True
            Else
                SplitContainer3.Panel2Collapsed = False
            End If

            ' The supplier names are refreshed only when column 0 of the current TDBGridBTN row
            ' reads "petofertaanexo"; for any other row only the panel state above changes.
            If TDBGridBTN.Columns.Item(0).CellText(TDBGridBTN.Row) = "petofertaanexo" Then
                ' With no rows in TDBGrid1, idpedidoanexo stays 0 and the query asks for
                ' idPetOfertaAnexo=0.
                If TDBGrid1.RowCount > 0 Then
                    idfila = TDBGrid1.Row
                    idpedidoanexo = CInt(TDBGrid1(idfila, 0))
                End If

                ' Columns 0 to 3 of the result map in order to proveedor_3, proveedor_4,
                ' proveedor_5 and proveedor_6.
                a = NegFicha.EjecutarSelect("SELECT idProveedor1, idProveedor2, idProveedor3, idProveedor4 FROM PetOfertaAnexo WHERE idPetOfertaAnexo=" & idpedidoanexo, CType(0, NEGGeneral.General.tipoAcceso))

                ' A null or zero id clears the matching name field. Each filled id needs a matching
                ' proveedor row; if there is none, Rows(0) fails and the message below is shown.
                If Not IsDBNull(a.Rows(0).Item(0)) AndAlso a.Rows(0).Item(0) <> 0 Then
                    idproveedor1 = CInt(a.Rows(0).Item(0))
                    c = NegFicha.EjecutarSelect("select razonsocial from proveedor where idproveedor=" & idproveedor1, CType(0, NEGGeneral.General.tipoAcceso))
                    proveedor_3.Text = c.Rows(0).Item(0)
                Else
                    proveedor_3.Text = ""
                End If

                If Not IsDBNull(a.Rows(0).Item(1)) AndAlso a.Rows(0).Item(1) <> 0 Then
                    idproveedor2 = CInt(a.Rows(0).Item(1))
                    c = NegFicha.EjecutarSelect("select razonsocial from proveedor where idproveedor=" & idproveedor2, CType(0, NEGGeneral.General.tipoAcceso))
                    proveedor_4.Text = c.Rows(0).Item(0)
                Else
                    proveedor_4.Text = ""
                End If

                If Not IsDBNull(a.Rows(0).Item(2)) AndAlso a.Rows(0).Item(2) <> 0 Then
                    idproveedor3 = CInt(a.Rows(0).Item(2))
                    c = NegFicha.EjecutarSelect("select razonsocial from proveedor where idproveedor=" & idproveedor3, CType(0, NEGGeneral.General.tipoAcceso))
                    proveedor_5.Text = c.Rows(0).Item(0)
                Else
                    proveedor_5.Text = ""
                End If

                ' The fourth id fills proveedor_6, which completes the same 0/1/2/3 to 3/4/5/6
                ' mapping used above.
                If Not IsDBNull(a.Rows(0).Item(3)) AndAlso a.Rows(0).Item(3) <> 0 Then
                    idproveedor4 = CInt(a.Rows(0).Item(3))
                    c = NegFicha.EjecutarSelect("select razonsocial from proveedor where idproveedor=" & idproveedor4, CType(0, NEGGeneral.General.tipoAcceso))
                    proveedor_6.Text = c.Rows(0).Item(0)
                Else
                    proveedor_6.Text = ""
                End If

            End If

        Catch ex As Exception
            ' Any exception here, from a missing row, a failed cast or the data layer, ends up in
            ' this message box, which uses the handler name as its caption. Name fields written
            ' before the failure keep their new values.
            MessageBox.Show(ex.Message, "TDBGridBTN_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub txtpetofertaanexo_13_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


#Region "Búsquedas"

    ''' <summary>
    ''' Proc_buscar_proveedor1
    ''' </summary>
    Private Sub BtnBuscarPro1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Slot 1 handler; it writes txtpetofertalin_11 (id), _15 (name), _19 (reference),
        ' txtpetofertaanexo_3, proveedor_3 and chkpetofertalin_23.
        Dim t As String
        Dim campos As String
        Dim where As String
        Dim _FRMBuscar As PREHerramientaBuscar.FRMBuscar

        ' With a material id present, the search goes through ProcBusquedaProvee, which filters by
        ' material. Without one, an unfiltered search is offered only if txtpetofertalin_6 has
        ' text.
        If txtpetofertalin_4.Text = "" Then
            If txtpetofertalin_6.Text = "" Then
                MsgBox("Para poder elegir un provedor de material ha de seleccionarse primero el material.", MsgBoxStyle.Information, "Error en la busqueda")
            Else
                t = "PROVEEDOR" 'nombre de la tabla
                campos = "RAZONSOCIAL"
                ' Although it is named where, this string is a complete SELECT handed to
                ' FRMBuscar. Unlike ProcBusquedaProvee, it neither filters by material nor leaves
                ' out suppliers already held by other slots.
                where = "select idproveedor, RazonSocial from proveedor" 'REstriccion en la busqueda
                ' "id" & t builds the id column name "idPROVEEDOR", and campos names the column
                ' shown as the description.
                _FRMBuscar = New PREHerramientaBuscar.FRMBuscar(campos, "id" & t, where, "", "", Nothing)

                _FRMBuscar.ShowDialog(Me)
                ' An empty DevolverColID means nothing was chosen, so every slot field keeps its
                ' previous value.
                If _FRMBuscar.DevolverColID <> "" Then
                    txtpetofertalin_11.Text = _FRMBuscar.DevolverColID
                    txtpetofertalin_15.Text = _FRMBuscar.DevolverColDesc
                    ' The description is written both to the lin name field and to the anexo
                    ' field, while proveedor_3 receives the id, not the name.
                    txtpetofertaanexo_3.Text = _FRMBuscar.DevolverColDesc
                    proveedor_3.Text = _FRMBuscar.DevolverColID
                End If
                _FRMBuscar.Dispose()

                ' Only this unfiltered path switches the id box's CbTipoTexto, to Numero when it
                ' is filled and back to Defecto when it is empty.
                If txtpetofertalin_11.Text.Length > 0 Then
                    chkpetofertalin_23.Enabled = True
                    txtpetofertalin_11.CbTipoTexto = CLPTextBox.TipTexto.Numero
                Else
                    chkpetofertalin_23.Enabled = False
                    txtpetofertalin_11.CbTipoTexto = CLPTextBox.TipTexto.Defecto
                End If
            End If
        Else
            ' ProcBusquedaProvee has already shown the dialog modally, so only its results are
            ' read here. Because the function returns Object, the result is cast back to
            ' FRMBuscar.
            _FRMBuscar = CType(ProcBusquedaProvee(), PREHerramientaBuscar.FRMBuscar)
            If _FRMBuscar.DevolverColID <> "" Then
                txtpetofertalin_11.Text = _FRMBuscar.DevolverColID
                txtpetofertalin_15.Text = _FRMBuscar.DevolverColDesc
                txtpetofertaanexo_3.Text = _FRMBuscar.DevolverColDesc
                proveedor_3.Text = _FRMBuscar.DevolverColID
                ' A missing reference is shown as "NO DEFINIDA", the same text the filtered
                ' queries put in place of a null ReferenciaProveedor.
                If _FRMBuscar.DevolverColOpcional1 Is Nothing Then
                    txtpetofertalin_19.Text = "NO DEFINIDA"
                Else
                    txtpetofertalin_19.Text = _FRMBuscar.DevolverColOpcional1
                End If
            End If
            _FRMBuscar.Dispose()
        End If

        ' This check runs after both paths, including the message-only path, so the check box
        ' always ends up matching whether txtpetofertalin_11 has text.
        If txtpetofertalin_11.Text.Length > 0 Then
            chkpetofertalin_23.Enabled = True
        Else
            chkpetofertalin_23.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Proc_buscar_proveedor2
    ''' </summary>
    Private Sub BtnBuscarPro2_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Slot 2 follows slot 1 with _12, _16, _20, txtpetofertaanexo_5, proveedor_4 and
        ' chkpetofertalin_24.
        Dim t As String
        Dim campos As String
        Dim where As String
        Dim _FRMBuscar As PREHerramientaBuscar.FRMBuscar

        If txtpetofertalin_4.Text = "" Then
            If txtpetofertalin_6.Text = "" Then
                MsgBox("Para poder elegir un provedor de material ha de seleccionarse primero el material.", MsgBoxStyle.Information, "Error en la busqueda")
            Else
                t = "PROVEEDOR" 'nombre de la tabla
                campos = "RAZONSOCIAL"
                where = "select idproveedor, RazonSocial from proveedor" 'REstriccion en la busqueda
                _FRMBuscar = New PREHerramientaBuscar.FRMBuscar(campos, "id" & t, where, "", "", Nothing)

                _FRMBuscar.ShowDialog(Me)
                If _FRMBuscar.DevolverColID <> "" Then
                    txtpetofertalin_12.Text = _FRMBuscar.DevolverColID
                    txtpetofertalin_16.Text = _FRMBuscar.DevolverColDesc
                    txtpetofertaanexo_5.Text = _FRMBuscar.DevolverColDesc
                    proveedor_4.Text = _FRMBuscar.DevolverColID
                End If
                _FRMBuscar.Dispose()

                If txtpetofertalin_12.Text.Length > 0 Then
                    chkpetofertalin_24.Enabled = True
                    txtpetofertalin_12.CbTipoTexto = CLPTextBox.TipTexto.Numero
                Else
                    chkpetofertalin_24.Enabled = False
                    txtpetofertalin_12.CbTipoTexto = CLPTextBox.TipTexto.Defecto
                End If
            End If
        Else
            ' Unlike slot 1, this filtered path enables chkpetofertalin_24 only when a supplier is
            ' chosen. There is no closing re-check, so cancelling leaves the check box as it was.
            _FRMBuscar = CType(ProcBusquedaProvee(), PREHerramientaBuscar.FRMBuscar)
            If _FRMBuscar.DevolverColID <> "" Then
                txtpetofertalin_12.Text = _FRMBuscar.DevolverColID
                txtpetofertalin_16.Text = _FRMBuscar.DevolverColDesc
                txtpetofertaanexo_5.Text = _FRMBuscar.DevolverColDesc
                proveedor_4.Text = _FRMBuscar.DevolverColID
                If _FRMBuscar.DevolverColOpcional1 Is Nothing Then
                    txtpetofertalin_20.Text = "NO DEFINIDA"
                Else
                    txtpetofertalin_20.Text = _FRMBuscar.DevolverColOpcional1
                End If
                chkpetofertalin_24.Enabled = True
            End If
            _FRMBuscar.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Proc_buscar_proveedor3
    ''' </summary>
    Private Sub BtnBuscarPro3_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Slot 3 uses _13, _17, _21, txtpetofertaanexo_7, proveedor_5 and chkpetofertalin_25.
        Dim t As String
        Dim campos As String
        Dim where As String
        Dim _FRMBuscar As PREHerramientaBuscar.FRMBuscar

        If txtpetofertalin_4.Text = "" Then
            If txtpetofertalin_6.Text = "" Then
                MsgBox("Para poder elegir un provedor de material ha de seleccionarse primero el material.", MsgBoxStyle.Information, "Error en la busqueda")
            Else
                t = "PROVEEDOR" 'nombre de la tabla
                campos = "RAZONSOCIAL"
                where = "select idproveedor, RazonSocial from proveedor" 'REstriccion en la busqueda
                _FRMBuscar = New PREHerramientaBuscar.FRMBuscar(campos, "id" & t, where, "", "", Nothing)

                _FRMBuscar.ShowDialog(Me)
                If _FRMBuscar.DevolverColID <> "" Then
                    txtpetofertalin_13.Text = _FRMBuscar.DevolverColID
                    txtpetofertalin_17.Text = _FRMBuscar.DevolverColDesc
                    txtpetofertaanexo_7.Text = _FRMBuscar.DevolverColDesc
                    proveedor_5.Text = _FRMBuscar.DevolverColID
                End If
                _FRMBuscar.Dispose()
                If txtpetofertalin_13.Text.Length > 0 Then
                    chkpetofertalin_25.Enabled = True
                    txtpetofertalin_13.CbTipoTexto = CLPTextBox.TipTexto.Numero
                Else
                    chkpetofertalin_25.Enabled = False
                    txtpetofertalin_13.CbTipoTexto = CLPTextBox.TipTexto.Defecto
                End If
            End If
        Else
            _FRMBuscar = CType(ProcBusquedaProvee(), PREHerramientaBuscar.FRMBuscar)
            If _FRMBuscar.DevolverColID <> "" Then
                txtpetofertalin_13.Text = _FRMBuscar.DevolverColID
                txtpetofertalin_17.Text = _FRMBuscar.DevolverColDesc
                ' Slot 3 copies the reference exactly as returned, without the "NO DEFINIDA"
                ' substitution that slots 1 and 2 apply when it is Nothing.
                txtpetofertalin_21.Text = _FRMBuscar.DevolverColOpcional1
                txtpetofertaanexo_7.Text = _FRMBuscar.DevolverColDesc
                proveedor_5.Text = _FRMBuscar.DevolverColID
                chkpetofertalin_25.Enabled = True
            End If
            _FRMBuscar.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Proc_buscar_proveedor4
    ''' </summary>
    Private Sub BtnBuscarPro4_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Slot 4 uses _14, _18, _22, txtpetofertaanexo_9, proveedor_6 and chkpetofertalin_26, and
        ' behaves like slot 3.
        Dim t As String
        Dim campos As String
        Dim where As String
        Dim _FRMBuscar As PREHerramientaBuscar.FRMBuscar

        If txtpetofertalin_4.Text = "" Then
            If txtpetofertalin_6.Text = "" Then
                MsgBox("Para poder elegir un provedor de material ha de seleccionarse primero el material.", MsgBoxStyle.Information, "Error en la busqueda")
            Else
                t = "PROVEEDOR" 'nombre de la tabla
                campos = "RAZONSOCIAL"
                where = "select idproveedor, RazonSocial from proveedor" 'REstriccion en la busqueda
                _FRMBuscar = New PREHerramientaBuscar.FRMBuscar(campos, "id" & t, where, "", "", Nothing)

                _FRMBuscar.ShowDialog(Me)
                If _FRMBuscar.DevolverColID <> "" Then
                    txtpetofertalin_14.Text = _FRMBuscar.DevolverColID
                    txtpetofertalin_18.Text = _FRMBuscar.DevolverColDesc
                    txtpetofertaanexo_9.Text = _FRMBuscar.DevolverColDesc
                    proveedor_6.Text = _FRMBuscar.DevolverColID
                End If
                _FRMBuscar.Dispose()

                If txtpetofertalin_14.Text.Length > 0 Then
                    chkpetofertalin_26.Enabled = True
                    txtpetofertalin_14.CbTipoTexto = CLPTextBox.TipTexto.Numero
                Else
                    chkpetofertalin_26.Enabled = False
                    txtpetofertalin_14.CbTipoTexto = CLPTextBox.TipTexto.Defecto
                End If
            End If
        Else
            _FRMBuscar = CType(ProcBusquedaProvee(), PREHerramientaBuscar.FRMBuscar)

            If _FRMBuscar.DevolverColID <> "" Then
                txtpetofertalin_14.Text = _FRMBuscar.DevolverColID
                txtpetofertalin_18.Text = _FRMBuscar.DevolverColDesc
                txtpetofertalin_22.Text = _FRMBuscar.DevolverColOpcional1
                txtpetofertaanexo_9.Text = _FRMBuscar.DevolverColDesc
                proveedor_6.Text = _FRMBuscar.DevolverColID
                chkpetofertalin_26.Enabled = True
            End If
            _FRMBuscar.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Función que en la elección de proveedores, carga un Frm_Busqueda filtrando los proveedores que sirven para el material seleccionado
    ''' </summary>
    ''' <returns>
    ''' Devuelve un Objeto Frm_Busqueda que tiene cargados los datos del proveedor elegido
    ''' </returns>
    Private Function ProcBusquedaProvee() As Object
        ' The function builds a query that depends on how many slots are filled, shows FRMBuscar
        ' modally, and hands the still-undisposed dialog back to the caller.
        Dim t As String
        Dim campos As String
        Dim where As String

        'Antes de nada miro los valores que tienen los cuatro proveedores
        Dim NumCampos As Integer
        Dim cod_pro1 As Integer
        Dim cod_pro2 As Integer
        Dim cod_pro3 As Integer
        Dim cod_pro4 As Integer
        Dim _FRMBuscar As PREHerramientaBuscar.FRMBuscar

        ' A slot counts as filled unless its id text is exactly "" or "0". Or evaluates both
        ' sides, which has no side effects here.
        If txtpetofertalin_11.Text = "" Or txtpetofertalin_11.Text = "0" Then
            cod_pro1 = 0
        Else
            cod_pro1 = 1
        End If

        If txtpetofertalin_12.Text = "" Or txtpetofertalin_12.Text = "0" Then
            cod_pro2 = 0
        Else
            cod_pro2 = 1
        End If

        If txtpetofertalin_13.Text = "" Or txtpetofertalin_13.Text = "0" Then
            cod_pro3 = 0
        Else
            cod_pro3 = 1
        End If

        If txtpetofertalin_14.Text = "" Or txtpetofertalin_14.Text = "0" Then
            cod_pro4 = 0
        Else
            cod_pro4 = 1
        End If

        ' NumCampos is the number of filled slots, from 0 to 4. For example, ids in slots 1 and 3
        ' give 1+0+1+0 = 2.
        NumCampos = cod_pro1 + cod_pro2 + cod_pro3 + cod_pro4

        ' Each case leaves out the ids of the filled slots so that one supplier cannot be chosen
        ' twice; which slots they sit in does not matter, only how many there are.
        Select Case NumCampos
            Case 0
                t = "PROVEEDOR" 'nombre de la tabla
                campos = "RAZONSOCIAL"
                ' With no slot filled, the stored procedure PBuscar_proveedor receives the
                ' material id and NumCampos, which is 0 here. Val reads leading digits, so
                ' "125abc" gives 125, and text with no leading number gives 0.
                where = "EXEC PBuscar_proveedor  " & CLng(Val(txtpetofertalin_4.Text)) & ", " & NumCampos
                _FRMBuscar = New PREHerramientaBuscar.FRMBuscar(campos, "id" & t, where, "ReferenciaProveedor", "", Nothing)
                _FRMBuscar.ShowDialog(Me)

            Case 1
                ' CODPROV1 takes the id of the first filled slot in the order 1 to 4, converted
                ' implicitly from the box text to Integer.
                Dim CODPROV1 As Integer
                If cod_pro1 = 1 Then
                    CODPROV1 = txtpetofertalin_11.Text
                ElseIf cod_pro2 = 1 Then
                    CODPROV1 = txtpetofertalin_12.Text
                ElseIf cod_pro3 = 1 Then
                    CODPROV1 = txtpetofertalin_13.Text
                ElseIf cod_pro4 = 1 Then
                    CODPROV1 = txtpetofertalin_14.Text
                End If

                t = "PROVEEDOR" 'nombre de la tabla
                campos = "RAZONSOCIAL"
                ' The query joins RlMatPro to Proveedor so that only suppliers linked to the
                ' material appear, replaces a null reference with 'NO DEFINIDA', and leaves out
                ' CODPROV1.
                where = "SELECT Proveedor.idProveedor, Proveedor.RazonSocial, ISNULL(RlMatPro.ReferenciaProveedor, 'NO DEFINIDA') AS ReferenciaProveedor " & _
                        "FROM RlMatPro INNER JOIN Proveedor ON RlMatPro.idProveedor = Proveedor.idProveedor " & _
                        "WHERE RlMatPro.idMaterial =" & CLng(Val(txtpetofertalin_4.Text)) & " AND Proveedor.idProveedor <> " & CODPROV1
                _FRMBuscar = New PREHerramientaBuscar.FRMBuscar(campos, "id" & t, where, "ReferenciaProveedor", "", Nothing)
                _FRMBuscar.ShowDialog(Me)

            Case 2
                ' Slots are scanned in order; the first filled id goes to CODPROV1 and the next to
                ' CODPROV2. For example, slots 2 and 4 holding 7 and 9 give CODPROV1=7 and
                ' CODPROV2=9. The test CODPROV1 = 0 works because the variable starts at 0 until
                ' it is set.
                Dim CODPROV1 As Integer
                Dim CODPROV2 As Integer
                If cod_pro1 = 1 Then
                    If CODPROV1 = 0 Then
                        CODPROV1 = txtpetofertalin_11.Text
                    Else
                        CODPROV2 = txtpetofertalin_11.Text
                    End If
                End If
                If cod_pro2 = 1 Then
                    If CODPROV1 = 0 Then
                        CODPROV1 = txtpetofertalin_12.Text
                    Else
                        CODPROV2 = txtpetofertalin_12.Text
                    End If
                End If
                If cod_pro3 = 1 Then
                    If CODPROV1 = 0 Then
                        CODPROV1 = txtpetofertalin_13.Text
                    Else
                        CODPROV2 = txtpetofertalin_13.Text
                    End If
                End If
                If cod_pro4 = 1 Then
                    If CODPROV1 = 0 Then
                        CODPROV1 = txtpetofertalin_14.Text
                    Else
                        CODPROV2 = txtpetofertalin_14.Text
                    End If
                End If

                t = "PROVEEDOR" 'nombre de la tabla
                campos = "RAZONSOCIAL"
                where = "SELECT Proveedor.idProveedor, Proveedor.RazonSocial, ISNULL(RlMatPro.ReferenciaProveedor, 'NO DEFINIDA') AS ReferenciaProveedor " & _
                        "FROM RlMatPro INNER JOIN Proveedor ON RlMatPro.idProveedor = Proveedor.idProveedor " & _
                        "WHERE RlMatPro.idMaterial =" & CLng(Val(txtpetofertalin_4.Text)) & " AND Proveedor.idProveedor <> " & CODPROV1 & _
                        " AND Proveedor.idProveedor <> " & CODPROV2
                _FRMBuscar = New PREHerramientaBuscar.FRMBuscar(campos, "id" & t, where, "ReferenciaProveedor", "", Nothing)
                _FRMBuscar.ShowDialog(Me)

            Case 3
                ' The same scan extended to three ids. For example, slots 1, 2 and 4 holding 3, 5
                ' and 8 give CODPROV1=3, CODPROV2=5 and CODPROV3=8, and the empty slot 3 is
                ' skipped.
                Dim CODPROV1 As Integer
                Dim CODPROV2 As Integer
                Dim CODPROV3 As Integer
                If cod_pro1 = 1 Then
                    If CODPROV1 = 0 Then
                        CODPROV1 = txtpetofertalin_11.Text
                    ElseIf CODPROV2 = 0 Then
                        CODPROV2 = txtpetofertalin_11.Text
                    Else
                        CODPROV3 = txtpetofertalin_11.Text
                    End If
                End If
                If cod_pro2 = 1 Then
                    If CODPROV1 = 0 Then
                        CODPROV1 = txtpetofertalin_12.Text
                    ElseIf CODPROV2 = 0 Then
                        CODPROV2 = txtpetofertalin_12.Text
                    Else
                        CODPROV3 = txtpetofertalin_12.Text
                    End If
                End If
                If cod_pro3 = 1 Then
                    If CODPROV1 = 0 Then
                        CODPROV1 = txtpetofertalin_13.Text
                    ElseIf CODPROV2 = 0 Then
                        CODPROV2 = txtpetofertalin_13.Text
                    Else
                        CODPROV3 = txtpetofertalin_13.Text
                    End If
                End If
                If cod_pro4 = 1 Then
                    If CODPROV1 = 0 Then
                        CODPROV1 = txtpetofertalin_14.Text
                    ElseIf CODPROV2 = 0 Then
                        CODPROV2 = txtpetofertalin_14.Text
                    Else
                        CODPROV3 = txtpetofertalin_14.Text
                    End If
                End If

                t = "PROVEEDOR" 'nombre de la tabla
                campos = "RAZONSOCIAL"
                where = "SELECT Proveedor.idProveedor, Proveedor.RazonSocial, ISNULL(RlMatPro.ReferenciaProveedor, 'NO DEFINIDA') AS ReferenciaProveedor " & _
                        "FROM RlMatPro INNER JOIN Proveedor ON RlMatPro.idProveedor = Proveedor.idProveedor " & _
                        "WHERE RlMatPro.idMaterial =" & CLng(Val(txtpetofertalin_4.Text)) & " AND Proveedor.idProveedor <> " & CODPROV1 & _
                        " AND Proveedor.idProveedor <> " & CODPROV2 & " AND Proveedor.idProveedor <> " & CODPROV3

                _FRMBuscar = New PREHerramientaBuscar.FRMBuscar(campos, "id" & t, where, "ReferenciaProveedor", "", Nothing)
                _FRMBuscar.ShowDialog(Me)

            Case 4
                ' With all four slots filled, the ids are put straight into the query with CInt.
                ' The list therefore holds only linked suppliers that differ from all four.
                t = "PROVEEDOR" 'nombre de la tabla
                campos = "RAZONSOCIAL"
                where = "SELECT Proveedor.idProveedor, Proveedor.RazonSocial, ISNULL(RlMatPro.ReferenciaProveedor, 'NO DEFINIDA') AS ReferenciaProveedor " & _
                        "FROM RlMatPro INNER JOIN Proveedor ON RlMatPro.idProveedor = Proveedor.idProveedor " & _
                        "WHERE RlMatPro.idMaterial =" & CLng(Val(txtpetofertalin_4.Text)) & " AND Proveedor.idProveedor <> " & CInt(txtpetofertalin_11.Text) & _
                        " AND Proveedor.idProveedor <> " & CInt(txtpetofertalin_12.Text) & " AND Proveedor.idProveedor <> " & CInt(txtpetofertalin_13.Text) & _
                        " AND Proveedor.idProveedor <> " & CInt(txtpetofertalin_14.Text)
                _FRMBuscar = New PREHerramientaBuscar.FRMBuscar(campos, "id" & t, where, "ReferenciaProveedor", "", Nothing)
                _FRMBuscar.ShowDialog(Me)
        End Select
        ' _FRMBuscar is set in every case, because NumCampos is a sum of four 0/1 flags and so
        ' always falls between 0 and 4. The caller must Dispose it after reading the results.
        Return _FRMBuscar
    End Function

#End Region

    ''' <summary>
    ''' Control del nuevo botón de Rela 2
    ''' </summary>
    Private Sub btnNuevaRela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim a As DataTable

        ' All four search buttons are disabled before the stored slots are loaded, so the loaded
        ' slots cannot be changed through a search from this form.
        BtnBuscarPro1.Enabled = False
        BtnBuscarPro2.Enabled = False
        BtnBuscarPro3.Enabled = False
        BtnBuscarPro4.Enabled = False
        ' Only the first petofertaLin row for idTabla is used. Columns 0 to 3 are the slot ids for
        ' _11 to _14, and columns 4 to 7 are the names for _15 to _18.
        a = NegFicha.EjecutarSelect("SELECT idProveedor, idProveedor1, idProveedor2, idProveedor3, RazonSocial, RazonSocial1, RazonSocial2, RazonSocial3 FROM petofertaLin WHERE idPetOferta= " & idTabla, CType(0, NEGGeneral.General.tipoAcceso))
        ' The ids are assigned as returned, while the names below are checked for DBNull. This
        ' handler has no Catch, so an empty result table makes Rows(0) throw out of it.
        txtpetofertalin_11.Text = a.Rows(0).Item(0)
        txtpetofertalin_12.Text = a.Rows(0).Item(1)
        txtpetofertalin_13.Text = a.Rows(0).Item(2)
        txtpetofertalin_14.Text = a.Rows(0).Item(3)

        ' A null razon social clears the name box rather than leaving the text from an earlier
        ' load.
        If IsDBNull(a.Rows(0).Item(4)) Then
            txtpetofertalin_15.Text = ""
        Else
            txtpetofertalin_15.Text = a.Rows(0).Item(4)
        End If
        If IsDBNull(a.Rows(0).Item(5)) Then
            txtpetofertalin_16.Text = ""
        Else
            txtpetofertalin_16.Text = a.Rows(0).Item(5)
        End If
        If IsDBNull(a.Rows(0).Item(6)) Then
            txtpetofertalin_17.Text = ""
        Else
            txtpetofertalin_17.Text = a.Rows(0).Item(6)
        End If
        If IsDBNull(a.Rows(0).Item(7)) Then
            txtpetofertalin_18.Text = ""
        Else
            txtpetofertalin_18.Text = a.Rows(0).Item(7)
        End If
    End Sub


End Class
