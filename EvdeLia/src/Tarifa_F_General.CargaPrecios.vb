' Edits one line of a price tariff: it shows whether the tariff is active, lets the user pick a
' material or a billable concept through search windows, loads that item's base prices from the
' database, and computes a tariff price from one of three sources (generic, supplier or sale) plus
' a percentage increment. The radio buttons pick the source. That choice decides which price boxes
' are visible, matched by their Tag, and whether the supplier controls show. CalcularPrecioTarifa
' then writes the result to txttarlineas_4, with the base price and increment in txttarlineas_12
' and txttarlineas_13. Each price lookup reads the txttarlineas_* boxes only after its search
' window has been opened through negGeneral.AbrirVentana. Accept and Close either refresh the
' owning grid or flag the calling search form, depending on abiertoDesdeBusqueda.
Imports PREFormFicha
Imports PREFormFichaSimple
Imports PREFormFichaFinanciero
Imports PREFormTablaAdvGrid
Imports PREFormTabla
Imports NEGFichas
Imports NEGPrilaLin
Imports CLPTextBox

Partial Public Class Tarifa_F_General
    Inherits FormFicha

    ''' <summary>
    ''' Reads the Activa flag of the current tariff (idTabla) and shows it as the caption of text_2,
    ''' using only the first column of the first row.
    ''' </summary>
    Private Sub tarifa_F_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.tipoFormularioFicha = "simple"

        Dim dtb As New DataTable
        dtb = EstadoChecked(Me.idTabla)
        ' The two branches cover both Boolean outcomes, so text_2 always ends up as ACTIVO or
        ' BAJA; a DBNull value would make CBool throw.
        If CBool(dtb.Rows(0).Item(0)) = True Then
            text_2.Text = "ACTIVO"
        Else
            If CBool(dtb.Rows(0).Item(0)) = False Then
                text_2.Text = "BAJA"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Disables the MDI button strip every time the form is activated. Once a search button has
    ''' been pressed (ultimoBoton is set in Busqueda_Click), the opened-from-search flag is cleared.
    ''' </summary>
    Private Sub tarifa_F_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        MenuMdi.krBotonesMDI.Enabled = False
        If Me.abiertoDesdeBusqueda = True And Not Me.ultimoBoton.Name = "" Then
            Me.abiertoDesdeBusqueda = False
        End If
    End Sub

    ''' <summary>
    ''' Creates an instance of the caller's action form by name through reflection, only to read its
    ''' tipoFormulario. It then casts the already open form named NomFormularioLlamador to the
    ''' matching base type and marks it as opened from search. Values other than the three listed do
    ''' nothing.
    ''' </summary>
    Private Sub AbrirFormularioLLamadorBusqueda()
        Dim formularioLlamador As New PREFormTabla.frmTabla
        ' The type name is built as the assembly name, a dot and the name returned by DameNombres
        ' for the caller.
        formularioLlamador = Activator.CreateInstance(Nothing, My.Application.Info.AssemblyName.ToString & "." & negGeneral.DameNombres(NomFormularioLlamador, NEGGeneral.General.tipNombre.ObjetoAcciones)).Unwrap
        Select Case formularioLlamador.tipoFormulario
            Case "normal"
                CType(My.Application.OpenForms.Item(NomFormularioLlamador), PREFormFicha.FormFicha).abiertoDesdeBusqueda = True
            Case "financiero"
                CType(My.Application.OpenForms.Item(NomFormularioLlamador), PREFormFichaFinanciero.FormFichaFinanciero).abiertoDesdeBusqueda = True
            Case "simple"
                CType(My.Application.OpenForms.Item(NomFormularioLlamador), PREFormFichaSimple.FormFichaSimple).abiertoDesdeBusqueda = True
        End Select
    End Sub

    ''' <summary>
    ''' Returns a table with the Activa column of the given tariff; the integer id is concatenated
    ''' into the SQL text.
    ''' </summary>
    Private Function EstadoChecked(ByVal idTarifa As Integer) As DataTable
        Dim dtb As New DataTable
        dtb = negFicha.EjecutarSelect(" SELECT Activa " & _
                                      " FROM Tarifa " & _
                                      " WHERE (idTarifa = " & idTarifa & ")")

        Return dtb

    End Function

    ''' <summary>
    ''' Looks up PrecioCoste in MatAnexo for the material id in txttarlineas_2 and copies it into
    ''' both the generic price and the generic total. An empty id does nothing. A non-numeric id
    ''' makes CInt throw, and the message box catches it.
    ''' </summary>
    Private Sub PrecioMaterial()
        Dim str As String
        Dim dtb As New DataTable
        Try
            If txttarlineas_2.Text <> "" Then
                str = ("SELECT PrecioCoste FROM MatAnexo WHERE idMaterial=" & CInt(Me.txttarlineas_2.Text))
                dtb = negFicha.EjecutarSelect(str)
                If dtb.Rows.Count > 0 Then
                    ' Only the first row is used if several are returned.
                    Me.txtPrecioGenerico.Text = CType(dtb.Rows(0).Item(0), String)
                    Me.txtTotalGenerico.Text = CType(dtb.Rows(0).Item(0), String)
                Else
                    ' The message names the item by the description in txttarlineas_3.
                    MessageBox.Show("El Material :" & vbCrLf & _
                             Me.txttarlineas_3.Text & vbCrLf & "no tiene ningún precio asignado", "PrecioMaterial", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "PrecioMaterial", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as PrecioMaterial, but for the billable concept id in txttarlineas_6, and it
    ''' fills only the sale price box.
    ''' </summary>
    Private Sub PrecioCntFacturable()
        Dim str As String
        Dim dtb As New DataTable
        Try
            If txttarlineas_6.Text <> "" Then
                str = ("SELECT Precio FROM CntFacturable WHERE idCntFacturable = " & CInt(Me.txttarlineas_6.Text))
                dtb = negFicha.EjecutarSelect(str)
                If dtb.Rows.Count > 0 Then
                    Me.txtPrecioVenta.Text = CType(dtb.Rows(0).Item(0), String)
                Else
                    MessageBox.Show("El CntFacturable: " & vbCrLf & _
                             Me.txttarlineas_3.Text & vbCrLf & "no tiene ningún precio asignado ", "PrecioCntFacturable", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "PrecioCntFacturable", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The combo that opened the context menu names its entity in CbBuscarEntidad. The id and
    ''' description columns are derived as "id" and "des" plus that name. Only NuevoMenuItem is
    ''' handled.
    ''' </summary>
    Private Sub CMCombo_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMCombo.ItemClicked

        Dim cbComb As New CLPComboBox.ComboBoxEx
        Dim str As String = CType(CType(sender, ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx).CbBuscarEntidad
        Dim str_Id As String = "id" & str
        Dim str_des As String = "des" & str
        cbComb = CType(CType(sender, ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx)
        Dim cons As String
        cons = "SELECT *  FROM " & str & ""
        Select Case e.ClickedItem.Name
            Case "NuevoMenuItem"
                Dim frm As New PreFormTablaTipo.FormTablaTipo(str, Me.Width, Me.Height, Me.Top)
                frm.ShowInTaskbar = False
                frm.Dock = DockStyle.Fill
                frm.Owner = Me
                ' ShowDialog blocks, so the combo is reloaded only after the editor closes and
                ' picks up any rows it added.
                frm.ShowDialog()
                negFicha.CargarCombo(str, str_Id, str_des, 0, cbComb)
        End Select
    End Sub

    ''' <summary>
    ''' When the form was not opened from search, it refreshes the grid form whose name DameNombres
    ''' derives from this form's name, so that form must be open. Otherwise it flags the calling
    ''' search form. Either way the form then closes.
    ''' </summary>
    Private Sub TBtnAceptar_Click2(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click
        If Me.abiertoDesdeBusqueda = False Then
            CType(My.Application.OpenForms.Item(negGeneral.DameNombres(Me.Name, NEGGeneral.General.tipNombre.ObjetoAcciones)), PREFormTablaAdvGrid.frmTabla).RefrescarGridDesdeFicha()
        Else
            If Me.abiertoDesdeBusqueda = True Then
                AbrirFormularioLLamadorBusqueda()
            End If
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same as Accept but without refreshing the grid.
    ''' </summary>
    Private Sub TBtnCerrar_Click2(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnCerrar.Click
        If Me.abiertoDesdeBusqueda = True Then
            AbrirFormularioLLamadorBusqueda()
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Clears the current selection and every price, then runs the search that matches the chosen
    ''' radio button. Before opening the window it sets the entity and column position on the id and
    ''' description boxes, and afterwards it loads that item's prices.
    ''' </summary>
    Private Sub BtnBusquedaEspecial_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBusquedaEspecial.Click
        Me.txttarlineas_2.Text = ""
        Me.txttarlineas_3.Text = ""
        Me.txttarlineas_4.Text = ""
        Me.txttarlineas_5.Text = ""
        Me.tIncGenerico.Text = 0
        Me.tIncProveedor.Text = 0
        Me.tIncVenta.Text = 0
        Me.txtPrecioGenerico.Text = 0
        Me.txtPrecioProveedor.Text = 0
        Me.txtPrecioVenta.Text = 0

        Dim STR As String
        Dim FrmB As PREHerramientaBuscar.FRMBuscar
        If Me.RadioButMaterial.Checked = True Then
            ' For example, idTabla 7 gives " PBuscar_TarLineasMaterial 7,''".
            STR = " PBuscar_TarLineasMaterial " & Me.idTabla & ",''"
            ' Clears the concept id so that only the material id is set.
            Me.txttarlineas_6.Text = ""
            Me.BtnBusquedaEspecial.Tag = "TarLineasMaterial"
            Me.txttarlineas_3.CbBuscarEntidad = "TarLineasMaterial"
            Me.txttarlineas_3.CbBuscarPosicion = 2
            Me.txttarlineas_2.CbBuscarEntidad = "TarLineasMaterial"

            FrmB = New PREHerramientaBuscar.FRMBuscar(STR, Me.BtnBusquedaEspecial.Tag.ToString, JTab, tablaRel, Nothing)
            negGeneral.AbrirVentana(FrmB, Me)
            ' PrecioMaterial fills the generic price; the lines below then fill the sale price and
            ' sale total.
            PrecioMaterial()

            If Not txttarlineas_2.Text = "" Then
                ' Skipped when the search left no id. The same query runs twice, once for each
                ' box.
                Me.txtPrecioVenta.Text = CType(negfichaFinanciero.PrecioMaterialGenerico(CInt(txttarlineas_2.Text), "MATERIAL").Rows(0).Item(0), String)
                Me.txtTotalVenta.Text = CType(negfichaFinanciero.PrecioMaterialGenerico(CInt(txttarlineas_2.Text), "MATERIAL").Rows(0).Item(0), String)
            End If

        ElseIf Me.RadioButConceptosFacturables.Checked = True Then
            ' Concept search: the id goes to txttarlineas_6, and the description is read from
            ' column position 1 instead of 2.
            STR = " PBuscar_TarLineasCntFacturable " & Me.idTabla & ",''"
            Me.BtnBusquedaEspecial.Tag = "TarLineasCntFacturable"
            Me.txttarlineas_3.CbBuscarEntidad = "TarLineasCntFacturable"
            Me.txttarlineas_3.CbBuscarPosicion = 1
            Me.txttarlineas_6.CbBuscarEntidad = "TarLineasCntFacturable"

            FrmB = New PREHerramientaBuscar.FRMBuscar(STR, Me.BtnBusquedaEspecial.Tag.ToString, JTab, tablaRel, Nothing)
            negGeneral.AbrirVentana(FrmB, Me)
            PrecioCntFacturable()

            If Not txttarlineas_6.Text = "" Then
                Me.txtPrecioVenta.Text = CType(negfichaFinanciero.PrecioMaterialGenerico(CInt(txttarlineas_6.Text), "CNTFACTURABLE").Rows(0).Item(0), String)
                Me.txtTotalVenta.Text = CType(negfichaFinanciero.PrecioMaterialGenerico(CInt(txttarlineas_6.Text), "CNTFACTURABLE").Rows(0).Item(0), String)
            End If

        End If
        EstadoRadioButton(True)
    End Sub

    ''' <summary>
    ''' Stores the pressed button for the Activated handler; the button's Tag holds the table name
    ''' to search.
    ''' </summary>
    Private Sub Busqueda_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscarCliente.Click
        ultimoBoton = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton)
        LanzarVentanaBusqueda(CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString, CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton))
    End Sub

    ''' <summary>
    ''' Opens the supplier search for the material in txttarlineas_2, then reads price and discount
    ''' for the supplier id in txttarlineas_10. The net price is Precio minus Precio*Descuento/100.
    ''' For example, 200 with 15 gives 200-30 = 170, shown as "170.00". An empty material id makes
    ''' CInt throw, and the message box catches it.
    ''' </summary>
    Private Sub BtnBuscarProveedor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscarProveedor.Click
        Dim negFinanciero As New NEGFichas.Financiero
        Dim Str As String
        Dim dt As New DataTable
        Dim Precio As Double
        Dim Descuento As Double
        Dim importedes As Double
        Dim total As Double
        Try
            Str = "EXEC PBuscar_RLMatPro " & CInt(Me.txttarlineas_2.Text) & ",'MATERIAL'"
            Dim FrmB As New PREHerramientaBuscar.FRMBuscar(Str, "RLMatPro", Me.JTab, tablaRel, Nothing)
            negGeneral.AbrirVentana(FrmB, Me)
            If Me.txttarlineas_10.Text <> "" Then
                dt = negFinanciero.PrecioProveedor(CInt(txttarlineas_10.Text), CInt(txttarlineas_2.Text))
                If dt.Rows.Count > 0 Then
                    Precio = CDbl(dt.Rows(0)("Precio"))
                    Descuento = CDbl(dt.Rows(0)("Descuento"))
                    ' "#,##0.00" uses the current culture's separators; 1234.5 becomes "1,234.50"
                    ' with an invariant-style culture.
                    txtPrecioProveedor.Text = Precio.ToString("#,##0.00")
                    txttarlineas_15.Text = Descuento.ToString("#,##0.00")
                    importedes = CDbl((Precio * Descuento) / 100)
                    total = CDbl(Precio - importedes)
                    txtTotalProveedor.Text = total.ToString("#,##0.00")
                End If

                ' A value of "-1" in txttarlineas_4 is cleared. Any other value is replaced by the
                ' supplier net total.
                If Me.txttarlineas_4.Text.ToString = "-1" Then
                    Me.txttarlineas_4.Text = ""
                Else
                    Me.txttarlineas_4.Text = Me.txtTotalProveedor.Text
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarProveedor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Records the search case and chooses the FRMBuscar constructor by the button's container. A
    ''' SplitterPanel parent passes SplitContainer2 and idUsuario; a tab page passes JTab and
    ''' idTabla. Any other parent sends Nothing to AbrirVentana.
    ''' </summary>
    Public Overloads Sub LanzarVentanaBusqueda(ByVal nombretabla As String, ByVal boton As ComponentFactory.Krypton.Toolkit.KryptonButton)
        Me.casoBusqueda = nombretabla
        Dim FrmB As PREHerramientaBuscar.FRMBuscar
        If TypeOf boton.Parent Is SplitterPanel Then
            FrmB = New PREHerramientaBuscar.FRMBuscar(nombretabla, Me.SplitContainer2, Me.tablaRel, Me.dtSeguridadUsuarioFicha, Me.idUsuario, True, 0, Nothing)
        ElseIf TypeOf boton.Parent Is Janus.Windows.UI.Tab.UITabPage Then
            FrmB = New PREHerramientaBuscar.FRMBuscar(nombretabla, Me.JTab, Me.tablaRel, Me.dtSeguridadUsuarioFicha, Me.idTabla, 0, Nothing)
        Else
            FrmB = Nothing
        End If
        negGeneral.AbrirVentana(FrmB, Me)
    End Sub

    ''' <summary>
    ''' Keeps the caption in step with the check state, using the same texts as Load.
    ''' </summary>
    Private Sub text_2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles text_2.CheckedChanged
        If Me.text_2.Checked = True Then
            Me.text_2.Text = "ACTIVO"
        ElseIf Me.text_2.Checked = False Then
            Me.text_2.Text = "BAJA"
        End If
    End Sub


    ''' <summary>
    ''' Handles Click on all three radio buttons. Only the supplier choice shows the supplier
    ''' controls. The upper-case button name goes into txttarlineas_11, for example "RBTNVENTA". The
    ''' price boxes are then shown by Tag and reset, and the price is recalculated.
    ''' </summary>
    Private Sub RbtnGenerico_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RbtnGenerico.Click, RbtnVenta.Click, RbtnProveedor.Click
        Select Case CType(sender, RadioButton).Name.ToUpper
            Case "RBTNGENERICO"
                EstadoCajasProveedor(False)
            Case "RBTNPROVEEDOR"
                EstadoCajasProveedor(True)
            Case "RBTNVENTA"
                EstadoCajasProveedor(False)
        End Select

        Me.txttarlineas_11.Text = CType(sender, RadioButton).Name.ToUpper

        ' The radio button's Tag is converted implicitly to the Integer that OcultarCajasPrecios
        ' expects.
        OcultarCajasPrecios(CType(sender, RadioButton).Tag, True)
        CalcularPrecioTarifa()


    End Sub

    ''' <summary>
    ''' Shows or hides the seven supplier-related controls together.
    ''' </summary>
    Private Sub EstadoCajasProveedor(ByVal estado As Boolean)
        Me.proveedor_1.Visible = estado
        Me.txttarlineas_10.Visible = estado
        Me.BtnBuscarProveedor.Visible = estado
        Me.lblProveedor.Visible = estado
        Me.txttarlineas_15.Visible = estado
        Me.lbldesc.Visible = estado
        Me.lbldescsigno.Visible = estado
    End Sub

    ''' <summary>
    ''' Walks the TextBoxEx controls in GbCajasPrecios late-bound. Each box stays visible only if
    ''' its Tag equals the given tag. An empty or non-numeric Tag makes CInt throw, which ends the
    ''' loop and leaves the remaining boxes unchanged.
    ''' </summary>
    Private Sub OcultarCajasPrecios(ByVal tag As Integer, ByVal Limpiar As Boolean)
        Try
            For Each conWindows In Me.GbCajasPrecios.Controls
                If TypeOf (conWindows) Is CLPTextBox.TextBoxEx Then
                    If Limpiar = True Then
                        ' With Limpiar set, positive-number boxes are always reset to "0", while
                        ' other boxes are set to "0" only when empty, so later CDbl calls can
                        ' parse them.
                        If conWindows.CbTipoTexto = CLPTextBox.TipTexto.NumeroPositivo Then
                            conWindows.Text = "0"
                        ElseIf conWindows.Text = "" Then
                            conWindows.Text = "0"
                        End If
                    End If

                    If CInt(conWindows.Tag) = tag Then
                        conWindows.Visible = True
                    Else
                        conWindows.Visible = False
                    End If
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "OcultarCajasPrecios", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the line to generic mode: every price, increment and total is "0", only the generic
    ''' boxes are visible, the generic radio button is checked and the supplier controls are hidden.
    ''' </summary>
    Private Sub AsignarYEstadoPrecioInicial()
        Me.txttarlineas_11.Text = "RBTNGENERICO"

        Me.txtPrecioGenerico.Text = "0"
        Me.txtPrecioProveedor.Text = "0"
        Me.txtPrecioVenta.Text = "0"

        Me.tIncVenta.Text = "0"
        Me.tIncGenerico.Text = "0"
        Me.tIncProveedor.Text = "0"

        Me.txtTotalGenerico.Text = "0"
        Me.txtTotalProveedor.Text = "0"
        Me.txtTotalVenta.Text = "0"


        Me.txtPrecioGenerico.Visible = True
        Me.txtPrecioProveedor.Visible = False
        Me.txtPrecioVenta.Visible = False

        Me.tIncGenerico.Visible = True
        Me.tIncVenta.Visible = False
        Me.tIncProveedor.Visible = False

        Me.txtTotalGenerico.Visible = True
        Me.txtTotalProveedor.Visible = False
        Me.txtTotalVenta.Visible = False

        ' All increment boxes are left enabled, so whichever set becomes visible can be edited.
        Me.tIncGenerico.Enabled = True
        Me.tIncProveedor.Enabled = True
        Me.tIncVenta.Enabled = True

        Me.RbtnGenerico.Checked = True
        Me.RbtnProveedor.Checked = False
        Me.RbtnVenta.Checked = False

        EstadoCajasProveedor(False)

    End Sub

    ''' <summary>
    ''' Computes base + base*increment/100 for the checked source. For example, generic 50 with
    ''' increment 20 gives 50+10 = 60, shown as "60.00". Supplier mode uses the net
    ''' txtTotalProveedor as its base: 170 with 10 gives 187.00, while txttarlineas_12 stores the
    ''' gross supplier price.
    ''' </summary>
    Private Sub CalcularPrecioTarifa()
        Dim Calculo As Double
        ' Empty price boxes become "0" so CDbl does not fail on "".
        If Me.txtPrecioProveedor.Text = "" Then Me.txtPrecioProveedor.Text = "0"
        If Me.txtPrecioGenerico.Text = "" Then Me.txtPrecioGenerico.Text = "0"
        If Me.txtPrecioVenta.Text = "" Then Me.txtPrecioVenta.Text = "0"

        If RbtnGenerico.Checked Then
            If Me.tIncGenerico.Text = "" Then Me.tIncGenerico.Text = 0
            Calculo = CDbl(Me.txtPrecioGenerico.Text) + (CDbl(Me.txtPrecioGenerico.Text) * CDbl(Me.tIncGenerico.Text) / 100)
        ElseIf RbtnProveedor.Checked Then
            If Me.tIncProveedor.Text = "" Then Me.tIncProveedor.Text = 0
            Calculo = CDbl(Me.txtTotalProveedor.Text) + (CDbl(Me.txtTotalProveedor.Text) * CDbl(Me.tIncProveedor.Text) / 100)
        ElseIf RbtnVenta.Checked Then
            If Me.tIncVenta.Text = "" Then Me.tIncVenta.Text = 0
            Calculo = CDbl(Me.txtPrecioVenta.Text) + (CDbl(Me.txtPrecioVenta.Text) * CDbl(Me.tIncVenta.Text) / 100)
        End If

        If RbtnGenerico.Checked = True Then
            txttarlineas_12.Text = txtPrecioGenerico.Text
            txttarlineas_13.Text = tIncGenerico.Text
        ElseIf RbtnProveedor.Checked Then
            ' CStr(CDbl()) removes the display formatting, so "200.00" is stored as "200".
            txttarlineas_12.Text = CStr(CDbl(txtPrecioProveedor.Text))
            txttarlineas_13.Text = tIncProveedor.Text
        ElseIf RbtnVenta.Checked Then
            txttarlineas_12.Text = txtPrecioVenta.Text
            txttarlineas_13.Text = tIncVenta.Text
        End If

        ' If no radio button is checked, Calculo stays 0 and the result is "0.00".
        Me.txttarlineas_4.Text = Calculo.ToString("#,##0.00")

    End Sub
End Class
