' Code-behind for a tariff record form. On load it reads the tariff's Activa flag and shows ACTIVO
' or BAJA. The special search picks either a material or a billable concept, depending on the
' radio buttons, and fills the line's id, description and price boxes. The supplier search then
' fetches that supplier's price and discount for the chosen material and computes a net cost.
' Other handlers do three jobs: reload a combo after its table is edited from the context menu,
' run comprobarMaterialesTarifaObra before closing, and open FRMBuscar against whichever container
' hosts the pressed button.
Imports System.Windows.Forms
Imports NEGGeneral
Imports PREFormFicha
Imports PREFormTablaTipo
Imports PREHerramientaBuscarAG.frmBuscar
Imports NEGFichas
Imports PREHerramientaBuscar

Partial Public Class Tarifa_F_General
    Inherits FormFicha

    Private Sub tarifa_F_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sets the form type before the status lookup below runs.
        tipoFormularioFicha = "simple"

        'Control de los activos de baja
        Dim dtActivoBaja As New DataTable
        ' Expects the query to return a row for idTabla, because the next lines read Rows(0)
        ' directly.
        dtActivoBaja = EstadoChecked(idTabla)
        If (CBool(dtActivoBaja.Rows(0)(0)) = True) Then
            text_2.Text = "ACTIVO"
        ElseIf (CBool(dtActivoBaja.Rows(0)(0)) = False) Then
            text_2.Text = "BAJA"
        End If
    End Sub

    Private Sub tarifa_F_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The flag is cleared only once ultimoBoton has a non-empty name, so activations before
        ' any button press leave it set.
        If (abiertoDesdeBusqueda And ultimoBoton.Name <> "") Then
            abiertoDesdeBusqueda = False
        End If
    End Sub
    ''' <summary>
    ''' Builds the SELECT by concatenating the integer id and returns a one-column table holding
    ''' Activa.
    ''' </summary>
    Private Function EstadoChecked(ByVal idTarifa As Integer) As DataTable
        Dim dt As New DataTable
        dt = negFicha.EjecutarSelect(" SELECT Activa  FROM Tarifa  WHERE (idTarifa = " & idTarifa & ")", Global.NEGGeneral.General.tipoAcceso.Normal)
        Return dt
    End Function
    ''' <summary>
    ''' Looks up PrecioCoste for the material id in txttarlineas_2 and writes it to both the generic
    ''' price and the generic total. A DBNull price shows 0 in both. No row shows a message naming
    ''' the material in txttarlineas_3. A non-numeric id makes CInt throw, and the Catch shows that
    ''' message instead.
    ''' </summary>
    Private Sub PrecioMaterial()
        Dim dt As New DataTable

        Try

            If (txttarlineas_2.Text <> "") Then

                Dim sSQL As String = "SELECT PrecioCoste FROM MatAnexo WHERE idMaterial=" & CInt(txttarlineas_2.Text)

                dt = negFicha.EjecutarSelect(sSQL, Global.NEGGeneral.General.tipoAcceso.Normal)
                If dt.Rows.Count > 0 Then
                    If IsDBNull(dt.Rows(0)(0)) Then
                        txtPrecioGenerico.Text = 0
                        txtTotalGenerico.Text = 0
                    Else
                        txtPrecioGenerico.Text = dt.Rows(0)(0)
                        txtTotalGenerico.Text = dt.Rows(0)(0)
                    End If

                Else
                    MessageBox.Show("El Material :" & vbNewLine _
                                    & txttarlineas_3.Text & vbNewLine _
                                    & "no tiene ningún precio asignado", _
                                            "PrecioMaterial", _
                                            MessageBoxButtons.OK, _
                                            MessageBoxIcon.Information)
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "PrecioMaterial", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Same lookup pattern for a billable concept, keyed on txttarlineas_6. Only txtPrecioVenta is
    ''' written, and the returned value is assigned without a DBNull check.
    ''' </summary>
    Private Sub PrecioCntFacturable()
        Dim dt As New DataTable

        Try
            If (txttarlineas_6.Text <> "") Then

                Dim sSQL As String = "SELECT Precio FROM CntFacturable WHERE idCntFacturable = " & CInt(txttarlineas_6.Text)
                dt = negFicha.EjecutarSelect(sSQL, Global.NEGGeneral.General.tipoAcceso.Normal)
                If dt.Rows.Count > 0 Then
                    txtPrecioVenta.Text = dt.Rows(0)(0)
                Else
                    MessageBox.Show("El CntFacturable: " & vbNewLine _
                                           & txttarlineas_3.Text & vbNewLine _
                                           & "no tiene ningún precio asignado ", _
                                             "PrecioCntFacturable", _
                                             MessageBoxButtons.OK, _
                                             MessageBoxIcon.Information)
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "PrecioCntFacturable", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The combo's CbBuscarEntidad names the table, and the value and text columns follow the
    ''' id/des prefix convention. For example, an entity "Zona" gives idZona and desZona.
    ''' </summary>
    Private Sub CMCombo_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMCombo.ItemClicked

        Dim tabla As String
        Dim cbTexto As String
        Dim cbValor As String
        Dim frmTabla As FormTablaTipo
        Dim sSQL As String
        Dim cb As New CLPComboBox.ComboBoxEx
        'Obtebemos la tabla a la que llama el menú contextual ,esto se ha asignado <CBBuscarEntidad>, 
        ' así coincide con los menus contextuales
        tabla = CType(CType(sender, ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx).CbBuscarEntidad
        cbValor = "id" & tabla
        cbTexto = "des" & tabla

        'Obtenemos puntero del combobox
        cb = CType(CType(sender, ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx)

        sSQL = "SELECT *  FROM " & tabla & ""

        Select Case e.ClickedItem.Name
            Case "NuevoMenuItem"     'asociar sentencias para botón NUEVO del menú
                frmTabla = New FormTablaTipo(tabla, Me.Width, Me.Height, Me.Top)

                '2012.05.03 Estos dos propiedades se olvidan de asignar al llamar al formulario.
                frmTabla.ShowInTaskbar = False
                frmTabla.Dock = DockStyle.Fill
                frmTabla.Owner = Me
                frmTabla.ShowDialog()
                ' Reloads the combo only after the modal editor closes, so rows added there appear
                ' in the list. The form is disposed afterwards.
                negFicha.CargarCombo(tabla, cbValor, cbTexto, 0, cb, Global.NEGGeneral.General.tipoConsulta.Texto, Global.NEGGeneral.General.tipoAcceso.Normal)
                frmTabla.Dispose()
        End Select
    End Sub
    ''' <summary>
    ''' Accept and Close share this handler, so both run comprobarMaterialesTarifaObra before the
    ''' form closes.
    ''' </summary>
    Private Sub TBtnAceptar_Click2(ByVal sender As Object, ByVal e As EventArgs) Handles TBtnAceptar.Click, TBtnCerrar.Click

        comprobarMaterialesTarifaObra()

        Me.Close()
    End Sub
    Private Sub BtnBusquedaEspecial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBusquedaEspecial.Click

        ' Clears the previous line data first, so a cancelled search leaves empty ids and zero
        ' prices instead of stale values.
        txttarlineas_2.Text = ""
        txttarlineas_3.Text = ""
        txttarlineas_4.Text = ""
        txttarlineas_5.Text = ""
        tIncGenerico.Text = 0
        tIncProveedor.Text = 0
        tIncVenta.Text = 0
        txtPrecioGenerico.Text = 0
        txtPrecioProveedor.Text = 0
        txtPrecioVenta.Text = 0

        Dim strQuery As String

        If RadioButMaterial.Checked = True Then

            ' Calls the search procedure with the tariff id and an empty second argument.
            strQuery = " PBuscar_TarLineasMaterial " & idTabla & ",''"

            txttarlineas_6.Text = ""

            ' The entity names and description position set here tell the linked controls which
            ' search result shape to expect. For a material, the description sits at column 2.
            BtnBusquedaEspecial.Tag = "TarLineasMaterial"
            txttarlineas_3.CbBuscarEntidad = "TarLineasMaterial"
            txttarlineas_3.CbBuscarPosicion = 2
            txttarlineas_2.CbBuscarEntidad = "TarLineasMaterial"

            Dim nombretabla As String
            Dim titulo As String
            nombretabla = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString
            titulo = "Buscar Material"

            Using Buscar As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Dataset, strQuery, titulo, tabla.ToString)
            Buscar.ShowDialog(Me)

            ' FilaADevolver is Nothing when the dialog is cancelled. In the material result,
            ' column 0 is the id and column 2 the description.
            If Not (IsNothing(Buscar.FilaADevolver)) Then
                txttarlineas_2.Text = Buscar.FilaADevolver(0).ToString
                txttarlineas_3.Text = Buscar.FilaADevolver(2).ToString
            End If
            End Using

            ' Runs even after a cancel; with txttarlineas_2 cleared above, PrecioMaterial does
            ' nothing.
            PrecioMaterial()

            If txttarlineas_2.Text <> "" Then
                ' Takes the first cell of PrecioMaterialGenerico as the sale price. The call is
                ' made twice so the same value also fills the sale total.
                txtPrecioVenta.Text = negfichaFinanciero.PrecioMaterialGenerico(txttarlineas_2.Text(), "MATERIAL").Rows(0)(0)
                txtTotalVenta.Text = negfichaFinanciero.PrecioMaterialGenerico(txttarlineas_2.Text(), "MATERIAL").Rows(0)(0)
            End If
        ElseIf RadioButConceptosFacturables.Checked = True Then

            strQuery = " PBuscar_TarLineasCntFacturable " & idTabla & ",''"

            BtnBusquedaEspecial.Tag = "TarLineasCntFacturable"
            txttarlineas_3.CbBuscarEntidad = "TarLineasCntFacturable"
            txttarlineas_3.CbBuscarPosicion = 1
            txttarlineas_6.CbBuscarEntidad = "TarLineasCntFacturable"

            Dim nombretabla As String
            Dim titulo As String
            nombretabla = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString
            titulo = "Buscar Material"

            Using Buscar As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Dataset, strQuery, titulo, tabla.ToString)
            Buscar.ShowDialog(Me)

            If Not (IsNothing(Buscar.FilaADevolver)) Then
                txttarlineas_6.Text = Buscar.FilaADevolver(0).ToString
                txttarlineas_3.Text = Buscar.FilaADevolver(1).ToString
            End If
            End Using

            PrecioCntFacturable()

            If txttarlineas_6.Text <> "" Then
                ' The sale total is copied from the price just set rather than fetched a second
                ' time.
                txtPrecioVenta.Text = negfichaFinanciero.PrecioMaterialGenerico(txttarlineas_6.Text, "CNTFACTURABLE").Rows(0)(0)
                txtTotalVenta.Text = txtPrecioVenta.Text
            End If
        End If
        ' Runs after either branch, including when neither radio button is checked.
        EstadoRadioButton(True)
    End Sub

    Private Sub Busqueda_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscarCliente.Click

        ' The client search passes two zero arguments. Result column 0 fills the client id and
        ' column 1 the client name.
        Dim strQuery As String = " PBuscar_clienteActivo 0, 0 "
        Dim nombretabla As String
        Dim titulo As String
        nombretabla = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString
        titulo = "Buscar proveedor relacionado a ese material"

        Using Buscar As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Dataset, strQuery, titulo, tabla.ToString)

        Buscar.ShowDialog(Me)
        If Not (IsNothing(Buscar.FilaADevolver)) Then
            txttarclientes_2.Text = Buscar.FilaADevolver(0).ToString
            txttarclientes_3.Text = Buscar.FilaADevolver(1).ToString
        End If
        End Using
    End Sub

    ''' <summary>
    ''' Needs a material id in txttarlineas_2. If it is empty, CInt throws and the Catch reports the
    ''' error before any dialog opens.
    ''' </summary>
    Private Sub BtnBuscarProveedor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarProveedor.Click

        Dim neg As New NEGFichas.Financiero
        Dim dtProveedor As New DataTable
        Dim porcentaje, precio, descuento, neto As Double
        Dim sSQL As String

        Try
            sSQL = " PBuscar_RLMatPro " & CInt(txttarlineas_2.Text) & ",'MATERIAL'"

            Dim nombretabla As String = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString
            Using Buscar As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Dataset, sSQL, "Buscar proveedor relacionado a ese material", tabla.ToString)
            Buscar.ShowDialog(Me)

            If Not (IsNothing(Buscar.FilaADevolver)) Then
                ' From the relation row, column 1 gives the supplier id, column 2 the supplier
                ' name and column 4 the discount.
                txttarlineas_10.Text = Buscar.FilaADevolver(1).ToString
                proveedor_1.Text = Buscar.FilaADevolver(2).ToString
                txttarlineas_15.Text = Buscar.FilaADevolver(4).ToString

            End If
            End Using

            If txttarlineas_10.Text <> "" Then

                ' PrecioProveedor is keyed on supplier id and material id, and the first row
                ' supplies the Precio and Descuento columns.
                dtProveedor = neg.PrecioProveedor(txttarlineas_10.Text, txttarlineas_2.Text)
                If dtProveedor.Rows.Count > 0 Then
                    precio = CDbl(dtProveedor.Rows(0)("Precio"))
                    Porcentaje = CDbl(dtProveedor.Rows(0)("Descuento"))

                    txtPrecioProveedor.Text = precio.ToString("#,##0.00")
                    txttarlineas_15.Text = Porcentaje.ToString("#,##0.00")

                    ' Descuento is a percentage. For example, precio 200 with Descuento 15 gives
                    ' 30 off and neto 170, shown as 170.00. Thousands and decimal separators
                    ' follow the current culture.
                    descuento = (precio * Porcentaje / 100)
                    neto = precio - descuento

                    txtTotalProveedor.Text = neto.ToString("#,##0.00")
                End If

                ' A "-1" in txttarlineas_4 is cleared. Any other value is replaced by the
                ' supplier's net total, which is the previous total if no price row was found.
                If txttarlineas_4.Text.ToString = "-1" Then
                    txttarlineas_4.Text = ""
                Else
                    txttarlineas_4.Text = txtTotalProveedor.Text
                End If

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarProveedor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Public Overloads Sub LanzarVentanaBusqueda(ByVal nombretabla As String, ByVal boton As ComponentFactory.Krypton.Toolkit.KryptonButton)
        ' Records which search is running before the dialog opens.
        casoBusqueda = nombretabla

        Dim dialogo As FRMBuscar

        ' The constructor depends on the button's container. A SplitterPanel passes
        ' SplitContainer2, idUsuario and True, while a Janus tab page passes JTab and idTabla. Any
        ' other parent hands Nothing to AbrirVentana.
        If TypeOf boton.Parent Is SplitterPanel Then
            dialogo = New FRMBuscar(nombretabla, SplitContainer2, tablaRel, dtSeguridadUsuarioFicha, idUsuario, True, 0, Nothing)
        ElseIf TypeOf boton.Parent Is Janus.Windows.UI.Tab.UITabPage Then
            dialogo = New FRMBuscar(nombretabla, JTab, tablaRel, dtSeguridadUsuarioFicha, idTabla, 0, Nothing)
        Else
            dialogo = Nothing
        End If
        negGeneral.AbrirVentana(dialogo, Me, Global.NEGGeneral.General.tipoFormulario.Dialogo)
    End Sub

End Class
