' Runs the search buttons and related events of a purchase header-and-lines form. Each search
' opens a modal frmBuscar dialog and copies columns of the chosen row into text boxes, either
' through boxes tagged with an entity and a column position (LanzarVentanaBusquedaAG) or through
' fixed column indexes. Line searches then look up supplier or concept prices, a default store and
' unit labels. CalcularDatosLinea and CalculoDatosCabecera recompute totals after changes that
' affect them. State is shared through fields such as tabla, tablaRel, idTablaRel, ultimoBoton and
' idLineaActualizarEstadoStock, and a supplier (text_3) must be chosen before material prices can
' be found.
Imports C1.Win

Partial Public Class AlCompraCab_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'llamadas a ventana de búsqueda y al formulario de tablas
    Sub LanzarVentanaBusquedaAG(ByVal pTipoHerenciaFicha As HerenciaFicha, ByVal pNameBoton As ComponentFactory.Krypton.Toolkit.KryptonButton, ByVal pNameToolTip As ToolTip, ByVal pidCaso As Integer, ByVal pCaso As String)

        Try
            ' Procedure load means the dialog runs a stored procedure whose call text is built
            ' below, not a plain table listing.
            Dim visibles As PREHerramientaBuscarAG.frmBuscar.TipoCarga = PREHerramientaBuscarAG.frmBuscar.TipoCarga.Procedimiento

            ' The call text is "PBuscar_" plus the button Tag, the case id and the quoted case
            ' text. For example, Tag "Proveedor" with 0 and "0" gives PBuscar_Proveedor 0,'0'. The
            ' button's tooltip text is passed along as the dialog's descriptive text.
            Dim formuBusqueda As New PREHerramientaBuscarAG.frmBuscar(visibles, "PBuscar_" & pNameBoton.Tag.ToString & " " & pidCaso.ToString & ",'" & pCaso.ToString() & "'", pNameToolTip.GetToolTip(pNameBoton), tabla)
            formuBusqueda.ShowDialog(Me)
            Dim yaduplicado As Boolean = False
            If formuBusqueda.FilaADevolver IsNot DBNull.Value AndAlso formuBusqueda.FilaADevolver IsNot Nothing AndAlso formuBusqueda.FilaADevolver IsNot DBNull.Value Then
                ' The panel to scan depends on the form layout: Normal uses
                ' SplitContainer2.Panel1, Financiero uses SplitContainer4.Panel2 and Simple uses
                ' SplitContainer1.Panel2.
                If TypeOf (pNameBoton.Parent) Is SplitterPanel Then
                    Dim txtBuscar As SplitterPanel = Nothing
                    If pTipoHerenciaFicha = HerenciaFicha.Normal Then
                        txtBuscar = SplitContainer2.Panel1
                    End If
                    If pTipoHerenciaFicha = HerenciaFicha.Financiero Then
                        txtBuscar = SplitContainer4.Panel2
                    End If
                    If pTipoHerenciaFicha = HerenciaFicha.Simple Then
                        txtBuscar = SplitContainer1.Panel2
                    End If

                    ' One search can fill several boxes at once. Every TextBoxEx whose
                    ' CbBuscarEntidad equals the button Tag, ignoring case, receives the returned
                    ' column at its CbBuscarPosicion, so an id box at position 0 and a name box at
                    ' position 1 are both filled from the same row. Boxes tagged with other
                    ' entities are left untouched.
                    For Each ctrl As Object In txtBuscar.Controls
                        If TypeOf (ctrl) Is CLPTextBox.TextBoxEx Then
                            If TryCast(ctrl, CLPTextBox.TextBoxEx).CbBuscarEntidad IsNot DBNull.Value AndAlso Not (TryCast(ctrl, CLPTextBox.TextBoxEx).CbBuscarEntidad Is Nothing) AndAlso TryCast(ctrl, CLPTextBox.TextBoxEx).CbBuscarEntidad.ToUpper.ToString() = pNameBoton.Tag.ToString().ToUpper Then
                                CType(ctrl, CLPTextBox.TextBoxEx).Text = formuBusqueda.FilaADevolver(CType(ctrl, CLPTextBox.TextBoxEx).CbBuscarPosicion).ToString()
                            End If
                        End If
                    Next
                End If

                ' For buttons placed on a tab page, only the page whose Key matches tablaRel,
                ' ignoring case, is scanned. yaduplicado stops the scan after the first matching
                ' page.
                If TypeOf (pNameBoton.Parent) Is Janus.Windows.UI.Tab.UITabPage Then
                    For i As Integer = 0 To JTab.Controls.Count - 1
                        If yaduplicado = False Then
                            If JTab.TabPages(i).Key.ToUpper = tablaRel.ToUpper Then
                                yaduplicado = True
                                For Each ctrl2 As Object In JTab.TabPages(i).Controls
                                    If TypeOf (ctrl2) Is CLPTextBox.TextBoxEx Then
                                        If TryCast(ctrl2, CLPTextBox.TextBoxEx).CbBuscarEntidad IsNot DBNull.Value AndAlso Not (TryCast(ctrl2, CLPTextBox.TextBoxEx).CbBuscarEntidad Is Nothing) AndAlso TryCast(ctrl2, CLPTextBox.TextBoxEx).CbBuscarEntidad.ToUpper.ToString() = pNameBoton.Tag.ToString().ToUpper Then
                                            CType(ctrl2, CLPTextBox.TextBoxEx).Text = formuBusqueda.FilaADevolver(CType(ctrl2, CLPTextBox.TextBoxEx).CbBuscarPosicion).ToString()
                                        End If
                                    End If
                                Next
                            End If
                        End If
                    Next
                End If

            End If
        Catch ex As Exception
            ' Errors are shown in a message box titled with the method name instead of
            ' propagating. Every handler in this class follows the same pattern.
            MessageBox.Show(ex.Message, "LanzarVentanaBusquedaAG", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnBuscarAlmacen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscarAlmacen.Click
        ' A store can only be searched once a material is set in txtalcompralin_3 and that
        ' material has stock management.
        Try
            Dim myAlmacen As New NEGFichas.Almacen
            If txtalcompralin_3.Text <> "" Then
                If myAlmacen.GestionStock(txtalcompralin_3.Text) Then

                    ' ultimoBoton keeps the clicked button so the search reads its Tag and
                    ' tooltip.
                    ultimoBoton = sender
                    LanzarVentanaBusquedaAG(HerenciaFicha.Financiero, ultimoBoton, ToolTip1, 0, 0)

                    Dim row() As System.Data.DataRow
                    ' The parameter row decides whether negative stock is allowed when the
                    ' material-store relation is created. Its VALOR text is converted with CType
                    ' to Boolean, so text that is neither boolean nor numeric throws and ends in
                    ' the catch below.
                    row = dtParametro.Select("RefParametro='SNEGCC'")
                    If row.Length <> 0 Then
                        ' "NULL" is the marker this form writes into the store box when no store
                        ' applies, so both it and the empty string skip the relation check.
                        If txtalcompralin_19.Text <> "" AndAlso txtalcompralin_19.Text <> "NULL" Then
                            idMatAlmacen = myAlmacen.ComprobarAlmacenMaterial(txtalcompralin_19.Text, txtalcompralin_3.Text, CType(row(0)("VALOR").ToString, Boolean))
                        End If
                    Else
                        ' Without the parameter, the user is told and True is passed, so negative
                        ' stock is allowed by default.
                        MessageBox.Show("El parámetro StockNegativo permite o no el stock negativo " & vbCrLf & "de un material en un almacén de modo genérico, al crearse esa relación. " & vbCrLf & vbCrLf & "Mientras el parámetro no exista, se permitirá el stock negativo por defecto.", "No existe el parámetro StockNegativo.", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        If txtalcompralin_19.Text <> "" AndAlso txtalcompralin_19.Text <> "NULL" Then
                            idMatAlmacen = myAlmacen.ComprobarAlmacenMaterial(txtalcompralin_19.Text, txtalcompralin_3.Text, True)
                        End If
                    End If
                Else
                    System.Windows.Forms.MessageBox.Show("La selección de almacén esta restringida a materiales con gestión de stock.", "Busqueda de Almacén", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
                    ' For a material without stock management, the store box is reset to the
                    ' "NULL" marker. With no material at all (next branch), only the message is
                    ' shown and the store box keeps its value.
                    txtalcompralin_19.Text = "NULL"
                End If
            Else
                System.Windows.Forms.MessageBox.Show("La selección de almacén esta restringida a materiales con gestión de stock.", "Busqueda de Almacén", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarAlmacen_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    'AÑADIDO
    Private Sub BusquedaProveedor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscarProveedor_AlCompraCab.Click
        Try
            ' Header boxes and the discount are cleared first so values from a previously chosen
            ' supplier do not survive a new search.
            LimpiarCajasCabecera()
            text_12.Text = ""

            ultimoBoton = sender
            LanzarVentanaBusquedaAG(HerenciaFicha.Financiero, ultimoBoton, ToolTip1, 0, 0)

            ' After the supplier search fills text_3, payment terms are bound. The supplier's
            ' discount is then loaded into text_12 only when a supplier id is present.
            EnlazarFormaCondicionCobro()
            If text_3.Text <> "" Then
                text_12.Text = negFichaFinanciero.DescuentoProveedor(text_3.Text)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BusquedaProveedor_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ' Búsqueda de los distintos Pedidos de Compra con pasada la Id del Proveedor
    Private Sub BtnBuscarPedCompra_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscarPedCompra.Click
        Try
            ' Generic search: the button Tag alone selects the procedure, with case 0.
            ultimoBoton = sender
            LanzarVentanaBusquedaAG(HerenciaFicha.Financiero, ultimoBoton, ToolTip1, 0, 0)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarPedCompra_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnBuscarCfgContador_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscarCfgContador.Click
        Dim campos, tablaHerencia As String
        Try
            Dim visibles As PREHerramientaBuscarAG.frmBuscar.TipoCarga
            ' Nuevo load passes the button Tag as the table to list and a fixed caption, unlike
            ' the procedure-based search above.
            visibles = PREHerramientaBuscarAG.frmBuscar.TipoCarga.Nuevo
            tablaHerencia = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString()
            campos = "Contadores de albarán"
            Dim busqueda As New PREHerramientaBuscarAG.frmBuscar(visibles, tablaHerencia, campos, tabla.ToString())
            busqueda.ShowDialog(Me)
            ' Column 0 of the chosen row is the counter configuration id and column 1 goes to
            ' text_27. Cancelling leaves FilaADevolver empty and nothing changes.
            If Not IsNothing(busqueda.FilaADevolver) Then
                text_22.Text = busqueda.FilaADevolver(0).ToString()
                text_27.Text = busqueda.FilaADevolver(1).ToString()

                ' A new number is generated from the chosen configuration and the header table,
                ' then kept in NumOficial. The id is converted to Integer for idCfgContador, which
                ' throws if column 0 is not numeric.
                text_1.Text = NegFicha.Contador(text_22.Text, tabla)
                NumOficial = text_1.Text
                idCfgContador = CType(text_22.Text, Integer)

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarCfgContador_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub text_1_KeyUp1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles text_1.KeyUp
        ' Keeps NumOficial in step when the user types the number by hand, so it does not keep the
        ' generated value.
        NumOficial = text_1.Text
    End Sub

    Private Sub BtnBusquedaEspecial_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBusquedaEspecial.Click
        Dim preciosTabla As New DataTable
        Dim almacenesTabla As New DataTable
        Dim myAlmacen As New NEGFichas.Almacen
        Dim precio As Double
        Try
            ' Cuando seleccionamos un proveedor, puede ser que quiera cambiar de tipo de línea
            ' y ya tendría seleccionado un material, con lo que al cambiar de proveedor o no
            ' de tipo de linea los datos del material asignado deberían borrarse.
            txtalcompralin_19.Text = "NULL"
            ' The store description is cleared together with the store id set to "NULL" above, so
            ' an earlier material's store cannot remain on the line.
            almacen_1.Text = ""

            ' The entity name passed to BusquedaRadioButton follows the selected line type:
            ' material or billable concept.
            If RadioButMaterial.Checked = True Then
                BusquedaRadioButton("Material", sender)
            ElseIf RadioButConceptosFacturables.Checked = True Then
                BusquedaRadioButton("CntFacturable", sender)
            End If

            ' Dependiendo si es material o concepto facturable la busqueda especial es diferente
            ' Puede haber lineas sin material e incluso sin concepto si es de tipo mano de obra
            If RadioButMaterial.Checked = True Then
                ' Dependiendo de la forma de cobro el usuario podra o no cambiar el precio
                If txtalcompralin_3.Text <> "" Then
                    ' Supplier prices need both the material and the supplier (text_3).
                    If text_3.Text <> "" Then
                        ' Per the inline notes, the price row holds unit price, discount, internal
                        ' ref and supplier ref in columns 0 to 3. Only the first row is used.
                        preciosTabla = negFichaFinanciero.PrecioProveedor(text_3.Text, txtalcompralin_3.Text)
                        ' The default store is fetched here but applied further down, after the
                        ' unit labels are set.
                        almacenesTabla = myAlmacen.AlmacenPredeterminado(txtalcompralin_3.Text)
                        If preciosTabla.Rows.Count > 0 Then
                            precio = CDbl(preciosTabla.Rows(0).Item(0))
                            ' Format with "#,##0.00" uses the current culture. For example, 1234.5
                            ' shows as 1,234.50 with English separators.
                            txtalcompralin_7.Text = Format(precio, "#,##0.00")
                            txtalcompralin_9.Text = preciosTabla.Rows(0).Item(1).ToString() ' Descuento
                            txtalcompralin_17.Text = preciosTabla.Rows(0).Item(2).ToString() ' Ref Interna
                            txtalcompralin_18.Text = preciosTabla.Rows(0).Item(3).ToString() ' Ref Proveedor
                        Else
                            ' With no price row for this supplier and material, price and discount
                            ' fall back to zero and both references are blanked.
                            txtalcompralin_7.Text = "0"         ' PU
                            txtalcompralin_9.Text = "0"         ' Dcto
                            txtalcompralin_17.Text = ""         ' Ref Int
                            txtalcompralin_18.Text = ""         ' Ref Prode

                        End If
                    Else
                        ' Without a supplier, no prices or default store are loaded, so
                        ' almacenesTabla stays empty and the store stays "NULL". The unit labels
                        ' below are still refreshed.
                        MessageBox.Show("Debería haber seleccionado antes el proveedor", "Asignar Precio", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If

                    '--------------------------------------------------------
                    Dim unidadVenta As String = comprobarUnidadVenta()
                    ' The same sale unit text is shown on three labels, and the internal unit on
                    ' three more below. All six are made visible and black, so they also appear
                    ' after a previous line had hidden or greyed them.
                    LabelEx53.Text = unidadVenta
                    LabelEx86.Text = unidadVenta
                    LabelEx87.Text = unidadVenta

                    LabelEx53.Visible = True
                    LabelEx86.Visible = True
                    LabelEx87.Visible = True

                    LabelEx53.ForeColor = System.Drawing.Color.Black
                    LabelEx86.ForeColor = System.Drawing.Color.Black
                    LabelEx87.ForeColor = System.Drawing.Color.Black

                    Dim unidadInterna As String = comprobarUnidadInterna()
                    LabelEx89.Text = unidadInterna
                    LabelEx90.Text = unidadInterna
                    LabelEx91.Text = unidadInterna

                    LabelEx89.Visible = True
                    LabelEx90.Visible = True
                    LabelEx91.Visible = True

                    LabelEx89.ForeColor = System.Drawing.Color.Black
                    LabelEx90.ForeColor = System.Drawing.Color.Black
                    LabelEx91.ForeColor = System.Drawing.Color.Black

                    '--------------------------------------------------------
                Else
                    ' With no material chosen, only LabelEx63 is set to the generic unit "U".
                    LabelEx63.Text = "U"
                End If
                ' The default store is applied only when a row came back. Otherwise the "NULL"
                ' marker set at the start stays.
                If almacenesTabla.Rows.Count > 0 Then
                    txtalcompralin_19.Text = almacenesTabla.Rows(0).Item(0).ToString()
                    almacen_1.Text = almacenesTabla.Rows(0).Item(1).ToString()

                End If
            ElseIf RadioButConceptosFacturables.Checked = True Then
                If txtalcompralin_4.Text <> "" Then
                    ' A billable concept has a single price source. Discount and references are
                    ' always reset because the concept lookup does not supply them.
                    preciosTabla = negFichaFinanciero.PrecioCntFacturable(txtalcompralin_4.Text)
                    If preciosTabla.Rows.Count > 0 Then
                        precio = CDbl(preciosTabla.Rows(0).Item(0))
                        txtalcompralin_7.Text = Format(precio, "#,##0.00")
                        txtalcompralin_9.Text = "0"         ' Dcto
                        txtalcompralin_17.Text = ""         ' Ref Int
                        txtalcompralin_18.Text = ""         ' Ref Prode

                    Else
                        txtalcompralin_7.Text = "0"         ' PU
                        txtalcompralin_9.Text = "0"         ' Dcto
                        txtalcompralin_17.Text = ""         ' Ref Int
                        txtalcompralin_18.Text = ""         ' Ref Prode
                    End If

                End If
            End If
            ' txtalcompralin_24 is reset to 1 for each new selection before the line totals are
            ' recomputed.
            txtalcompralin_24.Text = 1
            CalcularDatosLinea()
            ' PPUI decides which field gets focus next: txtalcompralin_24 when true,
            ' txtalcompralin_6 otherwise.
            If PPUI = True Then
                txtalcompralin_24.Focus()
            Else
                txtalcompralin_6.Focus()
            End If
            ' Run last so the material now in the box can be compared with the one stored for the
            ' line being edited.
            comprobarModificacion()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBusquedaEspecial_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Compares the idMaterial stored for line idTablaRel with the material now in
    ''' txtalcompralin_3, and asks for confirmation when an existing material is being replaced.
    ''' </summary>
    Private Sub comprobarModificacion()
        Dim dtentrada As New DataTable
        Try
            ' The line id is forced through CLng before being concatenated into the query, so it
            ' enters the SQL as a number.
            dtentrada = NegFicha.EjecutarSelect("SELECT * FROM AlCompraLin WHERE idAlCompraLin=" & CLng(idTablaRel), NEGGeneral.General.tipoAcceso.consulta)
            If dtentrada.Rows.Count > 0 Then
                Dim idmaterial As Integer
                If Not IsDBNull(dtentrada.Rows(0)("idMaterial")) Then
                    idmaterial = CInt(dtentrada.Rows(0)("idMaterial"))
                Else
                    ' -1 marks a line with no stored material.
                    idmaterial = -1
                End If
                Dim nuevoMaterial As Integer
                If txtalcompralin_3.Text = "" Then
                    nuevoMaterial = -1
                Else
                    ' CInt throws on non-numeric text, and the catch below reports it.
                    nuevoMaterial = CInt(txtalcompralin_3.Text)
                End If
                ' Stored values -1 and 0 both mean the line had no material, so new or empty lines
                ' never get the warning. For example, stored 12 with box "15", or with an empty
                ' box (-1), prompts, while stored 0 never prompts.
                If idmaterial <> -1 And idmaterial <> 0 Then
                    If idmaterial <> nuevoMaterial Then
                        ' Yes means cancel the change. The tab and grid are restored, the buttons
                        ' go back to their initial state and the line controls are disabled. No
                        ' keeps the new material, and the user is expected to adjust the stock
                        ' state.
                        If MessageBox.Show("Esta modificando el material de una línea, esta operación conlleva que:             " & "                                                                          " & vbCrLf & vbCrLf & "    - El material originario, si tiene gestión de stock, ha aumentado stock, y no se recuperará al ser modificado por otro material.            " & vbCrLf & vbCrLf & "    - El material nuevo, no aumentará stock, a no ser que se cambie el estado del stock.                                                        " & vbCrLf & vbCrLf & vbCrLf & "Recomendaciones:                                                                                                                              " & vbCrLf & vbCrLf & "    - Si el material original tiene gestión de stock o no esta seguro de si la tiene, cancele la operación, elimine la línea y                " & vbCrLf & "      cree una nueva con el material deseado. [SI]                                                                                            " & vbCrLf & vbCrLf & "    - Si el material original no tiene gestión de stock, continue con la operación, modifique el estado del stock a                           " & vbCrLf & "      'NO ACTUALIZADO' y acepte la línea. [NO]                                                                                                " & vbCrLf & vbCrLf & vbCrLf & "Es preferible cancelar la operación si no se actua con seguridad, ya que puede ocasionar problemas en la gestión del stock.                   " & vbCrLf & vbCrLf & vbCrLf & "                                                                           ¿Desea cancelar la operación?                                                         ", "Información de funcionamiento de EvdeLia", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                            NegFicha.TabVisible(JTab, dt, TDBGrid1, tablaRel, True, True)
                            NegFicha.ManejoBotonesFicha(btnAceptar, btnCancelar, btnNuevaRela, NEGFichas.General.estadoBotones.Inicial)
                            deshabilitarControles(True)
                            ' Si la linea estaba ya añadida se borra al cancelar
                            If estadoRelacion = tipestadoRelacion.Edicion Then
                                ' Deletion happens only in Edicion state. In other states the line
                                ' is simply left out.
                                NegGeneral.EliminarRelacion(tablaRel, idTablaRel, -1L)
                                RefrescarGrid()
                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarModificacion", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    'Busqueda de Condiciones de Cobro
    Private Sub BtnCnPago_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCnPago.Click
        Try
            ' Payment conditions use the Nuevo load with the button Tag as the table.
            Dim visibles As PREHerramientaBuscarAG.frmBuscar.TipoCarga = PREHerramientaBuscarAG.frmBuscar.TipoCarga.Nuevo
            Dim tablaHerencia As String = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString()
            Dim campos As String = "Condición de Pago"
            Dim formuBusqueda As New PREHerramientaBuscarAG.frmBuscar(visibles, tablaHerencia, campos, tabla.ToString())
            formuBusqueda.ShowDialog(Me)
            If Not IsNothing(formuBusqueda.FilaADevolver) Then
                ' Columns 0 to 3 of the chosen row go to text_9, text_28, text_23 and text_19, in
                ' that order.
                text_9.Text = formuBusqueda.FilaADevolver(0).ToString()
                text_28.Text = formuBusqueda.FilaADevolver(1).ToString()
                text_23.Text = formuBusqueda.FilaADevolver(2).ToString()
                text_19.Text = formuBusqueda.FilaADevolver(3).ToString()

            End If
            ' Header totals are recomputed even when the dialog was cancelled and nothing changed.
            CalculoDatosCabecera()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnCnPago_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub btnAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try
            'al Aceptar Compruebo que la tabla de Cabecera o Linea para calcular correctamente los DatosCabecera
            Select Case (tablaRel).ToUpper()
                Case "ALCOMPRALIN"
                    CalculoDatosCabecera()
                    ' Comprobar NSerie
                    If idLineaActualizarEstadoStock > 0 Then
                        ' The pending line gets idTipEstadoStock 1, the grid is refreshed and
                        ' serial numbers are checked. Resetting the id to 0 makes this a one-time
                        ' step, so a later accept does not repeat it.
                        NegFicha.EjecutarSQL("UPDATE AlCompraLin SET idTipEstadoStock=1 WHERE idAlCompraLin=" & idLineaActualizarEstadoStock, NEGGeneral.General.tipoAcceso.consulta)
                        RefrescarGrid()
                        ComprobarNSerie(idLineaActualizarEstadoStock)
                        idLineaActualizarEstadoStock = 0
                    End If
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnAceptar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Try
            'al Cancelar Compruebo que la tabla de Cabecera o Linea para calcular correctamente los DatosCabecera
            Select Case (tablaRel).ToUpper()
                Case "ALCOMPRALIN"
                    ' The store-material relation is removed before the header is recomputed, so
                    ' the totals reflect the line being discarded.
                    BorrarRelaccionAlmacenMaterial()

                    CalculoDatosCabecera()
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnCancelar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Btn_Pry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Pry.Click
        Try
            ' CType throws if the current header or line id cannot be read as an Integer, and the
            ' catch reports it.
            Dim idcabecera As Integer = CType(idTabla, Integer)
            Dim idlinea As Integer = CType(idTablaRel, Integer)
            Dim tablacab As String = tabla.ToString()
            Dim tablalin As String = tablaRel.ToString()

            ' The amount in txtalcompralin_6 is converted with CDbl, so an empty or non-numeric
            ' box throws before the dialog opens.
            Dim frmPro As New PREAsignacionProyectos.frmAsignacionProyectos(idcabecera, idlinea, CDbl(txtalcompralin_6.Text), tablacab, tablalin)

            frmPro.ShowDialog(Me)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Btn_Pry_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub txtalcompralin_5_keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtalcompralin_6.KeyUp, txtalcompralin_10.KeyUp, txtalcompralin_9.KeyUp, text_17.KeyUp, text_12.KeyUp, txtalcompralin_7.KeyUp, txtalcompralin_8.KeyUp, txtalcompralin_13.KeyUp
        ' Every keystroke in these price, discount and quantity boxes recomputes the line. text_17
        ' and text_12 also appear in the header handler below, so both recalculations run for
        ' them.
        CalcularDatosLinea()
    End Sub

    Private Sub text_11_keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles text_19.KeyUp, text_18.KeyUp, text_17.KeyUp, text_12.KeyUp, text_23.KeyUp
        ' Keystrokes in these header boxes recompute header totals on each key release.
        CalculoDatosCabecera()
    End Sub

    Private Sub TDBGridBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDBGridBTN.Click
        Try
            ' A tab Tag of -1 collapses the detail panel under the grid. Any other value shows it.
            ' CInt throws if the Tag is empty.
            If CInt(JTab.TabPages(tablaRel.ToString()).Tag) = -1 Then
                SplitContainer3.Panel2Collapsed = True
            Else
                SplitContainer3.Panel2Collapsed = False
            End If

            ' Once the header status reads FACTURADO, ignoring case, line creation, editing and
            ' deletion are blocked. Any other status enables them again.
            If text_7.Text.ToUpper() = "FACTURADO" Then
                TBtnNuevo.Enabled = False
                TBtnEditar.Enabled = False
                TBtnEliminar.Enabled = False
            Else
                TBtnNuevo.Enabled = True
                TBtnEditar.Enabled = True
                TBtnEliminar.Enabled = True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TDBGridBTN_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class
