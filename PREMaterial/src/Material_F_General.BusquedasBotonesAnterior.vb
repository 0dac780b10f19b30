' Handles the buttons, toolbar, combos, context menus and grid of the material form. Most searches
' build an "EXEC PBuscar_..." string with idTabla, or pass a table name, and open a
' PREHerramientaBuscar.FRMBuscar window through AbrirVentana. Later lines then read the text boxes
' that the search fills. Most handlers branch on tablaRel, the name of the related table in view,
' compared in upper case (RLMATCLI, RLMATPRO, MATALMACEN, MATPARTIDA, MATIDIOMA, MATANEXO,
' MATETIQUETAS). For RLMATCLI prices, Editar or Nueva unlocks the increment boxes and radio
' buttons, Aceptar copies the chosen price into txtrlmatcli_11/12 and locks them again, and
' Cancelar hides them. Choices also depend on order: the material type (txtmatanexo_2) must be set
' before a family, and the family (txtmatanexo_3) before a subfamily.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Windows.Forms
Imports System.Drawing.Printing.PaperSize
Imports System.Data.SqlClient
Imports CLPComboBox
Imports CLPCheckBox
Imports NEGGeneral
Imports NEGGeneralAdvGrid.Grid

Partial Public Class Material_F_General
    Inherits PREFormFicha.FormFicha

#Region "BTNBUSQUEDA"

    ''' <summary>
    ''' One handler serves two buttons, told apart by the sending KryptonButton's Name in upper
    ''' case; any other name does nothing. Any exception, including a failed CInt or CDbl, is shown
    ''' in an information box instead of being thrown further.
    ''' </summary>
    Private Sub BtnBuscarProveedor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscarProveedor.Click, Btnproveedortaller.Click
        Dim NegFin As New NEGFichas.Financiero
        Dim dtPrecio As New DataTable
        Dim cadenaParaLlamadaBusqueda As String
        Dim formuNuevo As PREHerramientaBuscar.FRMBuscar
        Try
            Dim nombreControl As String = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Name.ToUpper.ToString()
            Select Case nombreControl
                Case "BTNBUSCARPROVEEDOR"

                    ' The supplier search runs only when a txtrlmatcli_1 value is present; with an
                    ' empty box the click does nothing.
                    If txtrlmatcli_1.Text <> "" Then 'SI TIENE SELECCIONADO UN CLIENTE AL QUE BUSCAMOS EL PRECIO DEL PROVEEDOR
                        cadenaParaLlamadaBusqueda = "EXEC PBuscar_RLMatPro " & CInt(txtrlmatcli_1.Text) & ",'MATERIAL'" 'RLMatPro
                        formuNuevo = New PREHerramientaBuscar.FRMBuscar(cadenaParaLlamadaBusqueda, "RLMatPro", JTab, tablaRel) 'RLMatPro
                        ' The lines below read txtrlmatcli_9, which the search window fills. They
                        ' therefore depend on that window having finished by the time AbrirVentana
                        ' returns.
                        AbrirVentana(formuNuevo, Me, 1) 'Res
                        If txtrlmatcli_9.Text <> "" Then ' Si tiene Proveedor
                            ' If PrecioProveedor returns no rows, the three price boxes keep their
                            ' earlier text. txtrlmatcli_6 below is then set from a possibly stale
                            ' txtTotalProveedor.
                            dtPrecio = (NegFin.PrecioProveedor(txtrlmatcli_9.Text, txtrlmatcli_1.Text))
                            If dtPrecio.Rows.Count > 0 Then
                                'GUARDO LOS VALORES QUE HAY EN LA FILA DE LA TABLA DE PRECIOS
                                'CALCULO EL PRECIO CON EL DESCUENTO Y LO GUARDO EN TXTTOTALPROVEEDOR

                                Dim precio, descuen, pdcioDes, pdcioInc As Double
                                ' Only the first row is used. CDbl of the string form throws on a
                                ' DBNull, because that becomes an empty string, and the Catch
                                ' below reports it.
                                precio = CDbl(dtPrecio.Rows(0).Item("Precio").ToString)
                                descuen = CDbl(dtPrecio.Rows(0).Item("Descuento").ToString)

                                txtPrecioProveedor.Text = precio.ToString("#,##0.00")
                                txtrlmatcli_13.Text = descuen.ToString("#,##0.00")
                                ' Worked example: precio 200 and descuen 15 give pdcioDes 30 and
                                ' pdcioInc 170, shown as "170.00". Group and decimal separators
                                ' follow the current culture.
                                pdcioDes = (precio * descuen) / 100
                                pdcioInc = precio - pdcioDes
                                txtTotalProveedor.Text = pdcioInc.ToString("#,##0.00")
                            End If
                            ' A value of "-1" in txtrlmatcli_6 clears the box. Any other value is
                            ' replaced by the formatted net supplier price, separators included.
                            If txtrlmatcli_6.Text.ToString = "-1" Then
                                txtrlmatcli_6.Text = ""
                            Else
                                txtrlmatcli_6.Text = txtTotalProveedor.Text
                            End If
                        End If
                    End If

                Case "BTNPROVEEDORTALLER"

                    ' This case needs no selected txtrlmatcli_1 row. It searches by idTabla with
                    ' an empty second argument and passes tablaRel in lower case, unlike the other
                    ' calls.
                    cadenaParaLlamadaBusqueda = "EXEC PBuscar_proveedortaller " & idTabla & ",''" 'RLMatPr
                    formuNuevo = New PREHerramientaBuscar.FRMBuscar(cadenaParaLlamadaBusqueda, "proveedortaller", JTab, tablaRel.ToLower) 'RLMatPro
                    AbrirVentana(formuNuevo, Me, 1) 'Res

            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarProveedor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Supplier search for the current record. The table name given to FRMBuscar is read from the
    ''' button's Tag, so it is set in the designer, not here.
    ''' </summary>
    Private Sub BusquedaProveedor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarProveedor_Material.Click
        Dim cadenaParaLlamadaBusqueda, tablaPadre As String 'Cadena Para Llamada a BBDD y Tabla de Relación
        Dim formuNuevo As PREHerramientaBuscar.FRMBuscar 'Formulario de Busqueda Nuevo

        cadenaParaLlamadaBusqueda = "EXEC PBuscar_promat " & idTabla & ",''"
        tablaPadre = CType(BtnBuscarProveedor_Material, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString
        formuNuevo = New PREHerramientaBuscar.FRMBuscar(cadenaParaLlamadaBusqueda, tablaPadre, JTab, tablaRel) ' Nombre de la Tabla Donde Buscar el dato y tabla de Relacion Padre
        AbrirVentana(formuNuevo, Me, 1) 'Res
    End Sub

    ''' <summary>
    ''' After the search, a filled txtrlmatcli_1 triggers a lookup of the generic cost price
    ''' (PrecioCosteMaterial) and the sale price (PrecioMaterialGenerico). Each is written to both
    ''' its base box and its total box.
    ''' </summary>
    Private Sub BusquedaCliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarCliente.Click
        Dim cadenaParaLlamadaBusqueda, tablaPadre As String 'Cadena Para Llamada a BBDD y Tabla de Relación
        Dim formuNuevo As PREHerramientaBuscar.FRMBuscar 'Formulario de Busqueda Nuevo

        cadenaParaLlamadaBusqueda = "EXEC PBuscar_climat " & idTabla & ",''"
        tablaPadre = CType(BtnBuscarCliente, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString
        formuNuevo = New PREHerramientaBuscar.FRMBuscar(cadenaParaLlamadaBusqueda, tablaPadre, JTab, tablaRel) ' Nombre de la Tabla Donde Buscar el dato y tabla de Relacion Padre
        AbrirVentana(formuNuevo, Me, 1) 'Res
        If txtrlmatcli_1.Text <> "" Then
            Dim dtPrecio As New DataTable
            dtPrecio = PrecioCosteMaterial(idTabla)

            If dtPrecio.Rows.Count > 0 Then
                txtPrecioGenerico.Text = dtPrecio.Rows(0).Item(0).ToString
                ' PrecioMaterialGenerico is queried twice with the same arguments, once for the
                ' price box and once for the total box. If it returns no rows, Rows(0) raises an
                ' exception, and this handler has no Try block.
                txtPrecioVenta.Text = NGSQLFinanciero.PrecioMaterialGenerico(txtrlmatcli_1.Text.ToString, "MATERIAL").Rows(0).Item(0)

                txtTotalGenerico.Text = dtPrecio.Rows(0).Item(0).ToString
                txtTotalVenta.Text = NGSQLFinanciero.PrecioMaterialGenerico(txtrlmatcli_1.Text.ToString, "MATERIAL").Rows(0).Item(0)
            End If
        End If
        ' The radio buttons are enabled whether or not a txtrlmatcli_1 value was selected.
        EstadoRadioButton(True)

    End Sub

    ''' <summary>
    ''' Opens a search by table name, not by an EXEC string. The constructor depends on where the
    ''' button sits: a SplitterPanel targets SplitContainer2 with an extra True argument, and a
    ''' Janus tab page targets JTab. Both pass the user's security table and idUsuario. casoBusqueda
    ''' keeps nombretabla for later handlers. For any other parent, formuNuevo is Nothing, and
    ''' Nothing is what AbrirVentana receives.
    ''' </summary>
    Public Sub LanzarVentanaBusqueda(ByVal nombretabla As String, ByVal boton As ComponentFactory.Krypton.Toolkit.KryptonButton)
        'Boton que ha hecho que se abra la ventana de Busqueda
        casoBusqueda = nombretabla
        Dim formuNuevo As PREHerramientaBuscar.FRMBuscar
        If TypeOf (boton.Parent) Is SplitterPanel Then 'Si esta en un panel DIinámico
            formuNuevo = New PREHerramientaBuscar.FRMBuscar(nombretabla, SplitContainer2, tablaRel, dtSeguridadUsuarioFicha, idUsuario, True) 'Res
        ElseIf TypeOf (boton.Parent) Is Janus.Windows.UI.Tab.UITabPage Then 'Si esta en un Tab
            formuNuevo = New PREHerramientaBuscar.FRMBuscar(nombretabla, JTab, tablaRel, dtSeguridadUsuarioFicha, idUsuario) 'Res
        Else
            formuNuevo = Nothing
        End If
        AbrirVentana(formuNuevo, Me, 1) 'Res
    End Sub

    ''' <summary>
    ''' Alternative material search keyed on idTabla. Its table name comes from BtnBuscarMaterial's
    ''' Tag.
    ''' </summary>
    Private Sub BusquedaMaterialAlternativo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarMaterial.Click
        Dim cadenaParaLlamadaBusqueda, tablaPadre As String 'Cadena Para Llamada a BBDD y Tabla de Relación
        Dim formuNuevo As PREHerramientaBuscar.FRMBuscar 'Formulario de Busqueda Nuevo

        cadenaParaLlamadaBusqueda = "EXEC PBuscar_matalternativo  " & idTabla & ",''"
        tablaPadre = CType(BtnBuscarMaterial, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString
        formuNuevo = New PREHerramientaBuscar.FRMBuscar(cadenaParaLlamadaBusqueda, tablaPadre, JTab, tablaRel) ' Nombre de la Tabla Donde Buscar el dato y tabla de Relacion Padre
        AbrirVentana(formuNuevo, Me, 1) 'Res

    End Sub

    ''' <summary>
    ''' The family search needs a material type in txtmatanexo_2. It first counts the MtrFamilia
    ''' rows for that type, so a type with no families gets a message instead of an empty search
    ''' window.
    ''' </summary>
    Private Sub BtnMrpFamilia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMrpFamilia.Click
        If txtmatanexo_2.Text = "" Then
            MessageBox.Show("Antes de escoger la Familia de Material debes escoger el Tipo de Material", "Familia Material", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            'ESTA COMPROBACION ES PARA SABER SI HAY ALGUNA FAMILIA DADA DE ALTA PARA EL TIPO DE MATERIAL
            Dim tablaFamilia As New DataTable
            ' The type id goes into the SQL through CInt, so non-numeric text in txtmatanexo_2
            ' raises an exception here.
            tablaFamilia = NGSQL.EjecutarSelect(" SELECT * FROM MtrFamilia " & " WHERE (idMtrTipo = " & CInt(txtmatanexo_2.Text) & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.Advanced)
            If tablaFamilia.Rows.Count <= 0 Then
                MessageBox.Show("Este Tipo de Material no tiene ninguna familia de material dada de alta", "Comprobar Familia Material", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else

                Dim cadenaParaLlamadaBusqueda, tablaPadre As String 'Cadena Para Llamada a BBDD y Tabla de Relación
                Dim formuNuevo As PREHerramientaBuscar.FRMBuscar 'Formulario de Busqueda Nuevo

                cadenaParaLlamadaBusqueda = "EXEC PBuscar_mtrfamilia " & CInt(txtmatanexo_2.Text) & ",''"
                tablaPadre = CType(BtnMrpFamilia, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString
                formuNuevo = New PREHerramientaBuscar.FRMBuscar(cadenaParaLlamadaBusqueda, tablaPadre, JTab, tablaRel) ' Nombre de la Tabla Donde Buscar el dato y tabla de Relacion Padre
                AbrirVentana(formuNuevo, Me, 1) 'Res
            End If
            ' CambiarTipoFamiliaMaterial runs after both inner branches, including when no family
            ' exists. It does not run when no type was chosen.
            CambiarTipoFamiliaMaterial()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the family handler, one level down. It needs a family in txtmatanexo_3 and
    ''' checks the SubFamilia rows for that family. It leaves early when there are none and calls
    ''' nothing after the search.
    ''' </summary>
    Private Sub BtnSubFamilia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSubFamilia.Click
        If txtmatanexo_3.Text = "" Then
            MessageBox.Show("Antes de escoger la SubFamilia del Material debés escoger la Familia del Material", "SubFamilia Material", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else


            'ESTA COMPROBACION ES PARA SABER SI HAY ALGUNA SUBFAMILIA DADA DE ALTA PARA LA FAMILIA DE MATERIAL
            Dim tablaSubFamilia As New DataTable
            tablaSubFamilia = NGSQL.EjecutarSelect(" SELECT * FROM SubFamilia " & " WHERE ( idMtrFamilia = " & CInt(txtmatanexo_3.Text) & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.Advanced)
            If tablaSubFamilia.Rows.Count <= 0 Then
                MessageBox.Show("Esta Familia de Material no tiene ninguna SubFamilia dada de Alta", "Comprobar SubFamilia", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            Else

                Dim cadenaParaLlamadaBusqueda, tablaPadre As String 'Cadena Para Llamada a BBDD y Tabla de Relación
                Dim formuNuevo As PREHerramientaBuscar.FRMBuscar 'Formulario de Busqueda Nuevo

                ' The search is filtered by the family id, not by idTabla, so the list shows only
                ' subfamilies of the chosen family.
                cadenaParaLlamadaBusqueda = "EXEC PBuscar_subfamilia " & CInt(txtmatanexo_3.Text) & ",''"
                tablaPadre = CType(BtnSubFamilia, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString
                formuNuevo = New PREHerramientaBuscar.FRMBuscar(cadenaParaLlamadaBusqueda, tablaPadre, JTab, tablaRel) ' Nombre de la Tabla Donde Buscar el dato y tabla de Relacion Padre
                AbrirVentana(formuNuevo, Me, 1) 'Res

            End If
        End If


    End Sub

    ''' <summary>
    ''' Shared by the type, partida-type and size buttons. Each is identified by its Name in upper
    ''' case, and its Tag gives the table to search.
    ''' </summary>
    Private Sub BtnBusqueda_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnMtrTipo.Click, BtnmtrtipoPartidas.Click, BtnTalla.Click
        Dim Tabla As String

        Tabla = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Name.ToUpper.ToString()
        Select Case Tabla
            Case "BTNMTRTIPO"
                ' A new material type clears the family fields before the search, so no family
                ' from the previous type is left.
                LimpiarFamiliaMaterial()
        End Select

        ' ultimoBoton is set before the search window opens, so code run during the search sees
        ' this button.
        ultimoBoton = sender

        LanzarVentanaBusqueda(CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString, sender)

        Select Case Tabla
            Case "BTNMTRTIPO"   ' El tipo de Material tiene que ser en el que me quedo y el checklistBox
                ' After the search, Enlazar_CheckCabecera is bound to whatever type id
                ' txtmatanexo_2 holds. If the box is still empty, that step is skipped.
                If txtmatanexo_2.Text <> "" Then
                    Enlazar_CheckCabecera(txtmatanexo_2.Text)
                End If
        End Select

    End Sub
#End Region

#Region "ALMACEN PREDETERMINADO"
    ''' <summary>
    ''' Default-warehouse search keyed on idTabla. Errors are shown in a message box instead of
    ''' being thrown further.
    ''' </summary>
    Private Sub BtnBuscarAlmacen_Material_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarAlmacen_Material.Click
        Try

            Dim cadenaParaLlamadaBusqueda, tablaPadre As String 'Cadena Para Llamada a BBDD y Tabla de Relación
            Dim formuNuevo As PREHerramientaBuscar.FRMBuscar 'Formulario de Busqueda Nuevo

            cadenaParaLlamadaBusqueda = "EXEC PBuscar_almmat " & idTabla & ",''"
            tablaPadre = CType(BtnBuscarAlmacen_Material, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString
            formuNuevo = New PREHerramientaBuscar.FRMBuscar(cadenaParaLlamadaBusqueda, tablaPadre, JTab, tablaRel) ' Nombre de la Tabla Donde Buscar el dato y tabla de Relacion Padre
            AbrirVentana(formuNuevo, Me, 1) 'Res

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarAlmacen_Material", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

#End Region

#Region "BOTONES TOOLSTRIP"

    ''' <summary>
    ''' Both toolbar buttons only close the form; this handler stores nothing itself.
    ''' </summary>
    Private Sub TBtnAceptar_Click2(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click, TBtnCerrar.Click
        Close()
    End Sub

    ''' <summary>
    ''' Sets defaults for a new related row, chosen by tablaRel. Related tables without a Case here
    ''' get no defaults.
    ''' </summary>
    Private Sub TBtnNuevo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnNuevo.Click ' NUEVO

        Dim tablaRl As String
        Dim dtPrecio As New DataTable
        Dim dtNumFilas As New DataTable
        tablaRl = tablaRel.ToUpper

        Select Case tablaRl
    'Idioma
            Case "MATIDIOMA"
                ' For a new language row, the description box takes text_1 and the combo is reset
                ' to value 0 with the text "ESPAÑOL".
                txtmatidioma_3.Text = text_1.Text.ToString
                With cmbmatidioma_2
                    .SelectedValue = 0
                    .Text = "ESPAÑOL"
                End With

                'PROVEEDOR PRINCIPAL
            Case "RLMATPRO"
                dtPrecio = PrecioCosteMaterial(idTabla)
                If dtPrecio.Rows.Count > 0 Then
                    ' A NULL cost price leaves txtrlmatpro_3 as it was. Otherwise it gets the
                    ' number without formatting, for example "12.5".
                    If dtPrecio.Rows(0).Item(0) IsNot System.DBNull.Value Then
                        txtrlmatpro_3.Text = CDbl(dtPrecio.Rows(0).Item(0)).ToString
                    End If
                End If

                ' MATERIAL ANEXO
            Case "MATANEXO"

                StockMaterial()

            Case "RLMATCLI"

                ' AsignarYEstadoPrecioInicial runs before txtrlmatcli_6 is filled. btnNuevaRela
                ' does these two steps in the opposite order.
                AsignarYEstadoPrecioInicial()
                dtPrecio = PrecioVentaMaterial(idTabla)
                If dtPrecio.Rows.Count > 0 Then
                    If dtPrecio.Rows(0).Item(0) IsNot System.DBNull.Value Then
                        txtrlmatcli_6.Text = CDbl(dtPrecio.Rows(0).Item(0)).ToString
                    End If
                End If

            Case "MATALMACEN"
                ' The checkbox follows the row count. For example, 1 row checks it, 3 rows uncheck
                ' it, and 0 rows leave it unchanged.
                dtNumFilas = ComprobarNumFilas("MATALMACEN", tabla)
                If dtNumFilas.Rows.Count = 1 Then
                    chkmatalmacen_5.Checked = True
                ElseIf dtNumFilas.Rows.Count > 1 Then
                    chkmatalmacen_5.Checked = False
                End If


            Case "MATPARTIDA"
                ' MATPARTIDA binds its two lookups, "talla_color" and then "mtrtipo".
                Enlazar_MatPartidas("talla_color")
                Enlazar_MatPartidas("mtrtipo")
        End Select
        ' When a price Case ran, dtPrecio refers to the table the price function returned, so that
        ' table's columns are the ones cleared.
        dtPrecio.Columns.Clear()
    End Sub

    ''' <summary>
    ''' Edit mode. For RLMATCLI and RLMATPRO it unlocks the three increment boxes and the price
    ''' radio buttons. For MATETIQUETAS it hides the new and accept buttons and relabels cancel as
    ''' "Cerrar".
    ''' </summary>
    Private Sub TBtnEditar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnEditar.Click

        Select Case tablaRel.ToUpper
            Case "RLMATCLI", "RLMATPRO"
                tIncGenerico.Enabled = True
                tIncProveedor.Enabled = True
                tIncVenta.Enabled = True

                EstadoRadioButton(True)

            Case "MATETIQUETAS"

                btnNuevaRela.Visible = False
                btnAceptar.Visible = False
                btnCancelar.Text = "Cerrar"

        End Select

    End Sub

#End Region

#Region " Comboboxes Materiales"

    Private Sub cmbmatidioma_2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbmatidioma_2.SelectedIndexChanged
        ' SelectedItem(0) reads the first column of the selected row. When it is 0, the
        ' description is reset to text_1 and the combo value back to 0.
        If cmbmatidioma_2.SelectedItem(0) = 0 Then
            txtmatidioma_3.Text = text_1.Text.ToString
            cmbmatidioma_2.SelectedValue = 0
        End If
    End Sub

    ''' <summary>
    ''' Wired to cmbmatanexo_11. Each change of selection reruns CalculoPrecioIva for the
    ''' TXTMATANEXO_10 box.
    ''' </summary>
    Private Sub cmbmatanexo_14_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbmatanexo_11.SelectedIndexChanged

        CalculoPrecioIva("TXTMATANEXO_10")

    End Sub

#End Region

#Region "Toolstrip Herramienta Buscar y Combo"

    ''' <summary>
    ''' Context menu of a ComboBoxEx. The menu's SourceControl gives the combo, and its
    ''' CbBuscarEntidad gives the table. The id and description columns are named by prefix, so a
    ''' table "Color" gives "idColor" and "desColor".
    ''' </summary>
    Private Sub CMCombo_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMCombo.ItemClicked
        Dim cmb As New ComboBoxEx
        Dim Text, Tabla, campoN, campoD, Sql As String
        Dim formu As PREFormTablaTipo.FormTablaTipo
        Tabla = CType(CType(sender, ContextMenuStrip).SourceControl, ComboBoxEx).CbBuscarEntidad
        campoN = "id" + Tabla
        campoD = "des" + Tabla
        cmb = CType(CType(sender, ContextMenuStrip).SourceControl, ComboBoxEx)
        Sql = "SELECT *  FROM " & Tabla & ""
        Text = e.ClickedItem.Name
        Select Case Text
            Case "NuevoMenuItem"
                formu = New PREFormTablaTipo.FormTablaTipo(Tabla, Me.Width, Me.Height, Me.Top)
                formu.ShowInTaskbar = False
                formu.Dock = DockStyle.Fill
                formu.Owner = Me
                formu.NomFormularioLlamador = Me.Name
                ' ShowDialog blocks until the editor closes. The combo reload below therefore sees
                ' any entries added in it, and the form is disposed explicitly afterwards.
                formu.ShowDialog()
                NGFichas.CargarCombo(Tabla, campoN, campoD, 0, cmb, General.tipoConsulta.Tipo)
                formu.Dispose()
        End Select
    End Sub

    ''' <summary>
    ''' Same "new entry" editor, but the table always comes from BtnTalla's Tag, whichever control
    ''' opened the menu. The form is not disposed, and no combo is reloaded.
    ''' </summary>
    Private Sub CMTHerramientaBuscar_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMTHerramientaBuscar.ItemClicked
        Dim tabla As String = (CType(BtnTalla, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString)
        Dim campoN As String = "id" & tabla
        Dim campoD As String = "des" & tabla

        Dim Text As String = e.ClickedItem.Name
        Select Case Text
            Case "CMTNuevo"
                Dim formu As New PREFormTablaTipo.FormTablaTipo(tabla, Me.Width, Me.Height, Me.Top)
                formu.ShowInTaskbar = False
                formu.Dock = DockStyle.Fill
                formu.Owner = Me
                formu.NomFormularioLlamador = Me.Name
                formu.ShowDialog()
        End Select
    End Sub

#End Region

#Region "GRID"

    ''' <summary>
    ''' Grid of related tables. The tab page keyed by tablaRel decides the edit panel: a Tag of -1
    ''' collapses it. If no tab has that key, the exception is shown in a message box.
    ''' </summary>
    Private Sub TDBGridBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDBGridBTN.Click

        Dim dtMarBorrados As New DataTable
        Try
            If JTab.TabPages.Item(tablaRel).Tag = -1 Then
                SplitContainer3.Panel2Collapsed = True
            Else
                SplitContainer3.Panel2Collapsed = False
            End If


            ' MOSTRAR MAR CARACTERISTICAS CUANDO SE PRESIONE SOBRE EL GRID
            If TDBGridBTN.Columns(0).CellText(TDBGridBTN.Row) = "matcaracteristicas" Then
                ' The characteristics button is enabled only for the "matcaracteristicas" row when
                ' FilasMarCaracteristicas returns rows. If that table is empty, the button keeps
                ' its previous state.
                dtMarBorrados = FilasMarCaracteristicas()
                If dtMarBorrados.Rows.Count > 0 Then
                    BtnCaracteristicasMaterial.Enabled = True
                End If
            Else
                BtnCaracteristicasMaterial.Enabled = False
            End If

            ' For "matestructura", the text_7 checkbox overrides the panel state set above and
            ' also turns TBtnNuevo on or off.
            If TDBGridBTN.Columns(0).CellText(TDBGridBTN.Row) = "matestructura" Then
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
    ''' Each row or column change makes TDBGrid1 read-only. It then reloads prices for RLMATCLI, or
    ''' checks the "IVA_ANEXO" data for MATANEXO.
    ''' </summary>
    Private Sub TDBGridBTN_RowColChange(ByVal sender As Object, ByVal e As C1.Win.C1TrueDBGrid.RowColChangeEventArgs) Handles TDBGridBTN.RowColChange

        TDBGrid1.AllowUpdate = False

        If tablaRel.ToUpper = "RLMATCLI" Then
            RecuperarDatosPrecios()
        ElseIf tablaRel.ToUpper = "MATANEXO" Then
            ComprobarDatosTabla(idTabla, "IVA_ANEXO")
        End If

    End Sub

#End Region

#Region " Botones "

    ''' <summary>
    ''' Accept button. For MATALMACEN it marks the default warehouse only when chkmatalmacen_5 is
    ''' checked. For RLMATCLI it stores the chosen price and locks the price controls again.
    ''' </summary>
    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click

        Select Case tablaRel.ToUpper

            Case "MATALMACEN"

                If chkmatalmacen_5.Checked = True Then
                    AlmacenPredeterminado()
                End If

            Case "RLMATCLI"
                ' The checked radio button decides which price and increment boxes are copied into
                ' txtrlmatcli_11 and txtrlmatcli_12.
                If RbtnGenerico.Checked = True Then
                    ' The generic price is copied as text, formatting included, while the supplier
                    ' price below goes through CDbl.
                    txtrlmatcli_11.Text = txtPrecioGenerico.Text
                    txtrlmatcli_12.Text = tIncGenerico.Text

                ElseIf RbtnProveedor.Checked = True Then
                    ' CDbl is only used when txtPrecioProveedor holds a number.
                    If IsNumeric(txtPrecioProveedor.Text) Then txtrlmatcli_11.Text = CDbl(txtPrecioProveedor.Text).ToString()
                    ' For example, "1,234.50" in txtPrecioProveedor becomes "1234.5", depending on
                    ' the culture. Non-numeric text leaves txtrlmatcli_11 unchanged, while
                    ' txtrlmatcli_12 still takes the increment.
                    txtrlmatcli_12.Text = tIncProveedor.Text

                ElseIf RbtnVenta.Checked = True Then
                    txtrlmatcli_11.Text = txtPrecioVenta.Text
                    txtrlmatcli_12.Text = tIncVenta.Text
                End If

                ' The controls are locked and the grid refreshed even when no radio button is
                ' checked. In that case txtrlmatcli_11 and txtrlmatcli_12 keep their old values.
                tIncGenerico.Enabled = False
                tIncProveedor.Enabled = False
                tIncVenta.Enabled = False

                EstadoRadioButton(False)

                ' The refresh comes last, so the grid shows the values just written.
                RefrescarGrid()

        End Select

    End Sub

    ''' <summary>
    ''' Same defaults as TBtnNuevo, with three differences: it has no MATANEXO case, it fills
    ''' txtrlmatcli_6 before AsignarYEstadoPrecioInicial, and it also enables the radio buttons.
    ''' </summary>
    Private Sub btnNuevaRela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevaRela.Click
        Dim tablaRl As String
        Dim dtPrecio As New DataTable
        Dim dtNumFilas As New DataTable
        tablaRl = tablaRel.ToUpper

        Select Case tablaRl
    'Idioma
            Case "MATIDIOMA"
                txtmatidioma_3.Text = text_1.Text.ToString
                cmbmatidioma_2.SelectedValue = 0
                cmbmatidioma_2.Text = "ESPAÑOL"

                'PROVEEDOR PRINCIPAL
            Case "RLMATPRO"

                dtPrecio = PrecioCosteMaterial(idTabla)
                If dtPrecio.Rows.Count > 0 Then
                    If dtPrecio.Rows(0).Item(0) IsNot System.DBNull.Value Then
                        txtrlmatpro_3.Text = CDbl(dtPrecio.Rows(0).Item(0)).ToString
                    End If
                End If


            Case "RLMATCLI" 'MATERIALES TIENDA

                dtPrecio = PrecioVentaMaterial(idTabla)
                If dtPrecio.Rows.Count > 0 Then
                    If dtPrecio.Rows(0).Item(0) IsNot System.DBNull.Value Then
                        txtrlmatcli_6.Text = CDbl(dtPrecio.Rows(0).Item(0)).ToString
                    End If
                End If

                AsignarYEstadoPrecioInicial()
                EstadoRadioButton(True)

            Case "MATALMACEN"

                ' As in TBtnNuevo, exactly one warehouse row checks the default box, more than one
                ' unchecks it, and none leaves it unchanged.
                dtNumFilas = ComprobarNumFilas("MATALMACEN", tabla)
                If dtNumFilas.Rows.Count = 1 Then
                    chkmatalmacen_5.Checked = True
                ElseIf dtNumFilas.Rows.Count > 1 Then
                    chkmatalmacen_5.Checked = False
                End If


            Case "MATPARTIDA"
                Enlazar_MatPartidas("talla_color")
                Enlazar_MatPartidas("mtrtipo")

        End Select
        dtPrecio.Columns.Clear()
    End Sub

    ''' <summary>
    ''' Cancel button. For RLMATCLI it hides the price boxes and disables the radio buttons. For
    ''' MATETIQUETAS it clears the style of all 21 label buttons, btnEt11 to btnEt73 (seven rows of
    ''' three), and empties the start and end boxes.
    ''' </summary>
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Select Case tablaRel.ToUpper
            Case "RLMATCLI"
                EstadoOcultoCajasPrecio()
                EstadoRadioButton(False)
            Case "MATETIQUETAS"
                btnEt11.ButtonStyle = Nothing
                btnEt12.ButtonStyle = Nothing
                btnEt13.ButtonStyle = Nothing
                btnEt21.ButtonStyle = Nothing
                btnEt22.ButtonStyle = Nothing
                btnEt23.ButtonStyle = Nothing
                btnEt31.ButtonStyle = Nothing
                btnEt32.ButtonStyle = Nothing
                btnEt33.ButtonStyle = Nothing
                btnEt41.ButtonStyle = Nothing
                btnEt42.ButtonStyle = Nothing
                btnEt43.ButtonStyle = Nothing
                btnEt51.ButtonStyle = Nothing
                btnEt52.ButtonStyle = Nothing
                btnEt53.ButtonStyle = Nothing
                btnEt61.ButtonStyle = Nothing
                btnEt62.ButtonStyle = Nothing
                btnEt63.ButtonStyle = Nothing
                btnEt71.ButtonStyle = Nothing
                btnEt72.ButtonStyle = Nothing
                btnEt73.ButtonStyle = Nothing
                TxtIniEti.Text = ""
                TxtFinEti.Text = ""
        End Select

    End Sub

#End Region

End Class
