' Handles the client form's accept and cancel buttons, its lookup buttons and a combo context
' menu, acting on whichever related table tablaRel names. On accept, domicile and bank rows get
' their default flag updated through Update_CheckPredeterminado. A domicile accept then runs
' comprobarDirecciones, which can insert a copy of a client's only address under the complementary
' type. The lookup buttons open a modal frmBuscar over a stored procedure and copy columns of the
' returned row into text boxes. BtnBuscarMaterial and BtnBuscarProveedor fill the price boxes that
' btnAceptar later copies into txtrlmatcli_11 and txtrlmatcli_12, so a material must be chosen
' before a provider.
Imports NEGGeneral.General
Imports NEGGeneralAdvGrid.General
Imports NEGFichas
Imports System.Data.SqlClient
Imports System.IO.Directory
Imports System.Windows.Forms
Imports System.Data
Imports System.Windows.Forms.Keys
Imports PREHerramientaBuscarAG
Imports PREFormTablaTipo
Imports PREFormTablaAdvGrid
Imports NEGGeneralAdvGrid


Partial Public Class Cliente_F_General
    Inherits PREFormFicha.FormFicha

#Region "Eventos Añadidos"
    ''' <summary>
    ''' Branches on the upper-cased tablaRel, so "clidomicilio" and "CLIDOMICILIO" take the same
    ''' case; related tables not listed here get no extra work from this handler.
    ''' </summary>
    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Dim chkcheck As Boolean
        Try
            Select Case Me.tablaRel.ToUpper
                Case "CLIDOMICILIO"
                    If CType(Me.chkclidomicilio_7, Janus.Windows.EditControls.UICheckBox).Checked = True Then
                        chkcheck = True
                        ' Both branches make the same call and differ only in the flag. Domicile
                        ' rows pass True and the first element of the combo's selected item. With
                        ' nothing selected that index throws, the catch shows the message and
                        ' comprobarDirecciones is skipped.
                        Me.Update_CheckPredeterminado(Me.tablaRel.ToUpper, chkcheck, CInt(Me.idTablaRel), True, Me.cmbclidomicilio_6.SelectedItem(0))
                    Else
                        chkcheck = False
                        Me.Update_CheckPredeterminado(Me.tablaRel.ToUpper, chkcheck, CInt(Me.idTablaRel), True, Me.cmbclidomicilio_6.SelectedItem(0))
                    End If
                    ' Runs after the default flag is written whether the box was checked or not,
                    ' so the address check sees the saved state.
                    comprobarDirecciones()
                Case "CLIBANCO"
                    If CType(Me.chkclibanco_7, Janus.Windows.EditControls.UICheckBox).Checked = True Then
                        chkcheck = True
                        ' Bank rows pass False and -1 where domicile rows pass True and the
                        ' selected domicile type.
                        Me.Update_CheckPredeterminado(Me.tablaRel.ToUpper, chkcheck, CInt(Me.idTablaRel), False, -1)
                    Else
                        chkcheck = False
                        Me.Update_CheckPredeterminado(Me.tablaRel.ToUpper, chkcheck, CInt(Me.idTablaRel), False, -1)
                    End If

                Case "RLMATCLI"
                    ' Copies price and increment from whichever tier radio button is checked. If
                    ' none is checked, txtrlmatcli_11 and txtrlmatcli_12 keep their current text.
                    If Me.RbtnGenerico.Checked = True Then
                        Me.txtrlmatcli_11.Text = Me.txtPrecioGenerico.Text
                        Me.txtrlmatcli_12.Text = Me.tIncGenerico.Text
                    ElseIf Me.RbtnProveedor.Checked = True Then
                        ' Only the provider price goes through CDbl, which parses with the current
                        ' culture. Empty or non-numeric text throws and is reported. A value
                        ' formatted "1,234.50" under a culture that uses comma grouping comes back
                        ' as "1234.5".
                        Me.txtrlmatcli_11.Text = CDbl(Me.txtPrecioProveedor.Text)
                        Me.txtrlmatcli_12.Text = Me.tIncProveedor.Text
                    ElseIf Me.RbtnVenta.Checked = True Then
                        Me.txtrlmatcli_11.Text = Me.txtPrecioVenta.Text
                        Me.txtrlmatcli_12.Text = Me.tIncVenta.Text
                    End If
                    ' Radio buttons are disabled once the chosen tier is copied; BtnBuscarMaterial
                    ' enables them again when a new material's prices are found.
                    Me.EstadoRadioButton(False)
                    Me.RefrescarGrid()
                Case "CLIANEXO"
                    ' An empty annex field defaults to 1; the integer is converted to the text
                    ' "1".
                    If txtclianexo_18.Text = "" Then
                        txtclianexo_18.Text = 1
                    End If
            End Select
        Catch ex As Exception
            ' Every handler in this file reports failures the same way, as an informational box
            ' titled with its own name, and nothing is rethrown.
            MessageBox.Show(ex.Message, "btnAceptar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Offers to complete a client's addresses when exactly one address exists. Type 5 offers a
    ''' type 4 copy and type 4 offers a type 5 copy. Any other type, any other row count, or a No
    ''' answer leaves the data unchanged. Example: a single type 5 address and a Yes answer insert a
    ''' type 4 row with the same address, town, province, postcode and name.
    ''' </summary>
    Private Sub comprobarDirecciones()
        Dim dir1 As New DataTable
        Dim chk As Boolean
        Dim idmax As Integer
        Dim tipo_dom As Integer
        Dim tipo_dom_nuevo As Integer
        Dim drecc As String
        Dim pobl As String
        Dim prov As Integer
        Dim cp As String
        Dim nom As String
        Try
            chk = False
            ' The left join keeps addresses whose type has no match in tipDomicilioCliente, so
            ' they still count toward the single-row test.
            dir1 = Me.NGFicha.EjecutarSelect(" SELECT *  FROM cliDomicilio " & _
                                " LEFT OUTER JOIN        tipDomicilioCliente on cliDomicilio.idtipDomicilioCliente=tipDomicilioCliente.idtipDomicilioCliente " & _
                                " WHERE idCliente=" & Me.idTabla)
            If dir1.Rows.Count = 1 Then

                ' A null type makes CInt throw, and the catch reports it. The Select compares the
                ' type's string form against "5" and "4".
                tipo_dom = CInt(dir1.Rows(0).Item("idTipDomicilioCliente"))
                Select Case tipo_dom.ToString
                    Case "5"
                        If MessageBox.Show("¿Desea que se cree automaticamente la dirección de facturación  a partir de la dirección de envio?", "CREAR DIRECCIÓN FACTURACIÓN", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                            tipo_dom_nuevo = 4
                            chk = True
                        End If
                    Case "4"
                        If MessageBox.Show("¿Desea que se cree automaticamente la dirección de envio  a partir de la dirección de facturación?", "CREAR DIRECCIÓN FACTURACIÓN", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                            tipo_dom_nuevo = 5
                            chk = True
                        End If
                End Select


                If chk = True Then
                    ' The new key is taken before the insert and passed explicitly as
                    ' idCliDomicilio.
                    idmax = NGFicha.CalcularIdMaximo("cliDomicilio")
                    ' Placeholders stand in for null columns: "NO DEFINIDO" for the text fields
                    ' and 0 for the province.
                    drecc = "NO DEFINIDO"
                    pobl = "NO DEFINIDO"
                    prov = 0
                    cp = "NO DEFINIDO"
                    nom = "NO DEFINIDO"

                    '*****DIRECCION******'
                    If dir1.Rows(0).Item("Direccion") IsNot System.DBNull.Value Then
                        drecc = CStr(dir1.Rows(0).Item("Direccion"))
                    End If
                    '*****POBLACION******'
                    If dir1.Rows(0).Item("poblacion") IsNot System.DBNull.Value Then
                        pobl = CStr(dir1.Rows(0).Item("poblacion"))
                    End If
                    '*****PROVINCIA******'
                    If dir1.Rows(0).Item("idTipProvincia") IsNot System.DBNull.Value Then
                        prov = CInt(dir1.Rows(0).Item("idTipProvincia"))
                    End If
                    '*****CODIGO_POSTAL******'
                    If dir1.Rows(0).Item("cp") IsNot System.DBNull.Value Then
                        cp = CStr(dir1.Rows(0).Item("cp"))
                    End If
                    '*****NOMBRE******'
                    If dir1.Rows(0).Item("nombre") IsNot System.DBNull.Value Then
                        nom = CStr(dir1.Rows(0).Item("nombre"))
                    End If


                    ' Text values have single quotes doubled before being placed in the literal,
                    ' so a name like "O'Brien" becomes 'O''Brien'. The copy is inserted with
                    ' Predeterminado = 1, and the existing row is not changed here.
                    NGFicha.EjecutarSQL("INSERT INTO  cliDomicilio ( " & _
                                            "          idCliDomicilio, " & _
                                            "           idCliente, " & _
                                            "           Direccion, " & _
                                            "           Poblacion, " & _
                                            "           idTipProvincia, " & _
                                            "           cp, " & _
                                            "           idTipDomicilioCliente, " & _
                                            "           Predeterminado, " & _
                                            "           nombre)  " & _
                                            "              VALUES ( " & _
                                            idmax.ToString & ",  " & _
                                            Me.idTabla.ToString & ",'" & _
                                            drecc.Replace("'", "''") & "','" & _
                                            pobl.Replace("'", "''") & "', " & _
                                            prov & ",'" & _
                                            cp.Replace("'", "''") & "', " & _
                                            tipo_dom_nuevo & ", 1, '" & _
                                            nom.Replace("'", "''") & "')")
                    ' Reloads the grid so the inserted address appears.
                    RefrescarGrid()
                End If
            End If
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message, "comprobarDirecciones", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Cancel does extra work only for RLMATCLI, hiding the price boxes and disabling the tier
    ''' radio buttons.
    ''' </summary>
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Try

            Select Case Me.tablaRel.ToUpper
                Case "RLMATCLI"
                    Me.EstadoOcultoCajasPrecio()
                    Me.EstadoRadioButton(False)
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnCancelar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Runs PBuscar_Idioma in a modal search. When a row is returned, column 0 goes to the id box
    ''' and column 1 to the description label. A dialog closed without a row leaves both unchanged.
    ''' </summary>
    Private Sub BtnBuscarIdiomaPedido_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarIdiomaPedido.Click
        Dim consulta As String
        Dim frm As frmBuscar
        Try
            consulta = "PBuscar_Idioma "
            frm = New frmBuscar(frmBuscar.TipoCarga.Procedimiento, consulta, ".:: Seleccione un idioma ::.", Me.tabla.ToString)
            frm.ShowDialog(Me)
            If IsNothing(frm.FilaADevolver) = False Then
                Me.txtcliidioma_2.Text = frm.FilaADevolver(0).ToString
                Me.idioma_0.Text = frm.FilaADevolver(1).ToString
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Comprobación Idioma", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Same search as the order language; the result fills txtcliidioma_3 and idioma_1.
    ''' </summary>
    Private Sub BtnBuscarIdiomaAlbaran_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarIdiomaAlbaran.Click
        Dim consulta As String
        Dim frm As frmBuscar
        Try
            consulta = "PBuscar_Idioma "
            frm = New frmBuscar(frmBuscar.TipoCarga.Procedimiento, consulta, ".:: Seleccione un idioma ::.", Me.tabla.ToString)
            frm.ShowDialog(Me)
            If IsNothing(frm.FilaADevolver) = False Then
                Me.txtcliidioma_3.Text = frm.FilaADevolver(0).ToString
                Me.idioma_1.Text = frm.FilaADevolver(1).ToString
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Comprobación Idioma", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Same search as the order language; the result fills txtcliidioma_4 and idioma_2.
    ''' </summary>
    Private Sub BtnBuscarIdiomaFactura_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarIdiomaFactura.Click
        Dim consulta As String
        Dim frm As frmBuscar
        Try
            consulta = "PBuscar_Idioma "
            frm = New frmBuscar(frmBuscar.TipoCarga.Procedimiento, consulta, ".:: Seleccione un idioma ::.", Me.tabla.ToString)
            frm.ShowDialog(Me)
            If IsNothing(frm.FilaADevolver) = False Then
                Me.txtcliidioma_4.Text = frm.FilaADevolver(0).ToString
                Me.idioma_2.Text = frm.FilaADevolver(1).ToString
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Comprobación Idioma", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Same search as the order language; the result fills txtcliidioma_5 and idioma_3.
    ''' </summary>
    Private Sub BtnBuscarIdiomaPresupuesto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarIdiomaPresupuesto.Click
        Dim consulta As String
        Dim frm As frmBuscar
        Try
            consulta = "PBuscar_Idioma "
            frm = New frmBuscar(frmBuscar.TipoCarga.Procedimiento, consulta, ".:: Seleccione un idioma ::.", Me.tabla.ToString)
            frm.ShowDialog(Me)
            If IsNothing(frm.FilaADevolver) = False Then
                Me.txtcliidioma_5.Text = frm.FilaADevolver(0).ToString
                Me.idioma_3.Text = frm.FilaADevolver(1).ToString
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Comprobación Idioma", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Wired to Click rather than CheckedChanged, so it runs on each click of one of the three tier
    ''' buttons. Generic and sale disable the provider boxes and write "-1" to txtrlmatcli_9.
    ''' Provider enables them and keeps txtrlmatcli_9.
    ''' </summary>
    Private Sub Rb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbtnVenta.Click, RbtnProveedor.Click, RbtnGenerico.Click
        Try
            Select Case CType(sender, RadioButton).Name.ToUpper
                Case "RBTNGENERICO"
                    Me.EstadoCajasProveedor(False)
                    Me.txtrlmatcli_9.Text = "-1"
                Case "RBTNPROVEEDOR"
                    Me.EstadoCajasProveedor(True)
                Case "RBTNVENTA"
                    Me.EstadoCajasProveedor(False)
                    Me.txtrlmatcli_9.Text = "-1"
            End Select
            ' The tier is stored as the upper-cased control name, for example "RBTNPROVEEDOR".
            Me.txtrlmatcli_10.Text = CType(sender, RadioButton).Name.ToUpper
            ' The button's Tag must convert to an integer; a missing or non-numeric Tag throws
            ' before the tariff price is recalculated.
            Me.OcultarCajasPrecios(CInt(CType(sender, RadioButton).Tag), True)
            Me.CalcularPrecioTarifa()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Rb_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Unchecking clears txtclianexo_5 and txtclianexo_19 as well as disabling the annex boxes, so
    ''' no stale values remain.
    ''' </summary>
    Private Sub chkclianexo_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkclianexo_4.CheckedChanged
        Try
            If CType(Me.chkclianexo_4, Janus.Windows.EditControls.UICheckBox).Checked = True Then
                Me.EstadoCajasAnexo(True)
            Else
                Me.EstadoCajasAnexo(False)
                Me.txtclianexo_5.Text = ""
                Me.txtclianexo_19.Text = ""

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "chkclianexo_4_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' All price and increment boxes are reset to 0 before the search. The matcli search returns
    ''' the material id in column 1 and its name in column 2. If the dialog closes without a row,
    ''' txtrlmatcli_1 keeps the earlier material and its prices are fetched again below.
    ''' </summary>
    Private Sub BtnBuscarMaterial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarMaterial.Click
        Dim dtmat As New DataTable
        Dim consulta As String
        Dim frm As frmBuscar
        Try
            Me.material_1.Text = ""
            Me.tIncGenerico.Text = 0
            Me.tIncProveedor.Text = 0
            Me.tIncVenta.Text = 0
            Me.txtPrecioGenerico.Text = 0
            Me.txtPrecioProveedor.Text = 0
            Me.txtPrecioVenta.Text = 0
            Me.txtrlmatcli_6.Text = 0
            consulta = " PBuscar_matcli " & Me.idTabla & ",''"
            frm = New frmBuscar(frmBuscar.TipoCarga.Procedimiento, consulta, ".:: Seleccione un material ::.", Me.tabla.ToString)
            frm.ShowDialog(Me)
            If IsNothing(frm.FilaADevolver) = False Then
                Me.txtrlmatcli_1.Text = frm.FilaADevolver(1).ToString
                Me.material_1.Text = frm.FilaADevolver(2).ToString
            End If
            Select Case Me.tablaRel.ToUpper
                Case "RLMATCLI"
                    ' txtrlmatcli_6 was just set to 0 above, so this default only matters if that
                    ' assignment changes.
                    If Me.txtrlmatcli_6.Text = "" Then
                        Me.txtrlmatcli_6.Text = 0
                    End If
                    Me.txtrlmatcli_2.Text = Me.idTabla
                    If Me.txtrlmatcli_1.Text <> "" Then
                        ' The first column of PrecioMaterial goes to txtrlmatcli_6 unless it is
                        ' null. The sale and purchase generic prices are each queried twice, once
                        ' for the price box and once for the total box. An empty result from
                        ' either throws on Rows(0).
                        dtmat = Me.PrecioMaterial(CInt(Me.txtrlmatcli_1.Text))
                        If dtmat.Rows.Count > 0 Then
                            If dtmat.Rows(0).Item(0) IsNot DBNull.Value Then
                                Me.txtrlmatcli_6.Text = CDbl(dtmat.Rows(0).Item(0))
                            End If
                            Me.txtPrecioVenta.Text = NGFichaFinanciero.PrecioMaterialGenerico(CInt(txtrlmatcli_1.Text), "MATERIAL").Rows(0).Item(0)
                            Me.txtPrecioGenerico.Text = NGFichaFinanciero.PrecioMaterialGenericoCompra(CInt(txtrlmatcli_1.Text), "MATERIAL").Rows(0).Item(0)
                            Me.txtTotalVenta.Text = NGFichaFinanciero.PrecioMaterialGenerico(CInt(txtrlmatcli_1.Text), "MATERIAL").Rows(0).Item(0)
                            Me.txtTotalGenerico.Text = NGFichaFinanciero.PrecioMaterialGenericoCompra(CInt(txtrlmatcli_1.Text), "MATERIAL").Rows(0).Item(0)
                            ' Tier buttons are enabled only when the material returned a price
                            ' row.
                            Me.EstadoRadioButton(True)
                        End If
                    End If
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarMaterial_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    ''' <summary>
    ''' The cntcli search returns the concept id in column 0 and its name in column 1. For RLCNTCLI,
    ''' the client id and the concept's first price column, when not null, are filled in.
    ''' </summary>
    Private Sub BtnBuscarCntFacturable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarCntFacturable.Click
        Dim dtcnt As New DataTable
        Dim consulta As String
        Dim frm As frmBuscar
        Try
            consulta = "PBuscar_cntcli " & Me.idTabla & ",''"
            frm = New frmBuscar(frmBuscar.TipoCarga.Procedimiento, consulta, ".:: Seleccione un concepto facturable ::.", Me.tabla.ToString)
            frm.ShowDialog(Me)
            If IsNothing(frm.FilaADevolver) = False Then
                Me.txtrlcntcli_1.Text = frm.FilaADevolver(0).ToString
                Me.cntfacturables_1.Text = frm.FilaADevolver(1).ToString
                Select Case Me.tablaRel.ToUpper
                    Case "RLCNTCLI"
                        Me.txtrlcntcli_2.Text = Me.idTabla
                        dtcnt = Me.PrecioCntFacturable(CInt(Me.txtrlcntcli_1.Text))
                        If dtcnt.Rows.Count > 0 Then
                            If dtcnt.Rows(0).Item(0) IsNot DBNull.Value Then
                                Me.txtrlcntcli_5.Text = CDbl(dtcnt.Rows(0).Item(0))
                            End If
                        End If
                End Select
            End If
            ' Radio buttons are enabled even when the dialog closed without a selection.
            dtcnt.Columns.Clear()
            Me.EstadoRadioButton(True)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarCntFacturable_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Records the table in casoBusqueda and builds the search window for the container that holds
    ''' the button. A SplitterPanel parent uses SplitContainer2 and passes an extra True. A
    ''' UITabPage parent uses JTab. Any other parent passes Nothing to AbrirVentana.
    ''' </summary>
    Public Sub LanzarVentanaBusqueda(ByVal nombretabla As String, ByVal boton As ComponentFactory.Krypton.Toolkit.KryptonButton)
        Dim mivb As PREHerramientaBuscar.FRMBuscar
        Try
            Me.casoBusqueda = nombretabla
            If TypeOf (boton.Parent) Is SplitterPanel Then
                mivb = New PREHerramientaBuscar.FRMBuscar(nombretabla, Me.SplitContainer2, Me.tablaRel, Me.dtSeguridadUsuarioFicha, Me.idUsuario, True, 0)
            ElseIf TypeOf (boton.Parent) Is Janus.Windows.UI.Tab.UITabPage Then
                mivb = New PREHerramientaBuscar.FRMBuscar(nombretabla, Me.JTab, Me.tablaRel, Me.dtSeguridadUsuarioFicha, Me.idUsuario, 0)
            Else
                mivb = Nothing
            End If
            NGGeneral.AbrirVentana(mivb, Me, NEGGeneral.General.tipoFormulario.Formulario)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "LanzarVentanaBusqueda", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Needs a material in txtrlmatcli_1 and otherwise does nothing. The provider search returns
    ''' the provider id in column 1 and the name in column 2.
    ''' </summary>
    Private Sub BtnBuscarProveedor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarProveedor.Click
        Dim dt As New DataTable
        Dim consulta As String
        Dim frm As frmBuscar
        Dim iGen As Double
        Dim preGen As Double
        Dim tInc As Double
        Dim tPre As Double
        Try
            If txtrlmatcli_1.Text <> "" Then
                consulta = "PBuscar_RLMatPro " & CInt(txtrlmatcli_1.Text) & ",'MATERIAL'"
                frm = New frmBuscar(frmBuscar.TipoCarga.Procedimiento, consulta, ".:: Seleccione un proveedor ::.", Me.tabla.ToString)
                frm.ShowDialog(Me)
                If IsNothing(frm.FilaADevolver) = False Then
                    txtrlmatcli_9.Text = frm.FilaADevolver(1).ToString
                    proveedor_1.Text = frm.FilaADevolver(2).ToString
                End If
                ' A provider id already in txtrlmatcli_9 is priced again even when the dialog
                ' returns no row. The "-1" written by the generic or sale tier makes CInt succeed
                ' with that value.
                If txtrlmatcli_9.Text <> "" Then
                    dt = NGFichaFinanciero.PrecioProveedor(CInt(txtrlmatcli_9.Text), CInt(txtrlmatcli_1.Text))
                    If dt.Rows.Count > 0 Then
                        ' The price comes from a column captioned "Precio" or "PrecioCoste". If
                        ' both exist, the later column wins. If neither exists, the price stays 0.
                        For i As Integer = 0 To dt.Columns.Count - 1
                            If dt.Columns(i).Caption = "Precio" Then
                                preGen = CDbl(dt.Rows(0).Item("Precio"))
                            ElseIf dt.Columns(i).Caption = "PrecioCoste" Then
                                preGen = CDbl(dt.Rows(0).Item("PrecioCoste"))
                            End If
                        Next
                        iGen = CDbl(dt.Rows(0).Item("Descuento"))
                        txtPrecioProveedor.Text = preGen.ToString("#,##0.00")
                        txtrlmatcli_13.Text = iGen.ToString("#,##0.00")

                        ' The discount is a percentage taken off the price. Example: price 200 and
                        ' Descuento 15 give tInc 30 and a total of 170, shown as "170.00".
                        tInc = preGen * iGen / 100
                        tPre = preGen - tInc
                        txtTotalProveedor.Text = tPre.ToString("#,##0.00")
                    End If
                    ' "-1" in txtrlmatcli_6 is cleared; any other value is replaced by the
                    ' provider total. The total box keeps its earlier value when no price row was
                    ' found.
                    If txtrlmatcli_6.Text.ToString = "-1" Then
                        txtrlmatcli_6.Text = ""
                    Else
                        txtrlmatcli_6.Text = Me.txtTotalProveedor.Text
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarProveedor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

#Region "Combos"
    ''' <summary>
    ''' The combo names the entity table, and the id and description columns are derived from it.
    ''' For example, entity "tipProvincia" gives "idtipProvincia" and "destipProvincia".
    ''' </summary>
    Private Sub CMCombo_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMCombo.ItemClicked
        Dim cbo As New CLPComboBox.ComboBoxEx
        Dim vFrmTabla As FormTablaTipo
        Dim cb, vc, vr As String
        Try
            cb = CType(CType(sender, ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx).CbBuscarEntidad
            vr = "id" & cb
            vc = "des" & cb
            cbo = CType(CType(sender, ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx)
            Dim strSQLConsulta As String = " SELECT * FROM " & cb & ""
            Select Case e.ClickedItem.Name
                ' Opens the type-table editor modally, owned by this form and sized from it, then
                ' reloads the combo so new entries appear.
                Case "NuevoMenuItem"
                    vFrmTabla = New FormTablaTipo(cb, Me.Width, Me.Height, Me.Top)
                    vFrmTabla.ShowInTaskbar = False
                    vFrmTabla.Dock = DockStyle.Fill
                    vFrmTabla.Owner = Me
                    vFrmTabla.ShowDialog()
                    'carga de combos
                    Me.NGFicha.CargarCombo(cb, vr, vc, 0, cbo)
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CMCombo_ItemClicked", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

End Class
