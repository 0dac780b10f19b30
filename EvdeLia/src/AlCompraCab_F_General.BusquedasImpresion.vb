' Drives the searches, price lookups, recalculations, stock updates and printing of a purchase
' document form made of a header and its lines. Most search buttons store the clicked button in
' ultimoBoton and call LanzarVentanaBusqueda. The follow-up work, such as supplier discount,
' payment description or warehouse check, reads the form fields as soon as that call returns.
' Shared fields tie the handlers together: tablaRel gates line-only actions when it equals
' ALCOMPRALIN, text_3 holds the supplier id and txtalcompralin_3 the material id.
' txtalcompralin_19 holds the warehouse id, or the literal text "NULL" when there is none.
' Printing runs a stored procedure, picks a report file by the supplier's language and shows it in
' a viewer that is a child of MenuMdi.
Partial Public Class AlCompraCab_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

#Region "Declaraciones"

#End Region

#Region "Funciones y Procedimientos Privadas"

    ''' <summary>
    ''' A warehouse may only be searched once a material is chosen and GestionStock reports stock
    ''' management for it. Otherwise the warehouse field is set to "NULL". After the search, the
    ''' chosen warehouse and material are checked through ComprobarAlmacenMaterial, and the result
    ''' is kept in idMatAlmacen.
    ''' </summary>
    Private Sub BtnBuscarAlmacen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarAlmacen.Click
        Dim oAlmacen As New NEGFichas.Almacen
        Dim resul As Boolean

        If txtalcompralin_3.Text <> "" Then
            resul = oAlmacen.GestionStock(CInt(txtalcompralin_3.Text))
            If resul = True Then
                ultimoBoton = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton)
                LanzarVentanaBusqueda((CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton)).Tag.ToString, CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton))
                ' Only the first matching parameter row is used. Its VALOR text must be something
                ' CBool accepts, such as True, False or a number, or the conversion throws.
                Dim datoParametro() As DataRow = dtParametro.Select("NomParametro='STOCKNEGATIVO'")
                If datoParametro.Length <> 0 Then
                    ' Both an empty field and the "NULL" marker mean no warehouse was picked, so
                    ' the material check is skipped.
                    If txtalcompralin_19.Text <> "" AndAlso txtalcompralin_19.Text <> "NULL" Then
                        idMatAlmacen = oAlmacen.ComprobarAlmacenMaterial(CInt(txtalcompralin_19.Text), CInt(txtalcompralin_3.Text), CBool(datoParametro(0)("VALOR").ToString)) '---Solo hay que hacer esta llamada cuando se ha buscado el almacén para asignar el material es decir en la búsqueda desde btnAsignarMaterial.
                    End If
                Else
                    MessageBox.Show("El parametrom STOCKNEGATIVO no esta configurado", "BuscarAlmacen", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else
                MessageBox.Show(" No puedes seleccionar ningún almacén ya que el material seleccionado no tiene gestión de stock", " Busqueda Almacén", MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtalcompralin_19.Text = "NULL"
            End If
        Else
            MessageBox.Show("Antes de escoger un Almacén,debes escoger el Material", "Busqueda Almacén", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub BusquedaProveedor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarProveedor_AlCompraCab.Click
        ' The header boxes and the discount are cleared before searching, so a previous supplier's
        ' values never survive a new pick.
        LimpiarCajasCabecera()
        text_12.Text = ""
        ultimoBoton = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton)
        LanzarVentanaBusqueda((CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton)).Tag.ToString, CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton))
        ' Runs after the search so that the payment and collection binding and the discount use
        ' the supplier just placed in text_3.
        EnlazarFormaCondicionCobro()
        If text_3.Text <> "" Then
            text_12.Text = negFichaFinanciero.DescuentoProveedor(CInt(text_3.Text))
        End If
    End Sub

    Private Sub BtnBuscarPedCompra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarPedCompra.Click
        ultimoBoton = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton)
        LanzarVentanaBusqueda((CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton)).Tag.ToString, CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton))
    End Sub

    ''' <summary>
    ''' casoBusqueda is set before the window opens so later code can tell which table was searched.
    ''' The button's parent decides the host: a SplitterPanel uses SplitContainer4, and a Janus tab
    ''' page uses JTab.
    ''' </summary>
    Public Sub LanzarVentanaBusqueda(ByVal nombretabla As String, ByVal boton As ComponentFactory.Krypton.Toolkit.KryptonButton)

        casoBusqueda = nombretabla
        Dim FrmBusqueda As PREHerramientaBuscar.FRMBuscar

        If TypeOf (boton.Parent) Is SplitterPanel Then
            FrmBusqueda = New PREHerramientaBuscar.FRMBuscar(nombretabla, Me.SplitContainer4, tablaRel, Me.dtSeguridadUsuarioFicha, MenuMdi.idUsuario, False, 0, Nothing)
        ElseIf TypeOf (boton.Parent) Is Janus.Windows.UI.Tab.UITabPage Then
            FrmBusqueda = New PREHerramientaBuscar.FRMBuscar(nombretabla, Me.JTab, tablaRel, Me.dtSeguridadUsuarioFicha, MenuMdi.idUsuario, 0, Nothing)
        Else
            FrmBusqueda = Nothing
        End If
        NegGeneral.AbrirVentana(FrmBusqueda, Me, Global.NEGGeneral.General.tipoFormulario.Buscar) '----Abre Un Buscar Delante de Cualquier Otra Ventana
    End Sub


    ''' <summary>
    ''' The button Tag names the table for both arguments, and idCfgCampo narrows the counters
    ''' offered.
    ''' </summary>
    Private Sub BtnBuscarCfgContador_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarCfgContador.Click

        Dim strNomTablaRel As String = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString
        Dim FrmBusqueda As PREHerramientaBuscar.FRMBuscar

        '----Búsqueda de Numéros de Contador en CfgCampo
        Try

            FrmBusqueda = New PREHerramientaBuscar.FRMBuscar(strNomTablaRel, Me.SplitContainer4, strNomTablaRel, Me.dtSeguridadUsuarioFicha, CInt(idUsuario), False, idCfgCampo, Nothing)

            NegGeneral.AbrirVentana(FrmBusqueda, Me, Global.NEGGeneral.General.tipoFormulario.Buscar)  '----Abre Un Buscar Delante de Cualquier Otra Ventana

            '----Actualizamos el cajón de texto del número oficial
            If FrmBusqueda.DialogResult = System.Windows.Forms.DialogResult.OK Then
                text_1.Text = NegFicha.Contador(CInt(text_22.Text), tabla)
                NumOficial = text_1.Text
                idCfgContador = CInt(text_22.Text)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarCfgContador_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub text_1_KeyUp1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles text_1.KeyUp
        ' Keeps NumOficial equal to whatever the user types, the same as after a counter search.
        NumOficial = text_1.Text
    End Sub

    ''' <summary>
    ''' Fills a line's price fields from either a material or a billable concept, depending on which
    ''' radio button is checked, then recalculates the line.
    ''' </summary>
    Private Sub BtnBusquedaEspecial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBusquedaEspecial.Click
        Dim dtNegFichaFinanciero As New DataTable
        Dim dtNegAlmacenDatos As New DataTable
        Dim oAlmacen As New NEGFichas.Almacen
        Dim dCambio As Double

        'Determino por qué botón he entrando por lo que esta en el Tag.
        '------------------------------------------------------------------
        Try
            ' The warehouse is reset before searching so a new item without a default warehouse
            ' does not inherit the previous line's one.
            txtalcompralin_19.Text = "NULL"
            almacen_1.Text = ""

            If RadioButMaterial.Checked = True Then
                BusquedaRadioButton("Material", sender)
            ElseIf RadioButConceptosFacturables.Checked = True Then
                BusquedaRadioButton("CntFacturable", sender)
            End If

            '--Rescatamos datos del Material o del CNT Facturable.
            '--------------------------------------------------------

            If RadioButMaterial.Checked = True Then
                ' Material prices depend on the supplier. Without a supplier the table stays empty
                ' and the fields below fall back to defaults.
                If txtalcompralin_3.Text <> "" Then
                    If text_3.Text <> "" Then
                        dtNegFichaFinanciero = negFichaFinanciero.PrecioProveedor(CInt(text_3.Text), CInt(txtalcompralin_3.Text))
                        dtNegAlmacenDatos = oAlmacen.AlmacenPredeterminado(CInt(txtalcompralin_3.Text))
                    Else
                        MessageBox.Show("Debería haber seleccionado antes el proveedor", "Asignar Precio", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                End If
                ' Columns 0 to 3 of the supplier price row map in order to the price,
                ' txtalcompralin_9, txtalcompralin_17 and txtalcompralin_18.
                If dtNegFichaFinanciero.Rows.Count > 0 Then
                    dCambio = CDbl(dtNegFichaFinanciero.Rows(0)(0))
                    ' For example, 1234.5 becomes "1,234.50". The separators actually shown follow
                    ' the current culture.
                    txtalcompralin_7.Text = Format(dCambio, "#,##0.00")
                    txtalcompralin_9.Text = dtNegFichaFinanciero.Rows(0)(1).ToString
                    txtalcompralin_17.Text = dtNegFichaFinanciero.Rows(0)(2).ToString
                    txtalcompralin_18.Text = dtNegFichaFinanciero.Rows(0)(3).ToString
                Else
                    txtalcompralin_7.Text = "0"
                    txtalcompralin_9.Text = "0"
                    txtalcompralin_17.Text = ""
                    txtalcompralin_18.Text = ""
                End If
                ' A default warehouse, when one exists, fills both the id box and the name box.
                If dtNegAlmacenDatos.Rows.Count > 0 Then
                    txtalcompralin_19.Text = CInt(dtNegAlmacenDatos.Rows(0)(0))
                    almacen_1.Text = dtNegAlmacenDatos.Rows(0)(1).ToString
                End If

            ElseIf RadioButConceptosFacturables.Checked = True Then
                ' Billable concepts take only a price. The other three fields are always reset
                ' because a concept has no supplier-specific data.
                If txtalcompralin_4.Text <> "" Then
                    dtNegFichaFinanciero = negFichaFinanciero.PrecioCntFacturable(CInt(txtalcompralin_4.Text))
                    If dtNegFichaFinanciero.Rows.Count > 0 Then
                        dCambio = CDbl(dtNegFichaFinanciero.Rows(0)(0))
                        txtalcompralin_7.Text = Format(dCambio, "#,##0.00")
                        txtalcompralin_9.Text = "0"
                        txtalcompralin_17.Text = ""
                        txtalcompralin_18.Text = ""
                    Else
                        txtalcompralin_7.Text = "0"
                        txtalcompralin_9.Text = "0"
                        txtalcompralin_17.Text = ""
                        txtalcompralin_18.Text = ""
                    End If
                End If
            End If

            ' Runs even when no lookup happened, so the line totals always reflect the fields as
            ' they now stand.
            CalcularDatosLinea()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBusquedaEspecial_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    Private Sub BtnCnPago_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCnPago.Click
        ultimoBoton = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton)
        LanzarVentanaBusqueda((CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton)).Tag.ToString, CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton))
        ' The payment description and header totals are refreshed after the search so they match
        ' the new payment condition.
        DescripcionCondicionPago()
        CalculoDatosCabecera()
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        'Actualizamos la base del IGIC por si ha puesto descuentos comerciales.
        If tablaRel.ToUpper = "ALCOMPRALIN" Then CalculoDatosCabecera()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        'Borramos de la tabla AlmacenMaterial el material que tenga CeroS 
        If tablaRel.ToUpper = "ALCOMPRALIN" Then BorrarRelaccionAlmacenMaterial()
    End Sub

#End Region

#Region "Eventos"

    ''' <summary>
    ''' Any key in the quantity, price or discount boxes recomputes the line. text_17 and text_12
    ''' are also handled by text_11_keyup, so a key in them recomputes both line and header.
    ''' </summary>
    Private Sub txtalcompralin_5_keyup(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtalcompralin_6.KeyUp, txtalcompralin_10.KeyUp, txtalcompralin_9.KeyUp, text_17.KeyUp, text_12.KeyUp, txtalcompralin_7.KeyUp, txtalcompralin_8.KeyUp, txtalcompralin_13.KeyUp
        CalcularDatosLinea()
    End Sub

    Private Sub text_11_keyup(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles text_19.KeyUp, text_18.KeyUp, text_17.KeyUp, text_12.KeyUp, text_23.KeyUp
        CalculoDatosCabecera()
    End Sub

    Private Sub TDBGridBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TDBGridBTN.Click
        Try
            ' The Tag of the tab page named by tablaRel decides the grid panel. A value of -1
            ' collapses it, and any other number shows it. A non-numeric Tag lands in the message
            ' box.
            If CInt(JTab.TabPages.Item(tablaRel).Tag) = -1 Then
                Me.SplitContainer3.Panel2Collapsed = True
            Else : Me.SplitContainer3.Panel2Collapsed = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TDBGridBTN_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Only the two delivery-note report items are handled. Any other item leaves the viewer
    ''' unshown, and the viewer is disposed at the end.
    ''' </summary>
    Private Sub CmTBtnImprimir_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMTBtnImprimir.ItemClicked
        Dim frmRep As New PREFormTablaAdvGrid.frmReport("cob")
        Dim dt As New DataTable
        Dim nombre As String = e.ClickedItem.Name
        Dim empresa As String
        Dim ruta As String = CType(e.ClickedItem.Tag, String)

        frmRep.CrystalReportViewer1.Dock = DockStyle.Fill

        Select Case e.ClickedItem.Name.ToUpper
            Case "ALBARANCOMPRA.RPT", "ALBARANCOMPRASINOBSERVACIONES.RPT"
                ' The header id is embedded in the procedure call with single quotes doubled.
                empresa = "Exec AlbaranCompra_RPT '" & Replace(CStr(idTabla), "'", "''") & "'"
                Try
                    nombre = comprobarIdiomaDoc(e.ClickedItem.Name)
                    dt = NegFicha.EjecutarSelect(empresa, Global.NEGGeneral.General.tipoAcceso.SqlServer)
                    ' A path starting with "\\" is used as given. Any other path is appended
                    ' straight to the application folder, so it needs its own leading separator.
                    If Strings.Left(ruta, 2) = "\\" Then
                        frmRep.reportDocument1.FileName = ruta & nombre
                    Else
                        frmRep.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString & ruta & nombre
                    End If

                    frmRep.reportDocument1.SetDataSource(dt)
                    frmRep.CrystalReportViewer1.ReportSource = frmRep.reportDocument1
                    frmRep.CrystalReportViewer1.Visible = True
                    frmRep.MdiParent = MenuMdi
                    frmRep.Dock = DockStyle.Fill
                    MenuMdi.krBotonesMDI.Enabled = True
                    frmRep.Show()

                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Imprimir informe", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try

        End Select
        ' Releases the report and form whenever Show was not reached, whether because the item was
        ' unrecognised or because an exception was raised first.
        If Not frmRep.Visible Then
            frmRep.reportDocument1.Dispose()
            frmRep.Dispose()
        End If

    End Sub
    '-- Primero mira el idioma del proveedor de la Orden Compra --> idIdComprobar,(sino tiene idioma buscado, documento normal,Español) --
    Private Function comprobarIdiomaDoc(ByVal generico As String)
        ' Picks the report file name from the supplier's language. The generic name is returned
        ' when the supplier has no proIdioma row or the language description is ESPAÑOL. Otherwise
        ' it builds "AlbaranCompra" plus SufInformes plus ".rpt", whichever item was clicked; a
        ' suffix of EN gives AlbaranCompraEN.rpt.
        Dim direProveedor As String = text_3.Text
        Dim sql As String = "SELECT idIdiomaAlb FROM proIdioma WHERE idProveedor =" & CInt(direProveedor)
        Dim dtIdiomaAlb As DataTable = NegFicha.EjecutarSelect(sql, Global.NEGGeneral.General.tipoAcceso.SqlServer)
        Dim idIdComprobar As Integer
        Dim dtIdioma As DataTable
        If dtIdiomaAlb.Rows.Count < 1 Then
            Return generico
        Else
            idIdComprobar = dtIdiomaAlb.Rows(0)(0)
            ' Only the first row of each query is read. A missing tipIdioma row makes the Rows(0)
            ' access throw, which the caller's Try reports.
            dtIdioma = NegFicha.EjecutarSelect("SELECT desTipIdioma, SufInformes FROM tipIdioma WHERE idTipIdioma=" & CStr(idIdComprobar), Global.NEGGeneral.General.tipoAcceso.SqlServer)
            If dtIdioma.Rows(0)(0) = "ESPAÑOL" Then
                Return generico
            Else : Return "AlbaranCompra" + dtIdioma.Rows(0)(1) + ".rpt"
            End If
        End If
    End Function

    Private Sub CMTbtnImprimirCuadricula_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMTbtnImprimirCuadricula.ItemClicked
        Dim negAlmacen As New NEGFichas.Almacen
        ' Stock actions apply only while the lines table is the active relation.
        If tablaRel.ToString.ToUpper = "ALCOMPRALIN" Then
            Select Case e.ClickedItem.Name.ToUpper
                Case "STOCKTSTRIPMITEM"
                    ' Walks every grid row and updates stock only for lines not yet updated,
                    ' refreshing after each one. The row count is read once when the loop starts,
                    ' and a message appears for each line already done.
                    For i As Integer = 0 To TDBGrid1.RowCount - 1
                        If negAlmacen.EstadoStockLinea(CInt(TDBGrid1.Item(i, "idAlCompraLin")), tablaRel) = False Then
                            negAlmacen.ActualizarStockCompraLinea(CInt(TDBGrid1.Item(i, "idAlCompraLin")))
                            RefrescarGrid()
                        Else
                            MessageBox.Show(" El Stock de esta línea ya esta actualizado", "Actualizar Stock Línea", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                    Next
                Case "STOCKLINEATSTRIPMITEM"
                    ' Checks only the grid's current row before updating its stock.
                    If negAlmacen.EstadoStockLinea(CInt(TDBGrid1.Item(TDBGrid1.Row, "idAlCompraLin")), tablaRel) = False Then
                        negAlmacen.ActualizarStockCompraLinea(CInt(idTablaRel))
                        RefrescarGrid()
                    Else
                        MessageBox.Show(" El Stock de esta línea ya esta actualizado", "Actualizar Stock Línea", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
            End Select
        End If
    End Sub

    Private Sub TDBGrid1_DoubleClick_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDBGrid1.DoubleClick
        If tablaRel.ToUpper = "ALCOMPRALIN" Then
            ' Normalises the warehouse field on double-click. With no material, or a material of
            ' 0, it becomes "NULL". With a material and an empty warehouse, it also becomes
            ' "NULL".
            If txtalcompralin_3.Text = "" OrElse txtalcompralin_3.Text = 0 Then
                txtalcompralin_19.Text = "NULL"
            ElseIf txtalcompralin_3.Text > 0 Then
                If txtalcompralin_19.Text = "" Then
                    txtalcompralin_19.Text = "NULL"
                End If
            End If
        End If
    End Sub

    Private Sub Btn_Pry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Pry.Click
        Dim idCT As Integer = idTabla
        Dim idCL As Integer = idTablaRel
        Dim nomTabla As String = tabla.ToString
        ' The local variable shadows the form field, so Me is needed to read the field.
        Dim tablaRel As String = Me.tablaRel.ToString
        ' The dialog gets the header id, the line id, txtalcompralin_6 as an integer and both
        ' table names. Using disposes the dialog once it closes.
        Using frmAsignacionProyectos As New PREAsignacionProyectos(idCT, idCL, CInt(txtalcompralin_6.Text), nomTabla, tablaRel)
            frmAsignacionProyectos.ShowDialog()
        End Using
    End Sub


#End Region

End Class
