' Manages the price options of a material relation (RLMATCLI) and prepares or confirms the
' related-record tabs of the form for the tables named in tablaRel. Three radio buttons pick a
' price basis: generic, provider or sale. Each button's Tag selects which tagged text boxes in
' GroupBox1 are shown. CalcularPrecioTarifa turns the chosen base price and percentage increment
' into the rate in txtrlmatcli_6, and it copies the base price and increment into txtrlmatcli_11
' and txtrlmatcli_12. RecuperarDatosPrecios reads a saved option back from RLMATCLI and restores
' the same boxes. Every handler reports exceptions in a message box titled with its own method
' name.
Imports System.Windows.Forms
Imports NEGFichas.Ficha
Imports NEGGeneral.General

Partial Public Class Cliente_F_General
    Inherits PREFormFicha.FormFicha

#Region "Metodos"

    ''' <summary>
    ''' Walks only the direct children of GroupBox1, so each radio button's Tag picks one group of
    ''' TextBoxEx boxes to show while all other boxes are hidden. When Limpiar is set, numeric boxes
    ''' are reset to "0". Other boxes get "0" only when they are empty. Members are reached
    ''' late-bound through Object.
    ''' </summary>
    Private Sub OcultarCajasPrecios(ByVal tag As Integer, ByVal Limpiar As Boolean)
        Try
            Dim control As Object
            For Each control In GroupBox1.Controls
                If TypeOf control Is CLPTextBox.TextBoxEx Then
                    If Limpiar Then
                        If control.CbTipoTexto = CLPTextBox.TipTexto.Numerico Then
                            control.Text = "0"
                        ElseIf control.Text = "" Then
                            control.Text = "0"
                        End If
                    End If
                    ' Every TextBoxEx in the group needs an integer Tag. Otherwise CInt throws,
                    ' the Catch shows the message, and the boxes not yet visited keep their
                    ' previous visibility.
                    If CInt(control.Tag) = tag Then
                        control.Visible = True
                    Else
                        control.Visible = False
                    End If
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "OcultarCajasPrecios", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    ''' <summary>
    ''' Empty price boxes become "0" first so CDbl can read them. The rate is base plus base times
    ''' increment over 100. For example, a base of 100 with an increment of 15 gives 100 +
    ''' 100*15/100 = 115. If no radio button is checked, PrecioTemp stays 0 and the rate shows 0.00.
    ''' </summary>
    Private Sub CalcularPrecioTarifa()
        Dim PrecioTemp As Double
        If txtPrecioGenerico.Text = "" Then
            txtPrecioGenerico.Text = "0"
        End If
        If txtPrecioProveedor.Text = "" Then
            txtPrecioProveedor.Text = "0"
        End If
        If txtPrecioVenta.Text = "" Then
            txtPrecioVenta.Text = "0"
        End If

        If RbtnGenerico.Checked = True Then
            If tIncGenerico.Text = "" Then
                tIncGenerico.Text = 0
            End If
            PrecioTemp = CDbl(txtPrecioGenerico.Text) + (CDbl(txtPrecioGenerico.Text) * CDbl(tIncGenerico.Text) / 100)
        ElseIf RbtnProveedor.Checked = True Then
            If tIncProveedor.Text = "" Then
                tIncProveedor.Text = 0
            End If
            ' The provider basis uses txtTotalProveedor, the price after the provider discount,
            ' rather than the list price in txtPrecioProveedor.
            PrecioTemp = CDbl(txtTotalProveedor.Text) + (CDbl(txtTotalProveedor.Text) * CDbl(tIncProveedor.Text) / 100)
        ElseIf RbtnVenta.Checked = True Then
            If tIncVenta.Text = "" Then
                tIncVenta.Text = 0
            End If
            PrecioTemp = CDbl(txtPrecioVenta.Text) + (CDbl(txtPrecioVenta.Text) * CDbl(tIncVenta.Text) / 100)
        End If
        ' Stores the base price and increment of the chosen option in the boxes that
        ' RecuperarDatosPrecios fills from PRECIOOPCION and INCREMENTOOPCION. For the provider
        ' option the undiscounted price is stored, and btnAceptar_Click repeats the same mapping.
        If RbtnGenerico.Checked Then
            txtrlmatcli_11.Text = txtPrecioGenerico.Text
            txtrlmatcli_12.Text = tIncGenerico.Text
        ElseIf RbtnProveedor.Checked Then
            txtrlmatcli_11.Text = CDbl(txtPrecioProveedor.Text)
            txtrlmatcli_12.Text = tIncProveedor.Text
        ElseIf RbtnVenta.Checked Then
            txtrlmatcli_11.Text = txtPrecioVenta.Text
            txtrlmatcli_12.Text = tIncVenta.Text
        End If
        ' The format keeps two decimals and groups thousands. For example, 1234.5 becomes 1,234.50
        ' under a culture that uses comma grouping.
        txtrlmatcli_6.Text = PrecioTemp.ToString("#,##0.00")
    End Sub

    ''' <summary>
    ''' Runs only when idTablaRel is set. Result columns are read by position: 0 is the option, 1
    ''' the price, 2 the increment and 3 the provider discount. When no row comes back, the boxes
    ''' keep their current values.
    ''' </summary>
    Private Sub RecuperarDatosPrecios()
        Try
            Dim dtt As New DataTable
            If Me.idTablaRel <> "" Then
                ' idTablaRel goes through CInt before being concatenated into the query, so a
                ' non-numeric id throws here and is reported by the Catch.
                dtt = NGSQL.EjecutarSelect(" SELECT OPCION, PRECIOOPCION, INCREMENTOOPCION,DESCUENTOPROVEEDOR FROM RLMATCLI  WHERE RLMATCLI.IDRLMATCLI= " & CInt(Me.idTablaRel) & "", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
                If dtt.Rows.Count > 0 Then
                    txtrlmatcli_11.Text = dtt.Rows(0).Item(1).ToString
                    txtrlmatcli_12.Text = dtt.Rows(0).Item(2).ToString
                    Dim valorAuxiliar As String
                    Dim control As Object
                    For Each control In GroupBox1.Controls
                        If TypeOf control Is RadioButton Then
                            ' The saved option is a radio button name, compared
                            ' case-insensitively. This matches the uppercased name that
                            ' RbtnGenerico_CheckedChanged writes to txtrlmatcli_10. The loop exits
                            ' after the first match.
                            If control.Name.ToUpper = dtt.Rows(0).Item(0).ToString.ToUpper Then
                                control.Checked = True
                                valorAuxiliar = control.Name.ToString.ToUpper
                                If valorAuxiliar = "RBTNVENTA" Then
                                    tIncVenta.Text = CDbl(dtt.Rows(0).Item(2))
                                    txtPrecioVenta.Text = CDbl(dtt.Rows(0).Item(1))
                                    txtTotalVenta.Text = CDbl(dtt.Rows(0).Item(1))
                                    ' Passing False keeps the values just loaded instead of
                                    ' resetting the numeric boxes to "0".
                                    OcultarCajasPrecios(CType(control, RadioButton).Tag, False)
                                    Exit For
                                ElseIf valorAuxiliar = "RBTNGENERICO" Then
                                    tIncGenerico.Text = CDbl(dtt.Rows(0).Item(2))
                                    txtPrecioGenerico.Text = CDbl(dtt.Rows(0).Item(1))
                                    txtTotalGenerico.Text = CDbl(dtt.Rows(0).Item(1))
                                    OcultarCajasPrecios(CType(control, RadioButton).Tag, False)
                                    Exit For
                                ElseIf valorAuxiliar = "RBTNPROVEEDOR" Then
                                    tIncProveedor.Text = CDbl(dtt.Rows(0).Item(2))
                                    txtPrecioProveedor.Text = CDbl(dtt.Rows(0).Item(1))
                                    txtrlmatcli_13.Text = CDbl(dtt.Rows(0).Item(3))
                                    ' The total is the price less the discount percentage. For
                                    ' example, a price of 200 with a 10 discount gives 200 -
                                    ' 200*10/100 = 180. The increment is not applied here;
                                    ' CalcularPrecioTarifa applies it to this total.
                                    txtTotalProveedor.Text = CDbl(dtt.Rows(0).Item(1)) - ((CDbl(dtt.Rows(0).Item(1))) * (CDbl(dtt.Rows(0).Item(3))) / 100)
                                    OcultarCajasPrecios(CType(control, RadioButton).Tag, False)
                                    Exit For
                                End If
                            End If
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RecuperarDatosPrecios", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Enables or locks the three price-basis buttons together.
    ''' </summary>
    Private Sub EstadoRadioButton(ByVal estado As Boolean)
        RbtnVenta.Enabled = estado
        RbtnProveedor.Enabled = estado
        RbtnGenerico.Enabled = estado
    End Sub

    ''' <summary>
    ''' Shows or hides the provider lookup, discount box and their labels as one unit. Only the
    ''' provider option turns them on.
    ''' </summary>
    Private Sub EstadoCajasProveedor(ByVal estado As Boolean)
        proveedor_1.Visible = estado
        txtrlmatcli_9.Visible = estado
        Me.BtnBuscarProveedor.Visible = estado
        Me.lblProveedor.Visible = estado
        Me.lbldesc.Visible = estado
        Me.lbldescsigno.Visible = estado
        txtrlmatcli_13.Visible = estado
    End Sub

    ''' <summary>
    ''' While this form is active the MDI toolbar buttons are disabled. The flag
    ''' abiertoDesdeBusqueda is cleared once a search button has been recorded in ultimoBoton.
    ''' </summary>
    Private Sub Cliente_F_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        MenuMdi.krBotonesMDI.Enabled = False
        If abiertoDesdeBusqueda And Me.ultimoBoton.Name <> "" Then
            abiertoDesdeBusqueda = False
        End If
    End Sub
    Private Sub Cliente_F_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MyBase.tipoFormularioFicha = "normal"
        ' Defaults txtclianexo_18 to "1" only for an annex that already has a value in
        ' txtclianexo_0. Both operands of And are evaluated.
        If txtclianexo_0.Text <> "" And txtclianexo_18.Text = "" Then
            txtclianexo_18.Text = "1"
        End If
        Me.ComprobarIdioma()
    End Sub

    ''' <summary>
    ''' Prepares the relation tab for a new record according to tablaRel. Tables not listed in the
    ''' Select Case are left untouched.
    ''' </summary>
    Private Sub btnNuevaRela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevaRela.Click
        Dim dtt As New DataTable
        Try
            Select Case Me.tablaRel.ToUpper
                Case "CLIANEXO"
                    Me.chkclianexo_4.Checked = False
                    txtclianexo_3.Visible = False
                    lblclianexo.Visible = False
                    txtclianexo_5.Visible = False
                    Me.lblriesgo.Visible = False
                    txtclianexo_5.Text = ""
                Case "CLICONTACTO"
                    Me.txtclicontacto_3.Visible = False
                    lblEnlazar.Visible = False
                Case "RLMATCLI"
                    AsignarYEstadoPrecioInicial()
                    EstadoRadioButton(True)
                Case "CLIBANCO"
                    dtt = ComprobarNumFilas("CLIBANCO", Me.tabla)
                    ' A count of exactly one checks the default box, and more than one clears it.
                    ' With zero rows the box keeps whatever state it had.
                    If dtt.Rows.Count = 1 Then
                        Me.chkclibanco_7.Checked = True
                    ElseIf dtt.Rows.Count > 1 Then
                        Me.chkclibanco_7.Checked = False
                    End If
                Case "CLIDOMICILIO"
                    dtt = ComprobarNumFilas("CLIDOMICILIO", Me.tabla)
                    If dtt.Rows.Count = 1 Then
                        Me.chkclidomicilio_7.Checked = True
                    ElseIf dtt.Rows.Count > 1 Then
                        Me.chkclidomicilio_7.Checked = False
                    End If
            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnNuevaRela_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' For domiciles and bank accounts, valor only mirrors the checkbox, so both branches make the
    ''' same Update_CheckPredeterminado call apart from that flag. Only domiciles pass True plus a
    ''' type id, while bank accounts pass False and -1.
    ''' </summary>
    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click

        Dim valor As Boolean
        Try
            Select Case Me.tablaRel.ToUpper
                Case "CLIDOMICILIO"
                    If chkclidomicilio_7.Checked = True Then
                        valor = True
                        ' A domicile type must be selected in cmbclidomicilio_6. Without one,
                        ' reading SelectedItem(0) throws, the Catch shows the error and no update
                        ' is made.
                        Update_CheckPredeterminado(Me.tablaRel.ToUpper, valor, Me.idTablaRel, True, CType(cmbclidomicilio_6.SelectedItem(0), Integer))
                    Else
                        valor = False
                        Update_CheckPredeterminado(Me.tablaRel.ToUpper, valor, Me.idTablaRel, True, CType(cmbclidomicilio_6.SelectedItem(0), Integer))
                    End If
                Case "CLIBANCO"
                    If chkclibanco_7.Checked = True Then
                        valor = True
                        Update_CheckPredeterminado(Me.tablaRel.ToUpper, valor, Me.idTablaRel, False, -1)
                    Else
                        valor = False
                        Update_CheckPredeterminado(Me.tablaRel.ToUpper, valor, Me.idTablaRel, False, -1)
                    End If
                ' Copies the chosen base price and increment as CalcularPrecioTarifa does. It then
                ' locks the increment boxes and radio buttons and refreshes the grid.
                Case "RLMATCLI"
                    If RbtnGenerico.Checked Then
                        txtrlmatcli_11.Text = txtPrecioGenerico.Text
                        txtrlmatcli_12.Text = tIncGenerico.Text
                    ElseIf RbtnProveedor.Checked Then
                        txtrlmatcli_11.Text = CDbl(txtPrecioProveedor.Text)
                        txtrlmatcli_12.Text = tIncProveedor.Text
                    ElseIf RbtnVenta.Checked Then
                        txtrlmatcli_11.Text = txtPrecioVenta.Text
                        txtrlmatcli_12.Text = tIncVenta.Text
                    End If
                    tIncGenerico.Enabled = False
                    tIncProveedor.Enabled = False
                    tIncVenta.Enabled = False
                    EstadoRadioButton(False)
                    RefrescarGrid()
                Case "CLIANEXO"
                    If Me.txtclianexo_18.Text = "" Then
                        Me.txtclianexo_18.Text = 1
                    End If
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnAceptar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Only RLMATCLI needs undoing on cancel: its price boxes go back to their hidden state and the
    ''' option buttons are locked.
    ''' </summary>
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Try
            Select Case Me.tablaRel.ToUpper
                Case "RLMATCLI"
                    EstadoOcultoCajasPrecio()
                    EstadoRadioButton(False)
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnCancelar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Handles Click on all three buttons, so it also runs when the already checked button is
    ''' clicked again. The order matters: the option name is recorded, that option's boxes are shown
    ''' and their numeric values reset, and only then is the rate recalculated from the reset boxes.
    ''' </summary>
    Private Sub RbtnGenerico_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbtnVenta.Click, RbtnProveedor.Click, RbtnGenerico.Click
        Select Case DirectCast(sender, RadioButton).Name.ToUpper
            Case "RBTNGENERICO"
                EstadoCajasProveedor(False)
            Case "RBTNPROVEEDOR"
                EstadoCajasProveedor(True)
            Case "RBTNVENTA"
                EstadoCajasProveedor(False)
        End Select
        Me.txtrlmatcli_10.Text = (DirectCast(sender, RadioButton).Name.ToUpper)
        OcultarCajasPrecios(DirectCast(sender, RadioButton).Tag, True)
        CalcularPrecioTarifa()
    End Sub

    ''' <summary>
    ''' Unchecking hides the annex boxes and also clears txtclianexo_19, so no hidden value stays in
    ''' the record.
    ''' </summary>
    Private Sub chkclianexo_4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkclianexo_4.CheckedChanged
        Try
            If chkclianexo_4.Checked Then
                EstadoCajasAnexo(True)
            Else
                EstadoCajasAnexo(False)
                Me.txtclianexo_19.Text = ""
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "chkclianexo_4_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves four search buttons, and each button's Tag names the search to launch.
    ''' The button is kept in ultimoBoton, which the Activated handler checks. For RLPERCLI,
    ''' txtrlpercli_1 is copied into txtrlpercli_2 before the search, outside the Try.
    ''' </summary>
    Private Sub Busqueda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarPersonal_CliPersonal.Click, BtnBuscarPryGestion_CliProyecto.Click, BtnDiaPago.Click, BtnCnPago.Click
        If tablaRel.ToUpper = "RLPERCLI" Then
            txtrlpercli_2.Text = txtrlpercli_1.Text
        End If
        Try
            Me.ultimoBoton = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton)
            Me.LanzarVentanaBusqueda(CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString, CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton))
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Busqueda_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Every price, increment and rate box is zeroed before the search, so an earlier material's
    ''' prices never carry over. The search query receives idTabla. Afterwards, txtrlmatcli_1 drives
    ''' the price lookup; when it is empty, the boxes stay at 0 and the buttons stay as they were.
    ''' </summary>
    Private Sub BtnBuscarMaterial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarMaterial.Click
        Dim precio As New DataTable
        Try
            material_1.Text = ""
            tIncGenerico.Text = 0
            tIncProveedor.Text = 0
            tIncVenta.Text = 0
            txtPrecioGenerico.Text = 0
            txtPrecioProveedor.Text = 0
            txtPrecioVenta.Text = 0
            txtrlmatcli_6.Text = 0

            Dim consulta As String
            consulta = " PBuscar_matcli " & idTabla & ",''"
            Dim oHBuscar As New PREHerramientaBuscar.FRMBuscar(consulta, BtnBuscarMaterial.Tag.ToString, Me.JTab, Me.tablaRel, Nothing)
            NGGeneral.AbrirVentana(oHBuscar, Me, NEGGeneral.General.tipoFormulario.Modal)

            Select Case tablaRel.ToUpper
                Case "RLMATCLI"
                    If txtrlmatcli_6.Text = "" Then
                        txtrlmatcli_6.Text = 0
                    End If
                    txtrlmatcli_2.Text = idTabla
                    If txtrlmatcli_1.Text <> "" Then
                        precio = PrecioMaterial(CInt(txtrlmatcli_1.Text))
                        If precio.Rows.Count > 0 Then
                            ' A null price leaves txtrlmatcli_6 at the 0 set above.
                            If precio.Rows(0).Item(0) IsNot DBNull.Value Then
                                txtrlmatcli_6.Text = CDbl(precio.Rows(0).Item(0))
                            End If
                            ' The sale boxes take PrecioMaterialGenerico and the generic boxes
                            ' take PrecioMaterialGenericoCompra, each queried once for the price
                            ' and once for the total. An empty result throws at Rows(0) and is
                            ' reported by the Catch, and in that case the option buttons are not
                            ' enabled.
                            txtPrecioVenta.Text = NGFichaFinanciero.PrecioMaterialGenerico(txtrlmatcli_1.Text, "MATERIAL").Rows(0).Item(0)
                            txtPrecioGenerico.Text = NGFichaFinanciero.PrecioMaterialGenericoCompra(txtrlmatcli_1.Text, "MATERIAL").Rows(0).Item(0)
                            txtTotalVenta.Text = NGFichaFinanciero.PrecioMaterialGenerico(txtrlmatcli_1.Text, "MATERIAL").Rows(0).Item(0)
                            txtTotalGenerico.Text = NGFichaFinanciero.PrecioMaterialGenericoCompra(txtrlmatcli_1.Text, "MATERIAL").Rows(0).Item(0)
                            Me.EstadoRadioButton(True)
                        End If
                    End If
            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarMaterial_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region
End Class
