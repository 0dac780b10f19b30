' Drives the header and line editing of a sales document form: search buttons open search windows
' that fill linked boxes, a chosen client brings its default billing address and payment terms,
' and a chosen material or billable concept brings its price, discount, rate, price trace and
' default store. Line amounts are recomputed by CalcularLineaFinanciero whenever the quantity,
' price or discount boxes change. Header totals are rebuilt by CalcularCabeceraFinanciero from the
' sum of the saved lines, but only once FormularioCargado is set. Loading adds the two stock items
' to the grid menu and resolves the numbering counter. The store search and
' BorrarRelaccionAlmacenMaterial share idMatAlmacen.
Imports NEGGeneral
Imports NEGGeneral.Varios
Imports NEGGeneralAdvGrid
Imports NEGFichas.Agente
Imports System.Data
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports PREFormFichaFinanciero
Imports PREFormTablaAdvGrid
Imports NEGFichas


Partial Public Class AlVenta_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    Friend WithEvents BtnBuscarTalla As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents CMTalla As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AddCalibreItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmbalventalin_22 As CLPComboBox.ComboBoxEx
    Friend WithEvents BtnVerContador As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtalventaanexo_13 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx46 As CLPLabel.LabelEx
    Friend WithEvents text_8 As CLPTextBox.TextBoxEx
    Friend WithEvents text_32 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx18 As CLPLabel.LabelEx
    Friend WithEvents GBFactor As System.Windows.Forms.GroupBox
    Friend WithEvents LabelEx90 As CLPLabel.LabelEx
    Friend WithEvents LabelEx89 As CLPLabel.LabelEx
    Friend WithEvents LabelEx87 As CLPLabel.LabelEx
    Friend WithEvents LabelEx86 As CLPLabel.LabelEx
    Friend WithEvents LabelEx85 As CLPLabel.LabelEx
    Friend WithEvents LabelEx84 As CLPLabel.LabelEx
    ''' <summary>
    ''' The two Factor rows are filled by BtnFactor_Click: _1 holds one unit against the conversion
    ''' factor, and _2 holds one unit against its reciprocal.
    ''' </summary>
    Friend WithEvents FactorB_2 As CLPTextBox.TextBoxEx
    Friend WithEvents FactorA_2 As CLPTextBox.TextBoxEx
    Friend WithEvents FactorB_1 As CLPTextBox.TextBoxEx
    Friend WithEvents FactorA_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtalventalin_24 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx91 As CLPLabel.LabelEx
    Friend WithEvents BtnFactor As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx88 As CLPLabel.LabelEx
    Friend WithEvents Btn_VerNSeries As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnNIFCliVarios As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnMasUtilidades As System.Windows.Forms.Button
    Friend WithEvents CMSMasUtilidades As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents IEnviarEmail As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IAsignarAllPry As System.Windows.Forms.ToolStripMenuItem

    '-----------------------------------------------------
    '-               CODIGO PRIVADO
    '-----------------------------------------------------
#Region "Codigo Privado"

    ''' <summary>
    ''' Looks up the client's address that is marked Predeterminado and has address type id 5. It
    ''' fills the five billing boxes with columns 0–4 of the first row: id, street, town, province
    ''' and postcode.
    ''' </summary>
    Private Sub EnlazarDomicilioPredeterminado()
        Dim dtDomicilio As New DataTable
        Try
            If text_4.Text <> "" Then
                ' CLng turns the client box into a number. A non-numeric value throws before the
                ' query runs, and the Catch shows the error.
                dtDomicilio = NegFicha.EjecutarSelect(" SELECT        CliDomicilio.idCliDomicilio,        CliDomicilio.Direccion,       CliDomicilio.Poblacion,        TipProvincia.DesTipProvincia,        CliDomicilio.CP FROM        CliDomicilio LEFT OUTER JOIN        TipProvincia ON CliDomicilio.idTipProvincia = TipProvincia.idTipProvincia        LEFT OUTER JOIN TIPDOMICILIOCLIENTE ON CLIDOMICILIO.IDTIPDOMICILIOCLIENTE = TIPDOMICILIOCLIENTE.IDTIPDOMICILIOCLIENTE  WHERE        (CliDomicilio.idCliente = " & CStr(CLng(text_4.Text)) & ") AND       (CliDomicilio.Predeterminado = 1) AND        (TIPDOMICILIOCLIENTE.IDTIPDOMICILIOCLIENTE=5) ", Global.NEGGeneral.General.tipoAcceso.Normal)
                ' The boxes are emptied before the rows are checked, so a client with no matching
                ' address leaves them blank rather than showing the previous client's data.
                text_26.Text = ""
                text_27.Text = ""
                text_28.Text = ""
                text_29.Text = ""
                text_30.Text = ""
                If dtDomicilio.Rows.Count > 0 Then
                    text_26.Text = dtDomicilio.Rows(0)(0).ToString()
                    text_27.Text = dtDomicilio.Rows(0)(1).ToString()
                    text_28.Text = dtDomicilio.Rows(0)(2).ToString()
                    ' The postcode is column 4 and the province is column 3, so text_30 and
                    ' text_29 are not filled in column order.
                    text_30.Text = dtDomicilio.Rows(0)(4).ToString()
                    text_29.Text = dtDomicilio.Rows(0)(3).ToString()
                Else
                    MessageBox.Show("El Cliente " & text_5.Text & vbCrLf & " no tiene ningún domicilio como predeterminado ", "Enlazar Domicilio Predeterminado", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EnlazarDomicilioPredeterminado", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the line before a search: quantity becomes 1, and both the material id and the
    ''' concept id become -1, so only the one the search returns is set. Callers treat -1 as
    ''' "nothing chosen".
    ''' </summary>
    Private Sub BusquedaRadioButton(ByVal NombraTabla As String, ByVal sender As Object)
        Try
            txtalventalin_6.Text = CStr(1)
            txtalventalin_4.Text = CStr(-1)
            txtalventalin_3.Text = CStr(-1)
            txtalventalin_5.CbBuscarPosicion = 2
            ' Materials are searched through the entity "MaterialVenta". Any other name is used as
            ' given, so "CntFacturable" runs the procedure "PBuscar_CntFacturable 0, 0".
            If NombraTabla = "Material" Then
                BtnBusquedaEspecial.Tag = NombraTabla & "Venta"
                txtalventalin_5.CbBuscarEntidad = NombraTabla & "Venta"
            Else
                BtnBusquedaEspecial.Tag = NombraTabla
                txtalventalin_5.CbBuscarEntidad = NombraTabla
            End If
            Dim frmBusqueda As PREHerramientaBuscarAG.frmBuscar
            ' The only caller passes BtnBusquedaEspecial as sender, so this reads the Tag set just
            ' above.
            Dim tagBoton As String = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString()
            frmBusqueda = New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Procedimiento, "PBuscar_" & txtalventalin_5.CbBuscarEntidad & " 0, 0", tagBoton, tabla.ToString())
            frmBusqueda.ShowDialog(Me)
            ' Column 0 of the returned row is the id and column 2 is the description. A cancelled
            ' search leaves the reset -1 ids in place.
            If Not IsNothing(frmBusqueda.FilaADevolver) Then
                If NombraTabla = "Material" Then
                    txtalventalin_3.Text = frmBusqueda.FilaADevolver(0).ToString()
                    txtalventalin_5.Text = frmBusqueda.FilaADevolver(2).ToString()
                Else
                    txtalventalin_4.Text = frmBusqueda.FilaADevolver(0).ToString()
                    txtalventalin_5.Text = frmBusqueda.FilaADevolver(2).ToString()
                End If
            End If
            frmBusqueda.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BusquedaRadioButton", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    ''' <summary>
    ''' Empties header boxes that are filled from a search: plain text boxes with a search entity
    ''' and a non-negative position. Counter boxes are excluded, so the document number survives a
    ''' change of client. Only direct children of Panel2 are visited.
    ''' </summary>
    Private Sub LimpiarCajasCabecera()
        Dim ctrl As Object
        Try
            For Each ctrl In SplitContainer4.Panel2.Controls
                ' ctrl is an Object, so these properties are resolved late-bound. All four
                ' conditions are evaluated because they are joined with And.
                If TypeOf ctrl Is CLPTextBox.TextBoxEx AndAlso CBool(ctrl.CbBuscarPosicion >= 0 And ctrl.CbBuscarEntidad <> "CfgContador" And ctrl.CbTipoTexto = CLPTextBox.TipTexto.Normal And ctrl.CbBuscarEntidad <> "") Then
                    ctrl.Text = ""
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "LimpiarCajasCabecera", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    ''' <summary>
    ''' For a new record, NegFicha picks the default counter and writes it into text_1, text_22 and
    ''' text_31. In every state, the number and counter id shown are then copied to NumOficial and
    ''' idCfgContador.
    ''' </summary>
    Private Sub ComprobarContador()
        Try
            If estadoPrincipal = FormFichaFinanciero.tipestadoPrincipal.Nuevo Then
                NegFicha.ComprobarContadorPredefinido(text_1, text_22, text_31, idCfgCampo, tabla)
            End If
            NumOficial = text_1.Text
            ' An empty or non-numeric counter box makes CInt throw, and the error is shown.
            idCfgContador = CInt(text_22.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Comprobar Contador", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    ''' <summary>
    ''' The item names set here are the ones CMTbtnImprimirCuadricula_ItemClicked matches after
    ''' upper-casing them.
    ''' </summary>
    Private Sub AddItemContextMenuStreep()
        Try
            Dim itemStock As New ToolStripMenuItem("Actualizar Stock")
            Dim itemStockLinea As New ToolStripMenuItem("Actualizar Stock Línea")
            itemStock.Name = "StockTStripMItem"
            itemStockLinea.Name = "StockLineaTStripMItem"
            CMTbtnImprimirCuadricula.Items.Add(itemStock)
            CMTbtnImprimirCuadricula.Items.Add(itemStockLinea)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "AddItemContextMenuStreep", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    ' The two stock items AddItemContextMenuStreep puts in the menu: the stock of every line of the note, or of the
    ' line shown, goes out of its warehouse once (NEGFichas.Almacen marks the line as applied).
    Private Sub CMTbtnImprimirCuadricula_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMTbtnImprimirCuadricula.ItemClicked
        Dim negAlmacen As New NEGFichas.Almacen
        ' Only the line table ALVENTALIN is handled. For any other related table, the menu does
        ' nothing here.
        If tablaRel.ToUpper <> "ALVENTALIN" Then Exit Sub
        Dim lineas As New List(Of Integer)
        Select Case e.ClickedItem.Name.ToUpper
            Case "STOCKTSTRIPMITEM"
                ' "Actualizar Stock" collects the idAlVentaLin of every grid row. "Actualizar
                ' Stock Línea" collects only the current line, idTablaRel.
                For i As Integer = 0 To TDBGrid1.RowCount - 1
                    lineas.Add(CInt(TDBGrid1.Item(i, "idAlVentaLin")))
                Next
            Case "STOCKLINEATSTRIPMITEM"
                lineas.Add(CInt(idTablaRel))
        End Select
        For Each idLinea As Integer In lineas
            ' A line whose stock is already applied is skipped with a message. Over the whole
            ' grid, that means one message per already-applied line.
            If negAlmacen.EstadoStockLinea(idLinea, tablaRel) = False Then
                negAlmacen.ActualizarStockVentaLinea(idLinea)
            Else
                MessageBox.Show(" El Stock de esta línea ya esta actualizado", "Actualizar Stock Línea", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Next
        ' Other items in this menu leave the list empty, so they neither update stock nor refresh
        ' the grid.
        If lineas.Count > 0 Then RefrescarGrid()
    End Sub

    ''' <summary>
    ''' Set by BtnBuscarAlmacen_Click from ComprobarAlmacenMaterial and read by
    ''' BorrarRelaccionAlmacenMaterial.
    ''' </summary>
    Private idMatAlmacen As Integer
    ''' <summary>
    ''' Deletes the material-store row recorded in idMatAlmacen, but only while the line is still
    ''' new.
    ''' </summary>
    Private Sub BorrarRelaccionAlmacenMaterial()
        Try
            If estadoRelacion = FormFichaFinanciero.tipestadoRelacion.Nuevo Then
                NegFicha.EjecutarSQL(" DELETE FROM MATALMACEN  WHERE (IDMATALMACEN = " & CStr(idMatAlmacen) & ")", Global.NEGGeneral.General.tipoAcceso.Normal)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BorrarRelaccionAlmacenMaterial", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    ''' <summary>
    ''' Puts 0 in each empty numeric line box, so the CDbl calls in CalcularDatosLinea do not fail
    ''' on an empty string.
    ''' </summary>
    Private Sub ValorInicialDatosLinea()
        Try
            If txtalventalin_6.Text = "" Then
                txtalventalin_6.Text = CStr(0)
            End If
            If txtalventalin_7.Text = "" Then
                txtalventalin_7.Text = CStr(0)
            End If
            If txtalventalin_8.Text = "" Then
                txtalventalin_8.Text = CStr(0)
            End If
            If txtalventalin_9.Text = "" Then
                txtalventalin_9.Text = CStr(0)
            End If
            If txtalventalin_10.Text = "" Then
                txtalventalin_10.Text = CStr(0)
            End If
            If txtalventalin_12.Text = "" Then
                txtalventalin_12.Text = CStr(0)
            End If
            If txtalventalin_13.Text = "" Then
                txtalventalin_13.Text = CStr(0)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ValorInicialDatosLinea", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

#End Region

#Region "Eventos"

    ' Header boxes: text_1 number, text_22 counter id, text_4 client id, text_10 payment condition,
    ' text_11 lines total, text_12/_13 discount % and €, text_24/_25 prompt payment % and €, text_14 taxable
    ' base, text_15 VAT type, text_16 VAT €, text_17/_18 R.E. % and €, text_19/_20 R.F. % and €, text_21
    ' total. Line boxes: txtalventalin_6 quantity, _7 price, _8 subtotal, _9 discount %, _10 discount,
    ' _13 total, _3 material, _4 billable concept, _17 rate, _18 price trace, _19 store.

    Public Sub LanzarVentanaBusqueda(ByVal nombretabla As String, ByVal boton As ComponentFactory.Krypton.Toolkit.KryptonButton)
        casoBusqueda = nombretabla
        Dim FrmBusqueda As PREHerramientaBuscar.FRMBuscar
        ' The search window is given the container the button lives in: SplitContainer4 for header
        ' buttons on a splitter panel, JTab for buttons on a tab page. Any other parent passes
        ' Nothing to AbrirVentana.
        If TypeOf (boton.Parent) Is SplitterPanel Then
            FrmBusqueda = New PREHerramientaBuscar.FRMBuscar(nombretabla, Me.SplitContainer4, tablaRel, Me.dtSeguridadUsuarioFicha, idUsuario, False, 0, Nothing)
        ElseIf TypeOf (boton.Parent) Is Janus.Windows.UI.Tab.UITabPage Then
            FrmBusqueda = New PREHerramientaBuscar.FRMBuscar(nombretabla, Me.JTab, tablaRel, Me.dtSeguridadUsuarioFicha, idUsuario, 0, Nothing)
        Else
            FrmBusqueda = Nothing
        End If
        NegGeneral.AbrirVentana(FrmBusqueda, Me, Global.NEGGeneral.General.tipoFormulario.Busqueda)
    End Sub

    ''' <summary>
    ''' Sends quantity, price and discount % to CalcularLineaFinanciero for the VENTAS entity. It
    ''' writes back the SUBTOTAL, DESCEUROS and TOTALLINEA columns of the first returned row.
    ''' </summary>
    Private Sub CalcularDatosLinea()
        ' Runs outside the Try so blanks are zeroed first. A non-numeric value still reaches CDbl
        ' and is reported by the Catch.
        ValorInicialDatosLinea()
        Try
            Dim dts As DataTable = negFichaFinanciero.CalcularLineaFinanciero(CDbl(txtalventalin_6.Text), CDbl(txtalventalin_7.Text), CDbl(txtalventalin_9.Text), NEGFichas.Financiero.Entidad.VENTAS)
            txtalventalin_8.Text = dts.Rows(0).Item("SUBTOTAL").ToString
            txtalventalin_10.Text = dts.Rows(0).Item("DESCEUROS").ToString
            txtalventalin_13.Text = dts.Rows(0).Item("TOTALLINEA").ToString
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CalcularDatosLinea", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub CalculoDatosCabecera()
        ' Skipped while the form loads, so events raised while it is filled do not total half-loaded data.
        If FormularioCargado Then
            ' Blank percentage boxes become "0" so the CDbl conversions below do not fail.
            For Each caja As CLPTextBox.TextBoxEx In New CLPTextBox.TextBoxEx() {text_12, text_17, text_19, text_24}
                If caja.Text = "" Then caja.Text = "0"
            Next
            Try
                ' The base amount is CalcularSubTotalFactura over the AlVentaLin rows of record
                ' idTabla, so only saved lines count; the line buttons recalculate after a save
                ' for that reason. The VAT % is column 2 of the selected VAT type, and with no
                ' selection the exception is shown.
                Dim dts As DataTable = negFichaFinanciero.CalcularCabeceraFinanciero(negFichaFinanciero.CalcularSubTotalFactura("AlVenta", "AlVentaLin", idTabla), CDbl(text_12.Text), CDbl(text_15.SelectedItem(2)), CDbl(text_17.Text), CDbl(text_19.Text), CDbl(text_24.Text))
                text_11.Text = dts.Rows(0).Item("SUBTOTAL").ToString
                text_13.Text = dts.Rows(0).Item("DESCEUROS").ToString
                text_25.Text = dts.Rows(0).Item("PROPAGOEUROS").ToString
                text_14.Text = dts.Rows(0).Item("BASEIMPONIBLE").ToString
                text_16.Text = dts.Rows(0).Item("IVAEUROS").ToString
                text_18.Text = dts.Rows(0).Item("REEUROS").ToString
                text_20.Text = dts.Rows(0).Item("RFEUROS").ToString
                text_21.Text = dts.Rows(0).Item("TOTALCAB").ToString
            Catch ex As Exception
                MessageBox.Show(ex.Message, "CalculoDatosCabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try
        End If
    End Sub

    Private Sub AlVenta_F_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The menu items are added before the counter is checked, on every load of the form.
        AddItemContextMenuStreep()
        ComprobarContador()
    End Sub

    ' The search buttons: the button's Tag names the table searched, the search fills the linked boxes.
    Private Sub Busqueda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarPedVentaLinea.Click, BtnCliBanco.Click, BtnBuscarCliBanco.Click, BtnBuscarclidomiciliofact.Click, BtnBuscarPry.Click, btnbuscarpersonal.Click
        ' Serves six header buttons. Each button's Tag is the table passed to the search window.
        ultimoBoton = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton)
        LanzarVentanaBusqueda(ultimoBoton.Tag.ToString, ultimoBoton)
    End Sub

    Private Sub BtnBuscarCliente_AlVenta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarCliente_AlVenta.Click
        ' Order matters: linked header boxes are cleared, then the client is searched, then the
        ' address and payment terms are read from the new text_4. If text_4 is empty afterwards,
        ' both following steps do nothing.
        LimpiarCajasCabecera()
        ultimoBoton = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton)
        LanzarVentanaBusqueda(ultimoBoton.Tag.ToString, ultimoBoton)
        EnlazarDomicilioPredeterminado()
        EnlazarFormaCondicionPago()
    End Sub

    ' The client's payment method and terms, its D.P.P. and R.F. % and its VAT type, as the invoice's and the quote's
    ' client searches fill them; the VAT type's change recalculates the totals.
    Private Sub EnlazarFormaCondicionPago()
        If text_4.Text = "" Then Exit Sub
        Try
            ' Row columns: 0 payment method, 1 payment text, 2 D.P.P. %, 3 R.F. %, 4 VAT type, 5
            ' payment condition.
            Dim dt As DataTable = negFichaFinanciero.EnlazarFormaCondicionPago(CInt(text_4.Text))
            If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
                text_9.SelectedValue = dt.Rows(0).Item(0)
                text_32.Text = dt.Rows(0).Item(1).ToString
                text_24.Text = dt.Rows(0).Item(2).ToString
                text_19.Text = dt.Rows(0).Item(3).ToString
                text_10.Text = dt.Rows(0).Item(5).ToString
                ' The VAT type is set last. Its change event (once the form is loaded) copies R.E.
                ' % and recalculates, and the explicit call below also covers the case where the
                ' VAT type did not change.
                text_15.SelectedValue = dt.Rows(0).Item(4)
            End If
            CalculoDatosCabecera()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EnlazarFormaCondicionPago", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnCnPago_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCnPago.Click
        ultimoBoton = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton)
        LanzarVentanaBusqueda(ultimoBoton.Tag.ToString, ultimoBoton)
        ' Totals are recalculated as soon as the payment-condition search window returns.
        CalculoDatosCabecera()
    End Sub

    Private Sub BtnBuscarCfgContador_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarCfgContador.Click
        Dim nombretabla As String = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString
        Try
            ' The counter search is limited by idCfgCampo and opened on the header panel.
            Dim FrmBusqueda As New PREHerramientaBuscar.FRMBuscar(nombretabla, Me.SplitContainer4, nombretabla, Me.dtSeguridadUsuarioFicha, idUsuario, False, idCfgCampo, Nothing)
            NegGeneral.AbrirVentana(FrmBusqueda, Me, Global.NEGGeneral.General.tipoFormulario.Busqueda)
            ' Only an OK result makes a new number from the counter in text_22 for this table.
            ' That number is then stored in NumOficial and idCfgContador, as on load.
            If FrmBusqueda.DialogResult = DialogResult.OK Then
                text_1.Text = NegFicha.Contador(CInt(text_22.Text), tabla)
                NumOficial = text_1.Text
                idCfgContador = CInt(text_22.Text)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarCfgContador_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ' The store can be chosen only for a material with stock management; the material-store link is
    ' then checked (and made) as the STOCKNEGATIVO parameter allows.
    Private Sub BtnBuscarAlmacen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarAlmacen.Click
        Dim oAlmacen As New NEGFichas.Almacen
        ' "-1" is the "no material" value left by BusquedaRadioButton.
        If txtalventalin_3.Text <> "" AndAlso txtalventalin_3.Text <> "-1" Then
            If oAlmacen.GestionStock(CInt(txtalventalin_3.Text)) Then
                ultimoBoton = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton)
                LanzarVentanaBusqueda(ultimoBoton.Tag.ToString, ultimoBoton)
                ' STOCKNEGATIVO's VALOR is read as a Boolean and passed on, so whether a store
                ' without stock is accepted follows that parameter.
                Dim datoParametro() As DataRow = dtParametro.Select("NomParametro='STOCKNEGATIVO'")
                If datoParametro.Length <> 0 Then
                    ' "NULL" is the text this form uses for "no store".
                    If txtalventalin_19.Text <> "" And txtalventalin_19.Text <> "NULL" Then
                        idMatAlmacen = oAlmacen.ComprobarAlmacenMaterial(CInt(txtalventalin_19.Text), CInt(txtalventalin_3.Text), CBool(datoParametro(0)("VALOR").ToString))
                    End If
                Else
                    MessageBox.Show("El parametrom STOCKNEGATIVO no esta configurado", "BuscarAlmacen", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else
                MessageBox.Show(" No puedes seleccionar ningún almacén ya que el material seleccionado no tiene gestión de stock", " Busqueda Almacén", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' Marks the line as having no store, so no material-store link is checked for it.
                txtalventalin_19.Text = "NULL"
            End If
        Else
            MessageBox.Show("Antes de escoger un Almacén,debes escoger el Material", "Busqueda Almacén", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ' Material or billable concept for the line, with the client's price, discount, rate and price
    ' trace, and the material's default store.
    Private Sub BtnBusquedaEspecial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBusquedaEspecial.Click
        Dim dtPrecio As New DataTable
        Dim dtAlmacen As New DataTable
        Dim oAlmacen As New NEGFichas.Almacen
        Try
            ' The store is cleared first, so a material without a default store, or a billable
            ' concept, keeps no store from a previous line.
            txtalventalin_19.Text = "NULL"
            almacen_1.Text = ""
            If RadioButMaterial.Checked = True Then
                BusquedaRadioButton("Material", sender)
                If txtalventalin_3.Text <> "" AndAlso txtalventalin_3.Text <> "-1" Then
                    If text_4.Text <> "" Then
                        ' With no client, dtPrecio stays empty, and the price and discount below
                        ' fall back to 0.
                        dtPrecio = negFichaFinanciero.PrecioCliente(CInt(text_4.Text), CInt(txtalventalin_3.Text), "MATERIAL")
                    Else
                        MessageBox.Show("Debería haber seleccionado antes el cliente", "Asignar Precio", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                    dtAlmacen = oAlmacen.AlmacenPredeterminado(CInt(txtalventalin_3.Text))
                End If
            ElseIf RadioButConceptosFacturables.Checked = True Then
                BusquedaRadioButton("CntFacturable", sender)
                If txtalventalin_4.Text <> "" AndAlso txtalventalin_4.Text <> "-1" Then
                    dtPrecio = negFichaFinanciero.PrecioCntFacturable(CInt(txtalventalin_4.Text))
                End If
            End If
            ' Extra columns are used only when present; a table with only a price column gets
            ' discount 0 and an empty rate and trace. For example, a single price of 12.5 shows as
            ' "12.50" with the current culture's separators, and a cancelled search leaves the ids
            ' at -1 with price and discount 0.
            If dtPrecio.Rows.Count > 0 Then
                txtalventalin_7.Text = Format(CDbl(dtPrecio.Rows(0)(0)), "#,##0.00")
                txtalventalin_9.Text = If(dtPrecio.Columns.Count > 1, dtPrecio.Rows(0)(1).ToString, "0")
                txtalventalin_17.Text = If(dtPrecio.Columns.Count > 2, dtPrecio.Rows(0)(2).ToString, "")
                txtalventalin_18.Text = If(dtPrecio.Columns.Count > 3, dtPrecio.Rows(0)(3).ToString, "")
            Else
                txtalventalin_7.Text = "0"
                txtalventalin_9.Text = "0"
                txtalventalin_17.Text = ""
                txtalventalin_18.Text = ""
            End If
            If dtAlmacen.Rows.Count > 0 Then
                txtalventalin_19.Text = dtAlmacen.Rows(0)(0).ToString
                almacen_1.Text = dtAlmacen.Rows(0)(1).ToString
            End If
            ' The line totals are recomputed from the new price and discount.
            CalcularDatosLinea()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBusquedaEspecial_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub text_1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles text_1.KeyUp
        ' NumOficial follows every keystroke, so a typed number replaces the one generated from
        ' the counter.
        NumOficial = text_1.Text
    End Sub

    ''' <summary>
    ''' _8, _10 and _13 are outputs of CalcularDatosLinea, so a value typed in them is replaced at
    ''' once by the computed one.
    ''' </summary>
    Private Sub Lineas_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtalventalin_6.KeyUp, txtalventalin_7.KeyUp, txtalventalin_8.KeyUp, txtalventalin_9.KeyUp, txtalventalin_10.KeyUp, txtalventalin_13.KeyUp
        CalcularDatosLinea()
    End Sub

    ''' <summary>
    ''' text_18 is the R.E. € output, so typing in it is overwritten by the recalculation.
    ''' </summary>
    Private Sub Cabecera_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles text_12.KeyUp, text_17.KeyUp, text_18.KeyUp, text_19.KeyUp, text_24.KeyUp
        CalculoDatosCabecera()
    End Sub

    ' A line saved, dropped or removed (Eliminar): the header totals are rebuilt from the lines, as the order's form does.
    Private Sub btnAceptarLinea_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAceptar.Click, btnCancelar.Click, TBtnEliminar.Click
        CalculoDatosCabecera()
    End Sub

    ' The VAT type brings its R.E. % (column 3); the header totals are recalculated.
    Private Sub text_15_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles text_15.SelectedIndexChanged
        ' Skipped while loading, so the stored R.E. % is not replaced when the combo is first
        ' filled.
        If FormularioCargado = True Then
            ' Column 0 is the VAT type id. An id of 0 or less keeps the current R.E. %.
            If text_15.SelectedItem(0) > 0 Then
                text_17.Text = text_15.SelectedItem(3)
            End If
            CalculoDatosCabecera()
        End If
    End Sub

    Private Sub CMCombo_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMCombo.ItemClicked
        Dim tablaTipo As String
        Dim cmbCombo As CLPComboBox.ComboBoxEx
        ' The combo that opened the menu names the type table; its columns are id<tabla> and des<tabla>.
        cmbCombo = CType(CType(sender, ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx)
        tablaTipo = cmbCombo.CbBuscarEntidad
        Select Case e.ClickedItem.Name
            Case "NuevoMenuItem"
                Dim frmTablaTipo As New PREFormTablaTipo.FormTablaTipo(tablaTipo, Me.Width, Me.Height, Me.Top)
                frmTablaTipo.ShowInTaskbar = False
                frmTablaTipo.Dock = DockStyle.Fill
                frmTablaTipo.Owner = Me
                frmTablaTipo.ShowDialog()
                frmTablaTipo.Dispose()
                ' After the editor closes, the combo is reloaded so new entries appear. For
                ' example, the entity TipProvincia reloads from idTipProvincia and
                ' desTipProvincia.
                NegFicha.CargarCombo(tablaTipo, "id" & tablaTipo, "des" & tablaTipo, 0, cmbCombo, Global.NEGGeneral.General.tipoConsulta.General, Global.NEGGeneral.General.tipoAcceso.FichaGeneral)
        End Select
    End Sub

    Private Sub BtnNIFCliVarios_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNIFCliVarios.Click
        Try
            Dim frm As New frmNIFCliVarios(CInt(idTabla))
            frm.ShowDialog(Me)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnNIFCliVarios_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnMasUtilidades_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMasUtilidades.Click
        ' The menu opens at the mouse position in screen coordinates.
        CMSMasUtilidades.Show(Cursor.Position)
    End Sub

    ' As in the quotation form: while the billing address box takes a typed address, a click on the
    ' province box picks the province from TipProvincia.
    Private Sub text_29_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles text_29.Click
        If text_26.CbTipoTexto = CLPTextBox.TipTexto.Numerico Then
            Dim frm As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Tabla, "TipProvincia", "Seleccione una provincia", tabla.ToString)
            frm.ShowDialog(Me)
            If Not IsNothing(frm.FilaADevolver) Then
                ' Column 1 of the chosen province row, its description, is written as text.
                text_29.Text = frm.FilaADevolver(1).ToString
            End If
        End If
    End Sub

    ' Como en la factura y el pedido: asignar la línea a proyectos, ver sus números de serie, y la
    ' cantidad calculada en otras unidades (frmUnidades la deja en TMPCantVenta).
    Private Sub Btn_Pry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Pry.Click
        Try
            ' The quantity box must hold a number. An empty one throws and is reported.
            Dim frm As New PREAsignacionProyectos.frmAsignacionProyectos(CInt(idTabla), CInt(idTablaRel), CDbl(txtalventalin_6.Text), tabla, tablaRel, txtalventalin_5.Text)
            frm.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Btn_Pry_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Btn_VerNSeries_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_VerNSeries.Click
        Try
            ' Shows the serial numbers traced for the current AlVentaLin line, idTablaRel.
            Dim frm As New PRENSerie.FrmNSerieTrazabilidad("AlVentaLin", CInt(idTablaRel), txtalventalin_5.Text)
            frm.ShowDialog(Me)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Btn_VerNSeries_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnUnidades_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnUnidades.Click
        Try
            Dim IdMat As Integer = -1
            Dim CantPte As Double = 0
            ' Empty boxes are sent as material -1 and quantity 0.
            If txtalventalin_3.Text <> "" Then IdMat = CInt(txtalventalin_3.Text)
            If txtalventalin_6.Text <> "" Then CantPte = CDbl(txtalventalin_6.Text)
            Dim Formulario As New PREFaVenta.frmUnidades(IdMat, CantPte)
            Formulario.ShowDialog()
            ' After the dialog closes, the first TMPCantVenta row gives the new quantity. The
            ' table is then emptied so a later use does not pick up this quantity again; an empty
            ' table leaves the line unchanged.
            Dim dthunidades As DataTable = NegFicha.EjecutarSelect("SELECT * FROM TMPCantVenta ", Global.NEGGeneral.General.tipoAcceso.Empresa)
            If dthunidades.Rows.Count > 0 Then
                txtalventalin_6.Text = CDbl(dthunidades.Rows(0)("Cantidad"))
                CalcularDatosLinea()
                NegFicha.EjecutarSQL("DELETE FROM TMPCantVenta ", Global.NEGGeneral.General.tipoAcceso.Empresa)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnUnidades_Click", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    ' El grupo Factor se muestra y se oculta; muestra cuántas unidades de venta hacen una interna del material y al
    ' revés (ConversionVentas de una unidad interna: el factor de MatUdMedidaAB en un sentido u otro, 1 sin él).
    Private EstadoGBFactor As Boolean
    Private Sub BtnFactor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnFactor.Click
        ' EstadoGBFactor records whether the group is showing. Each click flips it.
        If EstadoGBFactor = True Then
            EstadoGBFactor = False
            GBFactor.SendToBack()
            GBFactor.Visible = False
        Else
            EstadoGBFactor = True
            GBFactor.BringToFront()
            GBFactor.Visible = True
            ' Val gives 0 for an empty or non-numeric material box.
            Dim Factor As Double = negFichaFinanciero.ConversionVentas(text_1.Text, CInt(Val(txtalventalin_3.Text)), 1, "INTERNA")
            FactorA_1.Text = 1
            FactorB_1.Text = Factor
            FactorA_2.Text = 1
            ' The reverse direction is the reciprocal: a factor of 4 shows 1 = 4 and 1 = 0.25. A
            ' factor of 0 gives an infinite Double instead of an exception.
            FactorB_2.Text = 1 / Factor
        End If
    End Sub

    ' Como en la factura: el calibre / talla se elige de MtrTalla y llena las cajas que lo buscan (id y abreviatura).
    Private Sub BtnBuscarTalla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarTalla.Click
        Try
            Dim busq As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Tabla, "mtrtalla", "Buscar Calibre / Talla", tabla.ToString())
            busq.ShowDialog(Me)
            If Not IsNothing(busq.FilaADevolver) Then
                ' Each box takes the column given by its own CbBuscarPosicion, so the boxes decide
                ' which columns of the mtrtalla row they show.
                txtalventalin_23.Text = busq.FilaADevolver(txtalventalin_23.CbBuscarPosicion).ToString()
                Talla_3.Text = busq.FilaADevolver(Talla_3.CbBuscarPosicion).ToString()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarTalla_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

End Class
