' Handles the events of a purchase order record form: header and line fields, supplier,
' payment-terms and counter searches, line price lookup, printing of the order report and new
' entries for type combos. Searches go through LanzarVentanaBusqueda, which opens the search
' window inside the splitter or tab container that holds the clicked button. Each handler then
' fills the derived fields and recalculates, with CalculoDatosCabecera for header totals or
' CalcularDatosLinea for the current line. ultimoBoton and casoBusqueda record the last search so
' the Activated handler can reopen it, while NumOficial and idCfgContador are kept in step with
' the text_1 number and the text_22 counter id. Printing picks a report file for the supplier's
' language through comprobarIdiomaDoc.
Partial Public Class PedCompra_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

#Region "Declaración de variables"

#End Region

#Region "Métodos Básicos"

    Private Sub text_15_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles text_15.SelectedIndexChanged
        ' Nothing runs until FormularioCargado is set, so filling the combo during load does not
        ' trigger a recalculation. A selected item whose column 0 is positive copies its column 3
        ' into text_17. Header totals are recalculated in either case.
        If FormularioCargado = True Then
            If text_15.SelectedItem(0) > 0 Then
                text_17.Text = text_15.SelectedItem(3)
            End If
            CalculoDatosCabecera()
        End If
    End Sub

#End Region

#Region "Métodos Búsqueda"
    Private Sub Busqueda_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscarProveedor.Click
        ' The header boxes and the discount are cleared first, so data from the previous supplier
        ' does not stay if the search returns nothing.
        LimpiarCajasCabecera()
        Me.text_12.Text = ""
        ' Remembered so that PedCompra_F_General_Activated can relaunch the same search when the
        ' form is reached from a search.
        ultimoBoton = sender
        LanzarVentanaBusqueda(CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString, sender)
        EnlazarFormaCondicionCobro()
        ' The supplier discount is only looked up when the search has filled the supplier code in
        ' text_4; otherwise text_12 stays empty.
        If text_4.Text <> "" Then Me.text_12.Text = negFichaFinanciero.DescuentoProveedor(text_4.Text)
    End Sub
    Public Sub LanzarVentanaBusqueda(ByVal nombretabla As String, ByVal boton As ComponentFactory.Krypton.Toolkit.KryptonButton)
        ' Kept in casoBusqueda so the Activated handler can repeat this search later with the same
        ' table.
        casoBusqueda = nombretabla
        Dim frmbusc As PREHerramientaBuscar.FRMBuscar
        ' The host container is chosen by the button's parent: a splitter panel uses
        ' SplitContainer4 and a tab page uses JTab. Any other parent leaves frmbusc as Nothing,
        ' which is still passed to AbrirVentana.
        If TypeOf boton.Parent Is SplitterPanel Then
            frmbusc = New PREHerramientaBuscar.FRMBuscar(nombretabla, SplitContainer4, tablaRel, Me.dtSeguridadUsuarioFicha, MenuMdi.idUsuario, False, 0, Nothing)
        ElseIf TypeOf boton.Parent Is Janus.Windows.UI.Tab.UITabPage Then
            frmbusc = New PREHerramientaBuscar.FRMBuscar(nombretabla, JTab, tablaRel, Me.dtSeguridadUsuarioFicha, MenuMdi.idUsuario, 0, Nothing)
        Else
            frmbusc = Nothing
        End If
        NegGeneral.AbrirVentana(frmbusc, Me, 1)
    End Sub

    Private Sub BtnBuscarCfgContador_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarCfgContador.Click
        ' The button's Tag names the table. It is used both as the search table and as the
        ' relation table.
        Dim nombretabla As String = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString
        Try
            Dim frmbusc As New PREHerramientaBuscar.FRMBuscar(nombretabla, SplitContainer4, nombretabla, dtSeguridadUsuarioFicha, idUsuario, False, idCfgCampo, Nothing)
            NegGeneral.AbrirVentana(frmbusc, Me, 1)
            ' Runs only when a counter was chosen, which the search wrote into text_22. An empty or
            ' non-numeric value makes CInt throw, which is shown and leaves NumOficial and
            ' idCfgContador unchanged.
            If frmbusc.DialogResult = System.Windows.Forms.DialogResult.OK Then
                text_1.Text = NegFicha.Contador(CInt(text_22.Text), Tabla)
                NumOficial = text_1.Text
                idCfgContador = CInt(text_22.Text)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarCfgContador_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub text_1_KeyUp1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles text_1.KeyUp
        ' Keeps NumOficial equal to the number the user types, not only to the number a counter
        ' produced.
        NumOficial = text_1.Text
    End Sub

    Private Sub BtnBusquedaEspecial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBusquedaEspecial.Click
        Dim precio As Double
        Dim dtprecio As New DataTable
        Try
            ' Clears txtpedcompralinea_20, then runs the search for the item kind chosen by the
            ' radio buttons.
            txtpedcompralinea_20.Text = ""
            If RadioButMaterial.Checked Then
                BusquedaRadioButton("Material", sender)
            ElseIf RadioButConceptosFacturables.Checked Then
                BusquedaRadioButton("CntFacturable", sender)
            End If
            If RadioButMaterial.Checked Then
                ' A supplier price needs both the material code and the supplier code. Without a
                ' supplier only a message is shown, dtprecio stays empty, and the line falls to
                ' the zero defaults below.
                If Not txtpedcompralinea_3.Text = "" Then
                    If Not text_4.Text = "" Then
                        dtprecio = negFichaFinanciero.PrecioProveedor(text_4.Text, txtpedcompralinea_3.Text)
                    Else
                        MessageBox.Show("Debería haber seleccionado antes el proveedor", "Asignar Precio", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                End If
                If dtprecio.Rows.Count > 0 Then
                    ' Columns 0 to 3 of the first row fill the price and then _9, _17 and _18. The
                    ' price is formatted with thousands grouping and two decimals in the current
                    ' culture, so 1234.5 becomes 1,234.50 with English separators.
                    precio = dtprecio.Rows(0).Item(0)
                    txtpedcompralinea_7.Text = Format(precio, "#,##0.00")
                    txtpedcompralinea_9.Text = dtprecio.Rows(0).Item(1).ToString
                    txtpedcompralinea_17.Text = dtprecio.Rows(0).Item(2).ToString
                    txtpedcompralinea_18.Text = dtprecio.Rows(0).Item(3).ToString
                Else
                    txtpedcompralinea_7.Text = "0"
                    txtpedcompralinea_9.Text = "0"
                    txtpedcompralinea_17.Text = ""
                    txtpedcompralinea_18.Text = ""

                End If
            ElseIf RadioButConceptosFacturables.Checked Then
                ' With no concept code the line fields keep their previous values instead of being
                ' reset to zero.
                If Not txtpedcompralinea_4.Text = "" Then
                    dtprecio = negFichaFinanciero.PrecioCntFacturable(txtpedcompralinea_4.Text)
                    If dtprecio.Rows.Count > 0 Then
                        precio = dtprecio.Rows(0).Item(0)
                        txtpedcompralinea_7.Text = Format(precio, "#,##0.00")
                        txtpedcompralinea_9.Text = "0"
                        txtpedcompralinea_17.Text = ""
                        txtpedcompralinea_18.Text = ""
                    Else
                        txtpedcompralinea_7.Text = "0"
                        txtpedcompralinea_9.Text = "0"
                        txtpedcompralinea_17.Text = ""
                        txtpedcompralinea_18.Text = ""

                    End If
                End If
            End If
            ' Line totals are recalculated on every path, including when neither radio button is
            ' checked.
            CalcularDatosLinea()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBusquedaEspecial_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnCnPago_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCnPago.Click
        ultimoBoton = sender
        LanzarVentanaBusqueda(CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString, sender)
        DescripcionCondicionPago()
        CalculoDatosCabecera()
    End Sub
#End Region

#Region " Métodos de la ficha "
    ''' <summary>
    ''' Editing any of these line fields recalculates the line. txtpedcompralinea_19 then mirrors
    ''' txtpedcompralinea_6.
    ''' </summary>
    Private Sub txtpedcompralinea_5_keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpedcompralinea_6.KeyUp, txtpedcompralinea_9.KeyUp, txtpedcompralinea_10.KeyUp, txtpedcompralinea_7.KeyUp, txtpedcompralinea_8.KeyUp, txtpedcompralinea_13.KeyUp
        CalcularDatosLinea()
        txtpedcompralinea_19.Text = txtpedcompralinea_6.Text
    End Sub
    Private Sub text_11_keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles text_12.KeyUp, text_18.KeyUp, text_19.KeyUp, text_17.KeyUp, text_23.KeyUp
        CalculoDatosCabecera()
    End Sub
    Private Sub btnAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        ' Only accepting a line of the pedcompralinea relation recalculates the header totals, so
        ' they include the line just accepted.
        Select Case tablaRel
            Case "pedcompralinea"
                CalculoDatosCabecera()
        End Select
    End Sub

#End Region

#Region "Métodos de Impresión"
    Private Sub CmTBtnImprimir_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMTBtnImprimir.ItemClicked
        Dim frmNavegador As New PREFormTablaAdvGrid.frmReport("cob")
        Dim consulta As String
        Dim myds As New DataTable
        Dim NombreInforme = e.ClickedItem.Name
        Dim rutaInforme As String
        rutaInforme = e.ClickedItem.Tag
        frmNavegador.CrystalReportViewer1.Dock = DockStyle.Fill
        Select Case e.ClickedItem.Name.ToUpper
            Case "PEDIDOCOMPRA.RPT", "PEDIDOCOMPRASINOBSERVACIONES.RPT"
                ' The record id is passed to the stored procedure with any single quote doubled.
                consulta = "Exec PedidoCompra_RPT '" & Replace(CStr(idTabla), "'", "''") & "'"
                Try
                    NombreInforme = comprobarIdiomaDoc(e.ClickedItem.Name)
                    myds = NegFicha.EjecutarSelect(consulta, 0)
                    ' The item's Tag holds the report folder. A path starting with \\ is used as
                    ' is, and any other path is appended to the application folder. For example, a
                    ' Tag of \Informes\ gives the application folder followed by
                    ' \Informes\PedidoCompra.rpt.
                    If Microsoft.VisualBasic.Left(rutaInforme, 2) = "\\" Then
                        frmNavegador.reportDocument1.FileName = rutaInforme & NombreInforme
                    Else
                        frmNavegador.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString & rutaInforme & NombreInforme
                    End If
                    frmNavegador.reportDocument1.SetDataSource(myds)
                    frmNavegador.CrystalReportViewer1.ReportSource = frmNavegador.reportDocument1
                    frmNavegador.CrystalReportViewer1.Visible = True
                    frmNavegador.MdiParent = MenuMdi
                    frmNavegador.Dock = DockStyle.Fill
                    MenuMdi.krBotonesMDI.Enabled = True
                    frmNavegador.Show()
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Imprimir informe", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try
        End Select
        ' If the viewer was never shown, because of another menu item or a failure, the report
        ' document and the form are disposed here.
        If Not frmNavegador.Visible Then
            frmNavegador.reportDocument1.Dispose()
            frmNavegador.Dispose()
        End If
    End Sub

    Private Function comprobarIdiomaDoc(ByVal generico As String)
        Dim codProve As String = text_4.Text
        Dim idProve As Integer
        ' A supplier code that is not numeric leaves idProve at 0.
        Integer.TryParse(codProve, idProve)
        Dim dtPedido As DataTable = NegFicha.EjecutarSelect("SELECT idIdiomaPed FROM proIdioma WHERE idProveedor =" & idProve, 0)
        ' A supplier with no language row keeps the generic report name.
        If dtPedido.Rows.Count < 1 Then
            Return generico
        Else
            Dim i As Integer = dtPedido.Rows(0)(0)
            ' If tipIdioma has no row for that id, Rows(0) throws, and the print handler's Try
            ' shows the error.
            Dim dtIdioma As DataTable = NegFicha.EjecutarSelect("SELECT desTipIdioma, SufInformes FROM tipIdioma WHERE idTipIdioma=" & i, 0)
            If dtIdioma.Rows(0)(0) = "ESPAÑOL" Then
                Return generico
            Else
                ' Any language other than ESPAÑOL builds PedidoCompra plus the suffix plus .rpt,
                ' whichever generic name was passed. For example, a suffix of EN gives
                ' PedidoCompraEN.rpt.
                Return "PedidoCompra" + dtIdioma.Rows(0)(1) + ".rpt"
            End If
        End If
    End Function
#End Region

#Region "Gestionar Centros de coste"

#Region "Otros métodos"
    Private Sub TDBGridBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TDBGridBTN.Click
        Try
            ' The Tag of the tab page for the current relation decides the layout. A value of -1
            ' collapses the second panel, and a Tag that is not numeric throws and is shown.
            If CInt(JTab.TabPages.Item(tablaRel).Tag) = -1 Then
                SplitContainer3.Panel2Collapsed = True
            Else
                SplitContainer3.Panel2Collapsed = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TDBGridBTN_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region
#End Region

#Region "Proyectos"
    Private Sub Btn_Pry_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Pry.Click
        Dim id_Tabla As Integer = idTabla
        Dim id_TablaRel As Integer = idTablaRel
        Dim part1 As String = tabla.ToString
        Dim part2 As String = tablaRel.ToString
        ' Opens project assignment modally for the current record and line, with
        ' txtpedcompralinea_6 and both table names. Using disposes the form once it closes.
        Using formPry As New PREAsignacionProyectos(id_Tabla, id_TablaRel, txtpedcompralinea_6.Text, part1, part2)
            formPry.ShowDialog()
        End Using
    End Sub
#End Region

    Private Sub text_28_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub text_31_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

#Region "Eventos del formulario"

    ' A new order takes the predefined counter (text_1 number, text_22 counter id, text_27 its name).
    Private Sub ComprobarContador()
        Try
            ' The predefined counter is applied only to a new order. For an existing order the two
            ' fields are read from whatever text_1 and text_22 already hold, and an empty text_22
            ' makes CInt throw and is shown.
            If estadoPrincipal = tipestadoPrincipal.Nuevo Then
                NegFicha.ComprobarContadorPredefinido(text_1, text_22, text_27, idCfgCampo, tabla)
            End If
            NumOficial = text_1.Text
            idCfgContador = CInt(text_22.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Comprobar Contador", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Private Sub PedCompra_F_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComprobarContador()
    End Sub

    Private Sub PedCompra_F_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        'Comprobamos si el formulario se ha abierto desde búsqueda
        MenuMdi.krBotonesMDI.Enabled = False
        ' The flag is cleared after relaunching, so the search reopens only on the first
        ' activation after arriving from a search.
        If abiertoDesdeBusqueda = True And ultimoBoton.Name <> "" Then
            LanzarVentanaBusqueda(casoBusqueda, ultimoBoton)
            abiertoDesdeBusqueda = False
        End If
    End Sub

    Private Sub CMCombo_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMCombo.ItemClicked
        Dim tabla As String
        Dim campoID As String
        Dim campoDes As String
        Dim cmbCombo As CLPComboBox.ComboBoxEx
        ' The combo that opened the menu names the type table; its columns are id<tabla> and des<tabla>.
        cmbCombo = CType(CType(sender, ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx)
        tabla = cmbCombo.CbBuscarEntidad
        campoID = "id" & tabla
        campoDes = "des" & tabla
        Select Case e.ClickedItem.Name
            Case "NuevoMenuItem"
                Dim frmTablaTipo As New PREFormTablaTipo.FormTablaTipo(tabla, Me.Width, Me.Height, Me.Top)
                frmTablaTipo.ShowInTaskbar = False
                frmTablaTipo.Dock = DockStyle.Fill
                frmTablaTipo.Owner = Me
                ' The type table editor is modal, so the combo is reloaded only after it closes
                ' and then shows any new entry.
                frmTablaTipo.ShowDialog()
                NegFicha.CargarCombo(tabla, campoID, campoDes, 0, cmbCombo, Global.NEGGeneral.General.tipoConsulta.General, Global.NEGGeneral.General.tipoAcceso.FichaGeneral)
        End Select
    End Sub

#End Region

End Class
