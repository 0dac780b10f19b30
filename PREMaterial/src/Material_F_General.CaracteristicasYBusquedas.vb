' Partial form code for editing a material's characteristics grid and for the search dialogs that
' fill the form's ID and name boxes. The grid methods read and write the tables
' CaracteristicaMaterial, MtrFamilia, CarValor and MatAnexo through NGSQL, always keyed on the
' shared idTabla and on fixed grid column positions. The context-menu handler sends new, delete,
' edit and refresh actions to those methods. Most search buttons build a stored-procedure call
' from idTabla or from an ID box, show frmBuscar modally and copy columns of FilaADevolver into
' paired ID and name text boxes. Some searches then trigger dependent work, such as price lookups,
' family changes or header checkbox linking.
Imports PREFormFicha.FormFicha
Imports PREHerramientaBuscarAG
Imports ComponentFactory.Krypton.Toolkit

Partial Public Class Material_F_General
    Inherits PREFormFicha.FormFicha

#Region "Métodos"

    ''' <summary>
    ''' Runs only when column 0 of the current grid row is not "0". It lets the user pick a type and
    ''' family, then after confirmation writes the choice to the grid, to the characteristic row and
    ''' to the material's MatAnexo row.
    ''' </summary>
    Private Sub CuadroBusquedaMtrTipo()
        Dim dtFamilia As New DataTable

        If TDBGrid1.Item(TDBGrid1.Row, 0).ToString <> "0" Then
            Dim frmbuscar As New PREHerramientaBuscar.FRMBuscar("MtrTipo.idMtrTipo", "MtrFamilia.Nombre", " SELECT    MtrTipo.idMtrTipo,  MtrFamilia.Nombre,  MtrTipo.Tipo  FROM MtrTipo LEFT OUTER JOIN MtrFamilia ON MtrTipo.idMtrTipo = MtrFamilia.idMtrTipo", "", "", Nothing)
            frmbuscar.ShowDialog(Me)
            ' An empty DevolverColID means the dialog closed without a selection, so nothing
            ' changes.
            If frmbuscar.DevolverColID <> "" Then
                If MessageBox.Show("Al cambiar la Familia,también se le cambiara de manera general para ese Material su Familia." & vbCrLf & "¿Desea aplicar esos Cambios?", "Atención", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then

                    ' Kept as text so it can be concatenated straight into the MATANEXO update as
                    ' SQL NULL when no family is found.
                    Dim idFamilia As String = "NULL"
                    ' If the description is empty, dtFamilia stays the empty table created above,
                    ' so the row count check below is still valid.
                    If frmbuscar.DevolverColDesc.ToString <> "" Then dtFamilia = IdMtrFamilia(frmbuscar.DevolverColDesc.ToString)
                    ' Example: if the family lookup returns 12 in its first cell, idFamilia
                    ' becomes "12"; with no rows it stays "NULL" and column 3 is set to "".
                    If dtFamilia.Rows.Count > 0 Then idFamilia = CStr(CInt(dtFamilia.Rows(0)(0)))
                    ' The family name cell is cleared before the family ID and description go
                    ' into columns 3 and 4.
                    TDBGrid1.Columns("Nombre Familia").Text = ""
                    TDBGrid1.Columns(3).Value = IIf(idFamilia = "NULL", "", idFamilia)
                    TDBGrid1.Columns(4).Value = frmbuscar.DevolverColDesc
                    ' Single quotes are doubled so a name like O'Neil becomes O''Neil in the
                    ' literal. CLng throws on a non-numeric ID, and this method has no Try to
                    ' catch it.
                    NGSQL.EjecutarSelect("UPDATE CARACTERISTICAMATERIAL SET   IDMTRTIPO = " & CLng(frmbuscar.DevolverColID) & " ,NOMBRESUBFAMILIA = '" & Replace(frmbuscar.DevolverColDesc, "'", "''") & "'  WHERE (IDCARACTERISTICAMATERIAL = " & CLng(TDBGrid1.Columns(0).CellText(TDBGrid1.Row)) & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.Local)
                    ' The material's subfamily is set to NULL whenever its type and family are
                    ' replaced here, so a subfamily from the earlier family is not left linked.
                    NGSQL.EjecutarSelect("UPDATE MATANEXO SET   IDMTRTIPO = " & CLng(frmbuscar.DevolverColID) & " ,IDMTRFAMILIA = " & idFamilia & " ,IDSUBFAMILIA = NULL WHERE (IDMATERIAL = " & idTabla & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.Local)
                End If
            End If
        End If


    End Sub

    ''' <summary>
    ''' Returns the characteristics, their family and their values for the types linked to this
    ''' material through MatAnexo rows with GenerarCaracteristicas = 1. The column order of the
    ''' SELECT sets the grid positions that ActulizarCaracteristicas relies on.
    ''' </summary>
    Private Function FilasMarCaracteristicas() As DataTable
        Dim dtCaracteristicas As New DataTable
        Try


            ' Because of the INNER JOIN to CarValor, a characteristic with no value row is not
            ' returned. A characteristic returns one row for each value and for each family of its
            ' type.
            dtCaracteristicas = NGSQL.EjecutarSelect("SELECT      " & _
                                                     "	CaracteristicaMaterial.idCaracteristicaMaterial, " & _
                                                     "	CaracteristicaMaterial.Caracteristica,  " & _
                                                     "	CaracteristicaMaterial.Orden, " & _
                                                     "	MtrFamilia.idMtrFamilia, " & _
                                                     "	MtrFamilia.Nombre, " & _
                                                     "	CarValor.idCarValor, " & _
                                                     "	CarValor.Valor, " & _
                                                     "	CarValor.Descripción " & _
                                                     " FROM          " & _
                                                     "	CaracteristicaMaterial " & _
                                                     " 	RIGHT outer " & _
                                                     " JOIN MtrFamilia ON CaracteristicaMaterial.idMtrTipo = MtrFamilia.idMtrTipo " & _
                                                     " 	INNER " & _
                                                     " JOIN CarValor ON CaracteristicaMaterial.idCaracteristicaMaterial = CarValor.idCaracteristicaMaterial" & _
                                                     " WHERE      " & _
                                                     "	(CaracteristicaMaterial.idMtrTipo IN " & _
                                                     "		          (SELECT     idMtrTipo " & _
                                                     "		            FROM          MatAnexo " & _
                                                     "		            WHERE      MatAnexo.idMaterial= " & idTabla & _
                                                     " 			 AND MatAnexo.GenerarCaracteristicas=1)) ", NEGGeneralAdvGrid.Grid.tipoAcceso.Local
                                                     )


            Return dtCaracteristicas
        Catch ex As Exception
            ' Any query failure gives Nothing rather than an empty table, so callers must test for
            ' Nothing before reading Rows.
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' This writes the row given (RowColChange gives the row the grid left) or else the current grid
    ''' row back as three independent UPDATEs, each skipped when its ID cell is blank. The column
    ''' positions follow the SELECT in FilasMarCaracteristicas: 0 characteristic ID, 1 name,
    ''' 3 family ID, 4 family name, 5 value ID, 6 value, 7 description.
    ''' </summary>
    Private Sub ActulizarCaracteristicas(Optional ByVal fila As Integer = -1)
        Try

            ' The default of -1 means the current grid row is used.
            If fila < 0 Then fila = TDBGrid1.Row
            ' Row is -1 when the grid has no current row, and in that case nothing is written.
            If fila >= 0 Then
                If TDBGrid1.Columns(5).CellText(fila) <> "" Then
                    NGSQL.EjecutarSQL(" UPDATE CARVALOR SET  VALOR ='" & Replace(TDBGrid1.Columns(6).CellText(fila).ToString, "'", "''") & _
                                                      "', DESCRIPCIÓN ='" & Replace(TDBGrid1.Columns(7).CellText(fila).ToString, "'", "''") & _
                                                      "' WHERE ( IDCARVALOR = " & CLng(TDBGrid1.Columns(5).CellText(fila)) & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.Local)
                End If
                If TDBGrid1.Columns(3).CellText(fila) <> "" Then
                    NGSQL.EjecutarSQL("UPDATE MTRFAMILIA SET  NOMBRE = '" & Replace(TDBGrid1.Columns(4).CellText(fila), "'", "''") & "'WHERE (IDMTRFAMILIA = " & CLng(TDBGrid1.Columns(3).CellText(fila)) & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.Local)
                End If
                If TDBGrid1.Columns(0).CellText(fila) <> "" Then
                    NGSQL.EjecutarSQL("UPDATE CARACTERISTICAMATERIAL SET  Caracteristica = '" & Replace(TDBGrid1.Columns(1).CellText(fila), "'", "''") & "'WHERE ( IDCARACTERISTICAMATERIAL = " & CLng(TDBGrid1.Columns(0).CellText(fila)) & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.Local)
                End If
            End If

        Catch ex As Exception
            ' Any UPDATE that ran before the failing one is not undone here; the error is only
            ' shown to the user.
            MessageBox.Show(ex.Message, "ActulizarCaracteristicas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' After confirmation, deletes the current characteristic and all its CarValor rows, then
    ''' reloads the grid.
    ''' </summary>
    Private Sub EliminarCaracteristicaMaterial()
        Try
            If TDBGrid1.Row >= 0 Then
                If MessageBox.Show("¿Desea eliminar la característica * " & TDBGrid1.Columns(1).CellText(TDBGrid1.Row).ToString.ToUpper & " * de material permanentemente?", "Eliminar Característica Material", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                    ' The cell text is converted to Integer implicitly. A blank or non-numeric
                    ' cell throws, and the Catch below handles it, so nothing is deleted.
                    Dim idcaracteristica As Integer = TDBGrid1.Columns(0).CellText(TDBGrid1.Row).ToString
                    NGSQL.EjecutarSQL(" DELETE FROM CARACTERISTICAMATERIAL  WHERE (IDCARACTERISTICAMATERIAL =" & idcaracteristica & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.Local)
                    ' The values are deleted after the characteristic. If this statement fails,
                    ' the characteristic row is already gone.
                    NGSQL.EjecutarSQL(" DELETE FROM CARVALOR  WHERE (IDCARACTERISTICAMATERIAL = " & idcaracteristica & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.Local)
                    RefrescarGrid()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ActulizarCaracteristicas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    ''' <summary>
    ''' Returns the IDMTRTIPO of the first MatAnexo row for this material. It returns 0 when there
    ''' is no row or when the query or conversion fails.
    ''' </summary>
    Private Function idMtrTipo() As Integer

        Dim dtTipo As New DataTable
        Dim res As Integer
        Try
            dtTipo = NGSQL.EjecutarSelect(" SELECT TOP 1 IDMTRTIPO " & _
                                          " FROM MATANEXO " & _
                                          " WHERE IDMATERIAL = " & idTabla & "", NEGGeneralAdvGrid.Grid.tipoAcceso.Local)
            If dtTipo.Rows.Count > 0 Then
                ' A DBNull in this cell fails the implicit Integer conversion, and the Catch turns
                ' that into 0.
                res = dtTipo.Rows(0)(0)
            End If
            Return res

        Catch ex As Exception
            Return 0
        End Try

    End Function
    ''' <summary>
    ''' Adds one blank value (empty VALOR and DESCRIPCIÓN) to the characteristic in the current grid
    ''' row, then reloads the grid so the new row appears.
    ''' </summary>
    Private Sub NuevaCaracteristicaMaterial()
        Dim dtCaracteristicas As New DataTable
        Dim idmaximovalor As Integer

        Try

            ' The new CARVALOR key is computed from the table's current maximum ID.
            idmaximovalor = NegFichas.CalcularIdMaximo("CARVALOR", NEGGeneral.General.tipoAcceso.D)
            ' The positional INSERT depends on CARVALOR's column order: ID, characteristic ID,
            ' value, description. A blank or non-numeric characteristic cell makes CLng throw,
            ' which is caught below.
            NGSQL.EjecutarSQL("INSERT INTO CARVALOR VALUES ( " & idmaximovalor & "," & CLng(TDBGrid1.Columns("IDCARACTERISTICAMATERIAL").CellText(TDBGrid1.Row)) & ",'','')", NEGGeneralAdvGrid.Grid.tipoAcceso.Local)
            RefrescarGrid()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "NuevaCaracteristicaMaterial", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region '>-Métodos

#Region "Eventos"
    Private Sub CMCarMat_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMCarMat.ItemClicked
        Try

            ' Item names are upper-cased before comparison, and names not listed here are ignored.
            Select Case e.ClickedItem.Name.ToUpper
                Case "TLSNUEVA"
                    NuevaCaracteristicaMaterial()

                Case "TLSELIMINAR"
                    EliminarCaracteristicaMaterial()

                Case "TLSEDITAR"
                    ' This only unlocks the grid for editing; the edits reach the database through
                    ' ActulizarCaracteristicas.
                    TDBGrid1.AllowUpdate = True

                Case "TLSREFRESCAR"
                    RefrescarGrid()

            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CMCarMat_ItemClicked", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Together with the next handler, this makes the two checkboxes mutually exclusive. Unchecking
    ''' the other box fires its handler, which does nothing while that box is unchecked, so there is
    ''' no loop.
    ''' </summary>
    Private Sub chkmatalmacen_7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkmatalmacen_7.CheckedChanged

        If chkmatalmacen_7.Checked Then chkmatalmacen_8.Checked = False

    End Sub

    Private Sub chkmatalmacen_8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkmatalmacen_8.CheckedChanged
        If chkmatalmacen_8.Checked Then chkmatalmacen_7.Checked = False
    End Sub

    ''' <summary>
    ''' Wired to Click on three radio buttons. Only the provider option enables the provider boxes.
    ''' The upper-cased sender name, such as "RBTNPROVEEDOR", is stored in txtrlmatcli_10. The
    ''' sender's Tag selects which price boxes OcultarCajasPrecios handles, and then the tariff
    ''' price is recalculated.
    ''' </summary>
    Private Sub RbtnGenerico_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbtnGenerico.Click, RbtnProveedor.Click, RbtnVenta.Click

        Dim nombreBtn As String = CType(sender, RadioButton).Name.ToUpper
        Select Case nombreBtn
            Case "RBTNGENERICO"
                EstadoCajasProveedor(False)
            Case "RBTNPROVEEDOR"
                EstadoCajasProveedor(True)
            Case "RBTNVENTA"
                EstadoCajasProveedor(False)
        End Select
        txtrlmatcli_10.Text = CType(sender, RadioButton).Name.ToUpper
        OcultarCajasPrecios(CType(sender, RadioButton).Tag, True)
        CalcularPrecioTarifa()

    End Sub

    ''' <summary>
    ''' On load, fills the last purchase invoice and the article check for idTabla, disables the
    ''' characteristics button and applies the language.
    ''' </summary>
    Private Sub Material_F_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FacturaCompraUltima(idTabla)
        CheckMtrArticulo()
        BtnCaracteristicasMaterial.Enabled = False
        comprobarIdioma()

    End Sub


    ''' <summary>
    ''' The search-origin flag is cleared only once ultimoBoton has a name. The language check runs
    ''' on every activation as well as on load.
    ''' </summary>
    Private Sub MATERIAL_F_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If abiertoDesdeBusqueda And ultimoBoton.Name <> "" Then
            abiertoDesdeBusqueda = False
        End If
        comprobarIdioma()
    End Sub

    Private Sub BtnKitVenta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnKitVenta.Click
        Try
            ' The procedure text has the form "PBuscar_matkitventa <idTabla>,''". Columns 0 and 2
            ' of the returned row fill the kit ID and kit name.
            Dim frmbuscar As New frmBuscar(frmBuscar.TipoCarga.Procedimiento, "PBuscar_matkitventa " & idTabla & ",''", "Buscar Material", "Material")
            frmbuscar.ShowDialog(Me)
            If Not (IsNothing(frmbuscar.FilaADevolver)) Then
                txtmatestructura_2.Text = frmbuscar.FilaADevolver(0).ToString
                txtmatestructura_4.Text = frmbuscar.FilaADevolver(2).ToString
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnKitVenta_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Shared by two buttons and dispatched on the upper-cased KryptonButton name. Casting any
    ''' other sender type throws, and the Catch reports it.
    ''' </summary>
    Private Sub BtnBuscarProveedor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarProveedor.Click, Btnproveedortaller.Click
        Dim neg As New NEGFichas.Financiero
        Dim FilasConsulta As New DataTable
        Dim descuento As Double
        Dim precio5 As Double
        Dim porcentajeprecio As Double
        Dim total As Double

        Try
            Select Case CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Name.ToUpper.ToString
                Case "BTNBUSCARPROVEEDOR"
                    If txtrlmatcli_1.Text <> "" Then
                        ' CInt throws on non-numeric text in txtrlmatcli_1, and the Catch reports
                        ' it.
                        Dim frmbuscar As New frmBuscar(frmBuscar.TipoCarga.Procedimiento, "PBuscar_RLMatPro " & CInt(txtrlmatcli_1.Text) & ",''", "Buscar Proveedor", "Material")
                        frmbuscar.ShowDialog(Me)
                        If Not (IsNothing(frmbuscar.FilaADevolver)) Then
                            txtrlmatcli_9.Text = frmbuscar.FilaADevolver(0).ToString
                            proveedor_2.Text = frmbuscar.FilaADevolver(1).ToString
                        End If
                        ' The price lookup runs whenever a provider ID is present, even if the
                        ' dialog was cancelled and the ID was set earlier.
                        If txtrlmatcli_9.Text <> "" Then

                            FilasConsulta = neg.PrecioProveedor(Me.txtrlmatcli_9.Text, CInt(txtrlmatcli_1.Text))
                            If FilasConsulta.Rows.Count > 0 Then

                                ' The string is converted to Double implicitly, using the current
                                ' culture's number format.
                                precio5 = FilasConsulta.Rows(0)("Precio").ToString
                                descuento = FilasConsulta.Rows(0)("Descuento").ToString

                                txtPrecioProveedor.Text = CType(precio5, Double).ToString("#,##0.00")
                                txtrlmatcli_13.Text = CType(descuento, Double).ToString("#,##0.00")

                                ' Example: a price of 100 with a discount of 15 gives 15 here, a
                                ' total of 85, and "85.00" in txtTotalProveedor.
                                porcentajeprecio = CType(precio5, Double) * CType(descuento, Double) / 100
                                total = CType(precio5, Double) - porcentajeprecio

                                txtTotalProveedor.Text = CType(total, Double).ToString("#,##0.00")

                            End If

                            ' "-1" in txtrlmatcli_6 is cleared instead of being overwritten. Any
                            ' other value is replaced by the discounted provider total.
                            If Me.txtrlmatcli_6.Text.ToString = "-1" Then
                                Me.txtrlmatcli_6.Text = ""
                            Else
                                Me.txtrlmatcli_6.Text = Me.txtTotalProveedor.Text
                            End If

                        End If
                    End If

                Case "BTNPROVEEDORTALLER"
                    ' Columns 0 and 2 of the chosen row fill the workshop provider ID and name.
                    Dim frmbuscar As New frmBuscar(frmBuscar.TipoCarga.Procedimiento, "PBuscar_proveedortaller " & idTabla & ",''", "Buscar Proveedor", "Material")
                    frmbuscar.ShowDialog(Me)
                    If Not (IsNothing(frmbuscar.FilaADevolver)) Then
                        txtmatpartida_4.Text = frmbuscar.FilaADevolver(0).ToString
                        proveedortaller_1.Text = frmbuscar.FilaADevolver(2).ToString
                    End If

            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarProveedor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub BusquedaProveedor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarProveedor_Material.Click
        ' Fills the material's provider ID and name from columns 0 and 1 of the chosen row.
        Dim frmbuscar As New frmBuscar(frmBuscar.TipoCarga.Procedimiento, "PBuscar_promat " & idTabla & ",''", "Buscar Proveedor", "Material")
        frmbuscar.ShowDialog(Me)
        If Not (IsNothing(frmbuscar.FilaADevolver)) Then
            txtrlmatpro_2.Text = frmbuscar.FilaADevolver(0).ToString
            proveedor_1.Text = frmbuscar.FilaADevolver(1).ToString
        End If
    End Sub

    Private Sub BusquedaCliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarCliente.Click
        Dim frmbuscar As New frmBuscar(frmBuscar.TipoCarga.Procedimiento, "PBuscar_climat " & idTabla & ",''", "Buscar Cliente", "Material")
        Dim dtprecios As DataTable
        frmbuscar.ShowDialog(Me)
        If Not (IsNothing(frmbuscar.FilaADevolver)) Then
            txtrlmatcli_2.Text = frmbuscar.FilaADevolver(0).ToString
            Cliente_1.Text = frmbuscar.FilaADevolver(1).ToString
        End If
        ' Prices are loaded whenever txtrlmatcli_1 has a value, whether or not a client was
        ' chosen. The generic price comes from PrecioCosteMaterial, and the sale price comes from
        ' PrecioMaterialGenerico, which is called once for each box.
        If txtrlmatcli_1.Text <> "" Then
            dtprecios = New DataTable
            dtprecios = PrecioCosteMaterial(idTabla)
            If dtprecios.Rows.Count > 0 Then
                txtPrecioGenerico.Text = dtprecios.Rows(0)(0).ToString
                txtPrecioVenta.Text = NGSQLFinanciero.PrecioMaterialGenerico(txtrlmatcli_1.Text.ToString, "MATERIAL").Rows(0)(0)
                txtTotalGenerico.Text = dtprecios.Rows(0)(0).ToString
                txtTotalVenta.Text = NGSQLFinanciero.PrecioMaterialGenerico(txtrlmatcli_1.Text.ToString, "MATERIAL").Rows(0)(0)
            End If
        End If

        ' The radio buttons are enabled after every search, even when it was cancelled.
        EstadoRadioButton(True)

    End Sub

    ''' <summary>
    ''' Stores nombretabla in casoBusqueda and picks the container name passed to FRMBuscar by the
    ''' button's parent. A SplitterPanel uses SplitContainer2 and a UITabPage uses JTab. Any other
    ''' parent leaves frmbuscar as Nothing, which is still passed to AbrirVentana.
    ''' </summary>
    Public Sub LanzarVentanaBusqueda(ByVal nombretabla As String, ByVal boton As KryptonButton)
        casoBusqueda = nombretabla
        Dim frmbuscar As PREHerramientaBuscar.FRMBuscar
        If TypeOf boton.Parent Is SplitterPanel Then
            frmbuscar = New PREHerramientaBuscar.FRMBuscar(nombretabla, SplitContainer2.ToString, tablaRel, dtSeguridadUsuarioFicha.ToString, idUsuario, Nothing)
        ElseIf TypeOf boton.Parent Is Janus.Windows.UI.Tab.UITabPage Then
            frmbuscar = New PREHerramientaBuscar.FRMBuscar(nombretabla, JTab.ToString, tablaRel, dtSeguridadUsuarioFicha.ToString, idUsuario, Nothing)
        Else
            frmbuscar = Nothing
        End If
        NGGeneral.AbrirVentana(frmbuscar, Me, NEGGeneral.General.tipoFormulario.Normal)

    End Sub

    Private Sub BusquedaMaterialAlternativo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarMaterial.Click
        ' Fills the same txtrlmatpro_2 and proveedor_1 boxes as the provider search, from columns
        ' 0 and 1.
        Dim frmbuscar As New frmBuscar(frmBuscar.TipoCarga.Procedimiento, "PBuscar_matalternativo " & idTabla & ",''", "Buscar Proveedor", "Material")
        frmbuscar.ShowDialog(Me)
        If Not (IsNothing(frmbuscar.FilaADevolver)) Then
            txtrlmatpro_2.Text = frmbuscar.FilaADevolver(0).ToString
            proveedor_1.Text = frmbuscar.FilaADevolver(1).ToString
        End If
    End Sub

    Private Sub BtnMrpFamilia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMrpFamilia.Click

        Dim dtFamiliaPorTipo As New DataTable

        ' A material type must be chosen first, because the families are filtered by the type ID
        ' in txtmatanexo_2.
        If txtmatanexo_2.Text = "" Then
            MessageBox.Show("Antes de escoger la Familia de Material debes escoger el Tipo de Material", "Familia Material", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else

            dtFamiliaPorTipo = NGSQL.EjecutarSelect(" SELECT * FROM MtrFamilia " & _
                                           " WHERE (idMtrTipo = " & CLng(txtmatanexo_2.Text) & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.Local)
            ' Families are counted first so the user gets a message instead of an empty search
            ' dialog.
            If dtFamiliaPorTipo.Rows.Count <= 0 Then
                MessageBox.Show("Este Tipo de Material no tiene ninguna familia de material dada de alta", "Comprobar Familia Material", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else

                Dim frmbuscar As New frmBuscar(frmBuscar.TipoCarga.Procedimiento, "PBuscar_mtrfamilia " & CLng(txtmatanexo_2.Text) & ",''", "Buscar Familia", "Material")
                frmbuscar.ShowDialog(Me)
                If Not (IsNothing(frmbuscar.FilaADevolver)) Then
                    txtmatanexo_3.Text = frmbuscar.FilaADevolver(0).ToString
                    mtrfamilia_1.Text = frmbuscar.FilaADevolver(1).ToString
                End If

            End If
            ' Runs whenever a type is set, even if no family exists or the dialog was cancelled.
            CambiarTipoFamiliaMaterial()

        End If
    End Sub

    Private Sub BtnSubFamilia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSubFamilia.Click

        Dim dtFamiliaPorTipo As New DataTable

        ' The subfamily search depends on the family ID in txtmatanexo_3 in the same way the
        ' family search depends on the type.
        If txtmatanexo_3.Text = "" Then
            MessageBox.Show("Antes de escoger la SubFamilia del Material debés escoger la Familia del Material", "SubFamilia Material", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            dtFamiliaPorTipo = NGSQL.EjecutarSelect(" SELECT * FROM SubFamilia " & _
                                                    " WHERE ( idMtrFamilia = " & CLng(txtmatanexo_3.Text) & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.Local)
            If dtFamiliaPorTipo.Rows.Count <= 0 Then
                MessageBox.Show("Esta Familia de Material no tiene ninguna SubFamilia dada de Alta", "Comprobar SubFamilia", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                Dim frmbuscar As New frmBuscar(frmBuscar.TipoCarga.Procedimiento, "PBuscar_subfamilia " & CLng(txtmatanexo_3.Text) & ",''", "Buscar Subfamilia", "Material")
                frmbuscar.ShowDialog(Me)
                If Not (IsNothing(frmbuscar.FilaADevolver)) Then
                    txtmatanexo_15.Text = frmbuscar.FilaADevolver(0).ToString
                    subfamilia_1.Text = frmbuscar.FilaADevolver(1).ToString
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shared by two buttons. One selection fills both the partida and the anexo type boxes with
    ''' the same ID and name.
    ''' </summary>
    Private Sub BtnBusqueda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMtrTipo.Click, BtnmtrtipoPartidas.Click
        Dim frmbuscar As New frmBuscar(frmBuscar.TipoCarga.Procedimiento, "PBuscar_mtrtipo " & idTabla & ",''", "Buscar Tipo de Material", "Material")
        frmbuscar.ShowDialog(Me)
        If Not (IsNothing(frmbuscar.FilaADevolver)) Then
            txtmatpartida_9.Text = frmbuscar.FilaADevolver(0).ToString
            mtrtipo_2.Text = frmbuscar.FilaADevolver(1).ToString
            txtmatanexo_2.Text = frmbuscar.FilaADevolver(0).ToString
            mtrtipo_1.Text = frmbuscar.FilaADevolver(1).ToString
        End If

        ' Only BTNMTRTIPO links the header checkboxes. It does so whenever txtmatanexo_2 has a
        ' value, including a value left from an earlier search after this dialog was cancelled.
        Select Case CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Name.ToUpper.ToString
            Case "BTNMTRTIPO"

                If txtmatanexo_2.Text <> "" Then
                    Enlazar_CheckCabecera(txtmatanexo_2.Text)
                End If

        End Select

    End Sub


#End Region

End Class
