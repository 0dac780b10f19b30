' Extends the financial record form for loans, handling the header and line boxes, search windows,
' totals, a default-address lookup and a follow-up grid. Each search button's Tag names the table
' to search, and the search is opened through LanzarVentanaBusqueda, with the last button kept in
' ultimoBoton. After a search or a keystroke, line totals and header totals are recalculated
' through one shared NEGFichas.Financiero instance. Header totals are built from the stored lines
' of the loan idTabla, so they follow saved data rather than the line boxes. Prestamo_SegDestino
' gathers the follow-up records of every line into TDBGrid1.
Imports CrystalDecisions.CrystalReports.Engine
Imports NEGGeneralAdvGrid
Imports NEGGeneral
Imports NEGPrilaLin
Imports NEGFichas
Imports PREFormFicha

Partial Public Class Prestamo_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below can bind to them; BtnPersonal, BtnProveedor
    ''' and BtnAlmacen go to Busqueda_Click, and BtnMaterial goes to BtnMaterial_Click.
    ''' </summary>
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents personal1_1 As CLPTextBox.TextBoxEx
    Friend WithEvents Proveedor_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtprsanexo_5 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents cmbprsanexo_4 As CLPComboBox.ComboBoxEx
    Friend WithEvents BtnPersonal As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnProveedor As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx8 As CLPLabel.LabelEx
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents LabelEx9 As CLPLabel.LabelEx
    Friend WithEvents LabelEx10 As CLPLabel.LabelEx
    Friend WithEvents txtprsanexo_3 As CLPTextBox.TextBoxEx
    Friend WithEvents txtprsanexo_2 As CLPTextBox.TextBoxEx
    Friend WithEvents txtprsanexo_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtprsanexo_0 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents LabelEx11 As CLPLabel.LabelEx
    Friend WithEvents LabelEx12 As CLPLabel.LabelEx
    Friend WithEvents LabelEx21 As CLPLabel.LabelEx
    Friend WithEvents LabelEx27 As CLPLabel.LabelEx
    Friend WithEvents a As CLPTextBox.TextBoxEx
    Friend WithEvents Almacen_1 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnAlmacen As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx28 As CLPLabel.LabelEx
    Friend WithEvents BtnMaterial As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtprslinea_21 As CLPTextBox.TextBoxEx
    Friend WithEvents txtprslinea_20 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents LabelEx29 As CLPLabel.LabelEx
    Friend WithEvents RectangleShape6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents UiTabPage3 As Janus.Windows.UI.Tab.UITabPage

#Region "METODOS"

#Region "Limpiar Cajas"

    ''' <summary>
    ''' Clears the search-linked text boxes that sit directly in SplitContainer4.Panel2, so values
    ''' brought in for an earlier client do not stay; boxes nested inside other containers of that
    ''' panel are not visited.
    ''' </summary>
    Private Sub LimpiarCajasCabecera()
        For Each control In SplitContainer4.Panel2.Controls
            If TypeOf control Is CLPTextBox.TextBoxEx Then
                ' The loop variable is typed Object, so the CbBuscar and CbTipoTexto members are
                ' resolved at run time. Boxes linked to CfgContador are kept, which preserves the
                ' counter and the number. Because And does not short-circuit, all four tests run
                ' for every box.
                If control.CbBuscarPosicion >= 0 And _
                    control.CbBuscarEntidad <> "CfgContador" And _
                        control.CbTipoTexto = CLPTextBox.TipTexto.Texto And control.CbBuscarEntidad <> "" Then
                    control.Text = ""
                End If
            End If
        Next
    End Sub

#End Region

#Region "Comprobador Contador"

    ''' <summary>
    ''' Refreshes NumOficial and idCfgContador from the number box and the counter box.
    ''' </summary>
    Private Sub ComprobarContador()
        Try
            If text_31.Text <> "" Then
                ' Only a new record asks NegFicha to check the predefined counter; it is given the
                ' number, counter and counter-field boxes, and also idCfgCampo and tabla.
                If estadoPrincipal = tipestadoPrincipal.NUEVO Then
                    NegFicha.ComprobarContadorPredefinido(text_1, text_20, text_31, idCfgCampo, tabla)
                End If
            End If
            ' These two copies run in every state, not only NUEVO. If text_20 is empty, CInt
            ' throws after NumOficial has been set, so idCfgContador keeps its previous value and
            ' the message box shows the error.
            NumOficial = text_1.Text
            idCfgContador = CInt(text_20.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Comprobar Contador", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

#End Region

#Region "Abrir Formularios de Proveedor"

    ''' <summary>
    ''' Flags the open form named NomFormularioLlamador as opened from a search. A throwaway
    ''' instance of that form's class is created only to read its tipoFormulario, and that value
    ''' picks the base class to cast the open form to.
    ''' </summary>
    Private Sub AbrirFormularioLLamadorBusqueda()
        Dim frmFicha As PREFormTabla.frmTabla = Nothing
        Try
            ' With a null assembly name, Activator looks the type up in the executing assembly.
            ' DameNombres turns the form name into a class name, and Unwrap takes the object out
            ' of the returned handle.
            frmFicha = CType(Activator.CreateInstance(Nothing, _
                My.Application.Info.AssemblyName.ToString & "." & NegGeneral.DameNombres(NomFormularioLlamador, Global.NEGGeneral.General.tipNombre.ClaseForm)).Unwrap, _
                PREFormTabla.frmTabla)

            ' Only the three listed types set the flag; any other value leaves the caller
            ' untouched. An exception from a cast or lookup is shown in the message box.
            Select Case frmFicha.tipoFormulario
                Case "normal"
                    CType(My.Application.OpenForms.Item(NomFormularioLlamador), PREFormFicha.FormFicha).abiertoDesdeBusqueda = True
                Case "financiero"
                    CType(My.Application.OpenForms.Item(NomFormularioLlamador), PREFormFichaFinanciero.FormFichaFinanciero).abiertoDesdeBusqueda = True
                Case "simple"
                    CType(My.Application.OpenForms.Item(NomFormularioLlamador), PREFormFichaSimple.FormFichaSimple).abiertoDesdeBusqueda = True
            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "AbrirFormularioLLamadorBusqueda", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Finally
            ' The temporary instance was never shown and is disposed here whether or not the flag
            ' was set.
            If frmFicha IsNot Nothing Then
                frmFicha.Dispose()
            End If
        End Try

    End Sub

#End Region

#Region "Buscar Domicilio Predeterminado"

    ''' <summary>
    ''' Clears the five default-address boxes only when limpiar is True; False changes nothing.
    ''' </summary>
    Private Sub LimpiarCajasDomicilioPredeterminado(ByVal limpiar As Boolean)
        If limpiar Then
            text_22.Text = ""
            text_23.Text = ""
            text_24.Text = ""
            text_26.Text = ""
            text_25.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Fills the address boxes with the default address of the client whose id is in text_2.
    ''' Nothing happens when text_2 is empty, and a non-numeric id makes CInt throw, which ends in
    ''' the message box.
    ''' </summary>
    Private Sub EnlazarDomicilioPredeterminado()
        Dim dt As DataTable
        Dim sql As String
        Try
            If text_2.Text <> "" Then
                ' The LEFT OUTER JOIN still returns an address whose province is missing, and its
                ' province box then stays empty.
                sql = " SELECT CliDomicilio.idCliDomicilio, CliDomicilio.Direccion, CliDomicilio.Poblacion, TipProvincia.DesTipProvincia, " & _
                      "CliDomicilio.CP " & _
                      "FROM CliDomicilio " & _
                      "LEFT OUTER JOIN  TipProvincia ON CliDomicilio.idTipProvincia = TipProvincia.idTipProvincia " & _
                      " WHERE (CliDomicilio.idCliente = " & CInt(text_2.Text) & ")  AND (CliDomicilio.Predeterminado = 1)"
                dt = NegFicha.EjecutarSelect(sql, Global.NEGGeneral.General.tipoAcceso.Texto)

                ' The boxes are cleared before the result is checked, so a client with no default
                ' address never shows the previous client's address.
                LimpiarCajasDomicilioPredeterminado(True)
                If dt.Rows.Count > 0 Then
                    ' Only the first row is used if several addresses are marked default. The
                    ' columns are the id, address, town, province and postcode; note that postcode
                    ' (4) goes to text_26 and province (3) goes to text_25.
                    text_22.Text = dt.Rows(0)(0).ToString
                    text_23.Text = dt.Rows(0)(1).ToString
                    text_24.Text = dt.Rows(0)(2).ToString
                    text_26.Text = dt.Rows(0)(4).ToString
                    text_25.Text = dt.Rows(0)(3).ToString
                Else
                    MessageBox.Show("El Cliente " & text_4.Text & vbCrLf & _
                        " no tiene ningún domicilio como predeterminado ", "Enlazar Domicilio Predeterminado", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EnlazarDomicilioPredeterminado", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

#End Region

#Region "Funciones Buscar Tablas"
    ''' <summary>
    ''' Stores the table name in casoBusqueda and opens the search window. The search is bound to
    ''' the header splitter or to the line tab control, according to where the pressed button sits.
    ''' </summary>
    Public Sub LanzarVentanaBusqueda(ByVal nombretabla As String, ByVal boton As ComponentFactory.Krypton.Toolkit.KryptonButton)

        casoBusqueda = nombretabla
        Dim formbuscaraobjetoficha As PREHerramientaBuscar.FRMBuscar

        ' A button in a splitter panel belongs to the header, so the search uses SplitContainer4;
        ' a button on a tab page uses JTab instead.
        If TypeOf boton.Parent Is SplitterPanel Then

            'Inicializar el formulario de buscar
            formbuscaraobjetoficha = New PREHerramientaBuscar.FRMBuscar(nombretabla, SplitContainer4, tablaRel, dtSeguridadUsuarioFicha, idUsuario, False, 0, Nothing)

        ElseIf TypeOf boton.Parent Is Janus.Windows.UI.Tab.UITabPage Then

            'Inicializar el formulario de buscar
            formbuscaraobjetoficha = New PREHerramientaBuscar.FRMBuscar(nombretabla, JTab, tablaRel, dtSeguridadUsuarioFicha, idUsuario, 0, Nothing)
        Else
            formbuscaraobjetoficha = Nothing
        End If
        NegGeneral.AbrirVentana(formbuscaraobjetoficha, Me, Global.NEGGeneral.General.tipoFormulario.Busqueda)
    End Sub
#End Region

#Region "Prestamo Seguimiento"

    ''' <summary>
    ''' For LINEAS_ID, returns the IDPRSLINEA of each line of loan idCaso; Prestamo_SegDestino reads
    ''' that column by name.
    ''' </summary>
    Private Function Dt_DatosPrestamo(ByVal idCaso As Integer, ByVal Caso As String) As DataTable

        Dim dt_Datos As New DataTable
        Try
            ' Caso is matched case-insensitively. An unknown Caso returns an empty table with no
            ' columns, which callers see as zero rows; a failed query is passed on to the caller.
            Select Case Caso.ToUpper.ToString

                Case "LINEAS_ID"
                    dt_Datos = NegFicha.EjecutarSelect(" SELECT IDPRSLINEA  " & _
                    " FROM PRSLINEA  " & _
                    " WHERE (IDPRESTAMO = " & idCaso & ")", _
                    Global.NEGGeneral.General.tipoAcceso.Texto)

            End Select

            Return dt_Datos

        Catch ex As Exception
            Throw
        End Try


    End Function

    ''' <summary>
    ''' Builds the follow-up grid for the loan idTabla. For each line it reads the PrsSeguimiento
    ''' records, and the DESTINO of the first record chooses one of three queries joining that line
    ''' with its target. Each query filters only by the line id, so it returns every follow-up of
    ''' the line that its joins match.
    ''' </summary>
    Private Sub Prestamo_SegDestino()
        Dim dt_SegLinea As New DataTable
        Dim dt_LineaID As New DataTable
        Dim dt_DestinoAlb As New DataTable
        Dim dt_Destino As New DataTable
        Dim i As Integer
        Dim j As Integer
        Try

            ' idTabla is the id of the loan shown in the form.
            dt_LineaID = Dt_DatosPrestamo(idTabla, "LINEAS_ID")

            If dt_LineaID.Rows.Count > 0 Then
                For i = 0 To dt_LineaID.Rows.Count - 1
                    dt_SegLinea = NegFicha.EjecutarSelect(" SELECT DESTINO,IDPRSLINEA " & _
                                                          " FROM PRSSEGUIMIENTO " & _
                                                          " WHERE (IDPRSLINEA = " & dt_LineaID.Rows(i)("IDPRSLINEA") & ")", Global.NEGGeneral.General.tipoAcceso.Texto)
                    If dt_SegLinea.Rows.Count > 0 Then

                        ' Reset for each line, so a DESTINO that matches no case imports nothing
                        ' rather than the previous line's rows again.
                        dt_Destino = New DataTable
                        Select Case dt_SegLinea.Rows(0)("DESTINO").ToString.ToUpper
                            Case "PRESTAMO"
                                ' PRESTAMO joins the follow-up to a sale delivery line through
                                ' idAlVentaLin, adding that line's description, number and company
                                ' name.
                                dt_Destino = NegFicha.EjecutarSelect("SELECT      " & _
                                "	Prestamo.NumOficial, " & _
                                " 	Prestamo.RazonSocial, " & _
                                " 	PrsLinea.DesLinea, " & _
                                " 	PrsSeguimiento.Destino, " & _
                                " 	PrsSeguimiento.Cantidad, " & _
                                " 	AlVentaLin.DesLinea, " & _
                                " 	AlVenta.NumOficial, " & _
                                " 	AlVenta.RazonSocial, " & _
                                " 	PrsSeguimiento.idPrsLinea" & _
                                " FROM          " & _
                                "	AlVenta INNER JOIN " & _
                                "	AlVentaLin ON AlVenta.idAlVenta = AlVentaLin.idAlVenta INNER JOIN " & _
                                "	PrsSeguimiento INNER JOIN " & _
                                "	PrsLinea ON PrsSeguimiento.idPrsLinea = PrsLinea.idPrsLinea INNER JOIN " & _
                                "	Prestamo ON PrsLinea.idPrestamo = Prestamo.idPrestamo ON " & _
                                "AlVentaLin.idAlVentaLin = PrsSeguimiento.idAlVentaLin" & _
                                " WHERE      " & _
                                "	(PrsSeguimiento.idPrsLinea = " & CInt(dt_SegLinea.Rows(0)("IDPRSLINEA")) & ") ", Global.NEGGeneral.General.tipoAcceso.Texto)

                            Case "ALBARAN"
                                ' ALBARAN joins the follow-up to another loan line through
                                ' idPrsLineaGen, using the aliases PrsLinea_1 and Prestamo_1 for
                                ' that line and its loan.
                                dt_Destino = NegFicha.EjecutarSelect("SELECT      " & _
                                "	Prestamo.NumOficial, " & _
                                " 	Prestamo.RazonSocial, " & _
                                " 	PrsLinea.DesLinea, " & _
                                " 	PrsSeguimiento.Destino, " & _
                                " 	PrsSeguimiento.Cantidad, " & _
                                " 	PrsLinea_1.DesLinea, " & _
                                " 	Prestamo_1.NumOficial, " & _
                                " 	Prestamo_1.RazonSocial" & _
                                " FROM          " & _
                                "	Prestamo Prestamo_1 INNER JOIN " & _
                                "	PrsLinea PrsLinea_1 ON Prestamo_1.idPrestamo = PrsLinea_1.idPrestamo INNER JOIN " & _
                                "	PrsSeguimiento INNER JOIN " & _
                                "	PrsLinea ON PrsSeguimiento.idPrsLinea = PrsLinea.idPrsLinea INNER JOIN " & _
                                "	Prestamo ON PrsLinea.idPrestamo = Prestamo.idPrestamo ON " & _
                                "PrsLinea_1.idPrsLinea = PrsSeguimiento.idPrsLineaGen" & _
                                " WHERE      " & _
                                "	(PrsSeguimiento.idPrsLinea = " & CInt(dt_SegLinea.Rows(0)("IDPRSLINEA")) & ") ", Global.NEGGeneral.General.tipoAcceso.Texto)

                            Case "DEVUELTO"
                                ' DEVUELTO needs no second document; it returns the loan line, its
                                ' quantity and the idPrsLineaGen column as stored.
                                dt_Destino = NegFicha.EjecutarSelect("SELECT      " & _
                                                                         "	Prestamo.NumOficial, " & _
                                                                         " 	Prestamo.RazonSocial, " & _
                                                                         " 	PrsLinea.DesLinea, " & _
                                                                         " 	PrsSeguimiento.Destino, " & _
                                                                         " 	PrsSeguimiento.Cantidad, " & _
                                                                         " 	PrsSeguimiento.idPrsLineaGen " & _
                                                                         "FROM          " & _
                                                                         "	PrsSeguimiento INNER JOIN " & _
                                                                         "	PrsLinea ON PrsSeguimiento.idPrsLinea = PrsLinea.idPrsLinea INNER JOIN " & _
                                                                         "	Prestamo ON PrsLinea.idPrestamo = Prestamo.idPrestamo " & _
                                                                         "WHERE      " & _
                                                                         "	(PrsSeguimiento.idPrsLinea = " & CInt(dt_SegLinea.Rows(0)("IDPRSLINEA")) & ") ", Global.NEGGeneral.General.tipoAcceso.Texto)


                        End Select

                        ' The result table takes its schema from the first destination query that
                        ' returns columns, and the clone happens only while it has none. The three
                        ' queries return different column sets, so the grid columns follow whatever
                        ' that line returned.
                        If dt_DestinoAlb.Columns.Count = 0 Then
                            dt_DestinoAlb = dt_Destino.Clone
                        End If

                        If dt_Destino.Rows.Count > 0 Then
                            For j = 0 To dt_Destino.Rows.Count - 1
                                ' ImportRow copies each row, with its values and row state, into
                                ' the accumulated table, so rows from every line end up in one
                                ' table.
                                dt_DestinoAlb.ImportRow(dt_Destino.Rows(j))
                            Next
                        End If

                        ' The grid is rebound after each line with a follow-up, and the last
                        ' binding holds every line's rows. For example, lines with 2 and 3 matched
                        ' records give 5 rows.
                        TDBGrid1.DataSource = dt_DestinoAlb

                    End If
                Next

            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try


    End Sub

#End Region


#End Region

#Region "Eventos"

    ' Header boxes: text_1 number, text_20 counter id, text_2 client id, text_7 payment condition,
    ' text_9 lines total, text_10/_11 discount % and €, text_27/_28 prompt payment % and €, text_12 taxable
    ' base, text_13 VAT type, text_14 VAT €, text_15/_16 R.E. % and €, text_17/_18 R.F. % and €, text_19
    ' total. Line boxes: txtprslinea_6 quantity, _7 price, _8 subtotal, _9 discount %, _10 discount, _13 total.
    Private negFichaFinanciero As New NEGFichas.Financiero

    ''' <summary>
    ''' Recalculates the subtotal, discount amount and line total from quantity, price and discount
    ''' %, using the sales entity.
    ''' </summary>
    Private Sub CalcularDatosLinea()
        ' Empty boxes become "0" so that CDbl does not throw on blank input. Lineas_KeyUp also
        ' fires for _8, _10 and _13, so anything typed there is replaced by the computed values.
        For Each caja As CLPTextBox.TextBoxEx In New CLPTextBox.TextBoxEx() {txtprslinea_6, txtprslinea_7, txtprslinea_8, txtprslinea_9, txtprslinea_10, txtprslinea_13}
            If caja.Text = "" Then caja.Text = "0"
        Next
        Try
            ' CDbl reads the text with the current culture; non-numeric text throws and is shown
            ' in the message box.
            Dim dts As DataTable = negFichaFinanciero.CalcularLineaFinanciero(CDbl(txtprslinea_6.Text), CDbl(txtprslinea_7.Text), CDbl(txtprslinea_9.Text), NEGFichas.Financiero.Entidad.VENTAS)
            txtprslinea_8.Text = dts.Rows(0).Item("SUBTOTAL").ToString
            txtprslinea_10.Text = dts.Rows(0).Item("DESCEUROS").ToString
            txtprslinea_13.Text = dts.Rows(0).Item("TOTALLINEA").ToString
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CalcularDatosLinea", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The lines subtotal comes from CalcularSubTotalFactura over the stored PrsLinea rows of
    ''' idTabla, so a line edit counts only once it is saved. Item column 2 of the selected VAT type
    ''' is its percentage; with no item selected, the read throws and ends in the message box.
    ''' </summary>
    Private Sub CalculoDatosCabecera()
        ' Skipped while the form loads, so events raised while it is filled do not total half-loaded data.
        If FormularioCargado Then
            ' Only the input percentages and the discount are defaulted to "0"; the other boxes
            ' are outputs written below.
            For Each caja As CLPTextBox.TextBoxEx In New CLPTextBox.TextBoxEx() {text_10, text_15, text_17, text_27}
                If caja.Text = "" Then caja.Text = "0"
            Next
            Try
                Dim dts As DataTable = negFichaFinanciero.CalcularCabeceraFinanciero(negFichaFinanciero.CalcularSubTotalFactura("Prestamo", "PrsLinea", idTabla), CDbl(text_10.Text), CDbl(text_13.SelectedItem(2)), CDbl(text_15.Text), CDbl(text_17.Text), CDbl(text_27.Text))
                text_9.Text = dts.Rows(0).Item("SUBTOTAL").ToString
                text_11.Text = dts.Rows(0).Item("DESCEUROS").ToString
                text_28.Text = dts.Rows(0).Item("PROPAGOEUROS").ToString
                text_12.Text = dts.Rows(0).Item("BASEIMPONIBLE").ToString
                text_14.Text = dts.Rows(0).Item("IVAEUROS").ToString
                text_16.Text = dts.Rows(0).Item("REEUROS").ToString
                text_18.Text = dts.Rows(0).Item("RFEUROS").ToString
                text_19.Text = dts.Rows(0).Item("TOTALCAB").ToString
            Catch ex As Exception
                MessageBox.Show(ex.Message, "CalculoDatosCabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try
        End If
    End Sub

    ' The search buttons: the button's Tag names the table searched, the search fills the linked boxes.
    Private Sub Busqueda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarCliDomicilio.Click, BtnPersonal.Click, BtnProveedor.Click, BtnAlmacen.Click
        ' Kept in ultimoBoton, which the other search handlers also set.
        ultimoBoton = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton)
        LanzarVentanaBusqueda(ultimoBoton.Tag.ToString, ultimoBoton)
    End Sub

    Private Sub BtnBuscarCliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarCliente.Click
        ' Header boxes are cleared first, and the default address is looked up only after the
        ' search, so text_2 then holds the newly chosen client.
        LimpiarCajasCabecera()
        ultimoBoton = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton)
        LanzarVentanaBusqueda(ultimoBoton.Tag.ToString, ultimoBoton)
        EnlazarDomicilioPredeterminado()
    End Sub

    Private Sub BtnCnPago_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCnPago.Click
        ultimoBoton = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton)
        LanzarVentanaBusqueda(ultimoBoton.Tag.ToString, ultimoBoton)
        ' A payment-condition search can change the header, so the totals are recalculated right
        ' after it.
        CalculoDatosCabecera()
    End Sub

    Private Sub BtnMaterial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMaterial.Click
        ultimoBoton = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton)
        LanzarVentanaBusqueda(ultimoBoton.Tag.ToString, ultimoBoton)
        ' After a material is chosen, the line figures are recalculated from the line boxes.
        CalcularDatosLinea()
    End Sub

    ''' <summary>
    ''' Searches the counters for this field, passing the Tag as both entity and relation table and
    ''' filtering by idCfgCampo.
    ''' </summary>
    Private Sub BtnBuscarCfgContador_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarCfgContador.Click
        Dim nombretabla As String = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString
        Try
            Dim frmbusc As New PREHerramientaBuscar.FRMBuscar(nombretabla, SplitContainer4, nombretabla, dtSeguridadUsuarioFicha, idUsuario, False, idCfgCampo, Nothing)
            NegGeneral.AbrirVentana(frmbusc, Me, Global.NEGGeneral.General.tipoFormulario.Busqueda)
            ' Only an OK result takes a new number, from the counter now in text_20 and the table;
            ' on cancel, the number and both fields stay as they were.
            If frmbusc.DialogResult = System.Windows.Forms.DialogResult.OK Then
                text_1.Text = NegFicha.Contador(CInt(text_20.Text), tabla)
                NumOficial = text_1.Text
                idCfgContador = CInt(text_20.Text)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarCfgContador_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub text_1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles text_1.KeyUp
        ' Keeps NumOficial in step with manual edits to the number box.
        NumOficial = text_1.Text
    End Sub

    Private Sub Lineas_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtprslinea_6.KeyUp, txtprslinea_7.KeyUp, txtprslinea_8.KeyUp, txtprslinea_9.KeyUp, txtprslinea_10.KeyUp, txtprslinea_13.KeyUp
        ' Shares the quantity key event with txtprslinea_6_KeyUp; the two handlers write different
        ' boxes, so their order does not matter.
        CalcularDatosLinea()
    End Sub

    ' The quantity in deposit (CantPteServir, _18) follows the quantity lent (_6) less the invoiced one (_19), so
    ' a new line has its whole quantity pending for the returns, notes and transfers (PREDevolucion).
    Private Sub txtprslinea_6_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtprslinea_6.KeyUp
        ' A non-numeric quantity leaves the deposit box unchanged.
        If Not IsNumeric(txtprslinea_6.Text) Then Exit Sub
        ' A non-numeric invoiced box counts as 0. For example, quantity 5 and invoiced 2 give 3,
        ' and quantity 5 with an empty invoiced box gives 5.
        txtprslinea_18.Text = CStr(CDbl(txtprslinea_6.Text) - If(IsNumeric(txtprslinea_19.Text), CDbl(txtprslinea_19.Text), 0))
    End Sub

    ' Runs after the base has saved the line: the header totals follow the stored lines.
    Private Sub btnAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        ' The compare is case-insensitive; saving any other related table leaves the header totals
        ' alone.
        If tablaRel.ToUpper = "PRSLINEA" Then CalculoDatosCabecera()
    End Sub

    Private Sub Cabecera_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles text_10.KeyUp, text_15.KeyUp, text_16.KeyUp, text_17.KeyUp, text_27.KeyUp
        ' text_16 is also written by CalculoDatosCabecera, so a value typed there is overwritten
        ' by the recalculation.
        CalculoDatosCabecera()
    End Sub

    ' The VAT type brings its R.E. % (column 3); the header totals are recalculated.
    Private Sub text_13_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles text_13.SelectedIndexChanged
        ' Ignored while the form loads, like the header calculation.
        If FormularioCargado = True Then
            ' Item column 0 is the type id; a type with an id of 0 or less keeps the current R.E.
            ' %.
            If text_13.SelectedItem(0) > 0 Then
                text_15.Text = text_13.SelectedItem(3)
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
        ' Only NuevoMenuItem acts; any other menu item does nothing.
        Select Case e.ClickedItem.Name
            Case "NuevoMenuItem"
                Dim frmTablaTipo As New PREFormTablaTipo.FormTablaTipo(tablaTipo, Me.Width, Me.Height, Me.Top)
                frmTablaTipo.ShowInTaskbar = False
                frmTablaTipo.Dock = DockStyle.Fill
                frmTablaTipo.Owner = Me
                frmTablaTipo.ShowDialog()
                ' A form shown with ShowDialog is not disposed when it closes, so it is released
                ' here.
                frmTablaTipo.Dispose()
                ' Reloading the combo afterwards lets a type added in the dialog appear in the
                ' list.
                NegFicha.CargarCombo(tablaTipo, "id" & tablaTipo, "des" & tablaTipo, 0, cmbCombo, Global.NEGGeneral.General.tipoConsulta.General, Global.NEGGeneral.General.tipoAcceso.FichaGeneral)
        End Select
    End Sub

#End Region

End Class
