Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class Material_F_General
    Inherits PREFormFicha.FormFicha

#Region "Declaraciones"

#End Region

#Region "Recuperar Datos "
    ''' <summary>
    ''' Loads the price option saved for the selected client relation row and shows it in the price
    ''' boxes. An empty idTablaRel means no relation row is selected, so nothing is read or changed.
    ''' The row's columns are read by position: 0 is Opcion, 1 is PrecioOpcion, 2 is
    ''' IncrementoOpcion and 3 is DescuentoProveedor.
    ''' </summary>
    Private Sub RecuperarDatosPrecios()
        Dim dtPrecioTarifa As New DataTable


        If idTablaRel <> "" Then
            ' idTablaRel is put into the SQL text as it is, so it must hold a numeric key.
            dtPrecioTarifa = NGSQL.EjecutarSelect(" SELECT Opcion, PrecioOpcion, IncrementoOpcion,DescuentoProveedor FROM RlMatCli " & _
                                                  " WHERE RlMatCli.idRlMatCli= " & idTablaRel & "", NEGGeneralAdvGrid.Grid.tipoAcceso.Read)
            ' With no stored row, every price box and radio button keeps what it showed before.
            If dtPrecioTarifa.Rows.Count > 0 Then
                txtrlmatcli_11.Text = dtPrecioTarifa.Rows(0).Item(1).ToString
                txtrlmatcli_12.Text = dtPrecioTarifa.Rows(0).Item(2).ToString

                ' Declaring control as Object makes Name and Checked late-bound, so they are
                ' resolved at run time for whatever control the loop meets.
                Dim control As Object

                For Each control In GroupBox1.Controls

                    If TypeOf control Is RadioButton Then
                        ' Opcion holds a radio button name, and the match ignores case.
                        ' RbtnGenerico_CheckedChanged writes the upper-cased name, for example
                        ' "RBTNVENTA". If no name matches, only txtrlmatcli_11 and txtrlmatcli_12
                        ' have been filled.
                        If control.Name.ToUpper = dtPrecioTarifa.Rows(0).Item(0).ToString.ToUpper Then

                            control.Checked = True

                            Select Case control.Name.ToString.ToUpper
                                Case "RBTNVENTA"
                                    ' CDbl throws on a DBNull price or increment, and nothing in
                                    ' this method catches it.
                                    tIncVenta.Text = CDbl(dtPrecioTarifa.Rows(0).Item(2))
                                    txtPrecioVenta.Text = CDbl(dtPrecioTarifa.Rows(0).Item(1))
                                    ' For the sale and generic options the stored price is shown
                                    ' as both price and total, because no discount applies to
                                    ' them.
                                    txtTotalVenta.Text = CDbl(dtPrecioTarifa.Rows(0).Item(1))
                                    OcultarCajasPrecios(CType(control, System.Windows.Forms.RadioButton).Tag, False)
                                    ' The first matching radio button ends the method, so the
                                    ' remaining controls in GroupBox1 are not examined.
                                    Exit Sub
                                Case "RBTNGENERICO"
                                    tIncGenerico.Text = CDbl(dtPrecioTarifa.Rows(0).Item(2))
                                    txtPrecioGenerico.Text = CDbl(dtPrecioTarifa.Rows(0).Item(1))
                                    txtTotalGenerico.Text = CDbl(dtPrecioTarifa.Rows(0).Item(1))
                                    OcultarCajasPrecios(CType(control, System.Windows.Forms.RadioButton).Tag, False)
                                    Exit Sub
                                Case "RBTNPROVEEDOR"
                                    ' The discount box is zeroed first. If a CDbl below throws,
                                    ' the box is left at 0.
                                    txtrlmatcli_13.Text = 0
                                    tIncProveedor.Text = CDbl(dtPrecioTarifa.Rows(0).Item(2))
                                    txtPrecioProveedor.Text = CDbl(dtPrecioTarifa.Rows(0).Item(1))
                                    txtrlmatcli_13.Text = CDbl(dtPrecioTarifa.Rows(0).Item(3))
                                    ' The discount is a percentage taken off the stored price. For
                                    ' example, price 200 and discount 15 give 200 - 200*15/100 =
                                    ' 170.
                                    txtTotalProveedor.Text = CDbl(dtPrecioTarifa.Rows(0).Item(1)) - CDbl(dtPrecioTarifa.Rows(0).Item(1)) * CDbl(dtPrecioTarifa.Rows(0).Item(3)) / 100
                                    OcultarCajasPrecios(CType(control, System.Windows.Forms.RadioButton).Tag, False)
                                    Exit Sub

                            End Select

                        End If
                    End If
                Next control
            End If
        End If
    End Sub

#End Region

#Region "Gestionar Estado Objeto"
    ''' <summary>
    ''' Enables or disables the three price option radio buttons together. The edit, new-relation
    ''' and client-search handlers pass True, and accepting a client relation passes False.
    ''' </summary>
    Private Sub EstadoRadioButton(ByVal estado As Boolean)
        RbtnVenta.Enabled = estado
        RbtnProveedor.Enabled = estado
        RbtnGenerico.Enabled = estado
    End Sub
    ''' <summary>
    ''' Shows or hides every supplier-related box and label as one group.
    ''' RbtnGenerico_CheckedChanged passes True only for the supplier option.
    ''' </summary>
    Private Sub EstadoCajasProveedor(ByVal estado As Boolean)
        proveedor_2.Visible = estado
        txtrlmatcli_9.Visible = estado
        BtnBuscarProveedor.Visible = estado
        lblProveedor.Visible = estado
        lbldesc.Visible = estado
        lbldescsigno.Visible = estado
        txtrlmatcli_13.Visible = estado
    End Sub
#End Region

#Region "Gestión Caracteristicas"
    'MtrArticulo
    Private Function MatAnexo_IdMtrTipo() As DataTable
        ' Returns a one-row table with the material's type id from MATANEXO, or Nothing when the
        ' query throws.
        Dim dtMaterial As New DataTable

        Try
            dtMaterial = NGSQL.EjecutarSelect(" SELECT TOP 1 IDMTRTIPO " & _
                                              " FROM MATANEXO " & _
                                              " WHERE (IDMATERIAL = " & idTabla & ")", _
                                             NEGGeneralAdvGrid.Grid.tipoAcceso.Read)

            Return dtMaterial
        Catch ex As Exception
            ' A Nothing result makes the caller's Rows.Count throw. CheckMtrArticulo catches that
            ' and shows the message.
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Sets the header checkboxes from the type recorded for this material. Material_F_General_Load
    ''' calls it.
    ''' </summary>
    Private Sub CheckMtrArticulo()

        Dim dtMaterial As New DataTable

        Try
            dtMaterial = MatAnexo_IdMtrTipo()

            If dtMaterial.Rows.Count > 0 Then
                ' The DBNull check skips materials that have no type. The value is converted to
                ' Integer when it is passed in.
                If dtMaterial.Rows(0).Item(0) IsNot DBNull.Value Then Enlazar_CheckCabecera(dtMaterial.Rows(0).Item(0))
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CheckMtrArticulo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Copies the five flags of one material type onto the header checkboxes. When the type id has
    ''' no row, the checkboxes keep their current state and are not cleared.
    ''' </summary>
    Private Sub Enlazar_CheckCabecera(ByVal idMtrTipo As Integer)

        Dim dtMaterial As New DataTable

        Try
            dtMaterial = NGSQL.EjecutarSelect(" SELECT Venta, Compra, KitVenta, GestionStock, SubProducto " & _
                                                 " FROM  MtrTipo " & _
                                                 " WHERE (idMtrTipo = " & idMtrTipo & ")", _
                                        NEGGeneralAdvGrid.Grid.tipoAcceso.Read)

            If dtMaterial.Rows.Count > 0 Then
                LimpiarCheckCabecera()
                ' The checkboxes follow the SELECT column order: Venta, Compra, KitVenta,
                ' GestionStock, SubProducto. A DBNull flag throws, and the Catch below reports it.
                text_5.Checked = dtMaterial.Rows(0).Item(0) 'Venta
                text_6.Checked = dtMaterial.Rows(0).Item(1) 'Compra
                text_7.Checked = dtMaterial.Rows(0).Item(2) 'Kit Venta
                text_8.Checked = dtMaterial.Rows(0).Item(3) 'Stock
                text_9.Checked = dtMaterial.Rows(0).Item(4) 'SubProducto
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Enlazar_CheckCabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#Region "Buscar Familia-Subfamilia"
    'MtrFamilia
    Private Function IdMtrFamilia(Optional ByVal NombreFamilia As String = "") As DataTable
        ' Given a name, this looks the family up by exact name, doubling apostrophes so the quoted
        ' literal stays intact. With no name, it returns the family stored in MATANEXO for this
        ' material.
        Dim dtMaterial As New DataTable

        Try
            If NombreFamilia <> "" Then
                ' Several families with the same name give several rows, and callers read only the
                ' first.
                dtMaterial = NGSQL.EjecutarSelect(" SELECT IDMTRFAMILIA " & _
                                                  " FROM MTRFAMILIA " & _
                                                  " WHERE ( NOMBRE= '" & Replace(NombreFamilia, "'", "''") & "')", _
                                                 NEGGeneralAdvGrid.Grid.tipoAcceso.Read)
            ElseIf NombreFamilia = "" Then
                dtMaterial = NGSQL.EjecutarSelect(" SELECT IDMTRFAMILIA " & _
                                                  " FROM MATANEXO " & _
                                                  " WHERE (IDMATERIAL= " & idTabla & ")", _
                                                   NEGGeneralAdvGrid.Grid.tipoAcceso.Read)
            End If
            Return dtMaterial
        Catch ex As Exception
            ' On failure this returns the table as it stood, empty or partly filled, not Nothing.
            ' Callers can therefore still test Rows.Count.
            Return dtMaterial
        End Try
    End Function
    ''' <summary>
    ''' Looks up a family name by its id and returns an empty table when the query throws.
    ''' </summary>
    Private Function NomMtrFamilia(ByVal idMtrFamilia As Integer) As DataTable
        Dim dtMaterial As New DataTable

        Try
            dtMaterial = NGSQL.EjecutarSelect(" SELECT NOMBRE " & _
                                              " FROM MTRFAMILIA " & _
                                              " WHERE (IDMTRFAMILIA = " & idMtrFamilia & ")", _
                                              NEGGeneralAdvGrid.Grid.tipoAcceso.Read)
            Return dtMaterial
        Catch ex As Exception
            Return dtMaterial
        End Try
    End Function

#End Region

#Region "Modificación de las tablas relacionadas"
    Private Sub CuadroBusquedaMtrTipo()

        Dim dtFamiliaSubFamilia As New DataTable

        ' Rows whose first cell is "0" never open the search.
        If TDBGrid1(TDBGrid1.Row, 0).ToString <> "0" Then
            ' The left outer join lists types that have no family as well, with an empty family
            ' name.
            Dim FRMSubFamilia As New PREHerramientaBuscar.FRMBuscar("MtrTipo.idMtrTipo", "MtrFamilia.Nombre", _
                                                                    " SELECT  " & _
                                                                    "  MtrTipo.idMtrTipo, " & _
                                                                    " MtrFamilia.Nombre, " & _
                                                                    " MtrTipo.Tipo  FROM MtrTipo LEFT OUTER JOIN MtrFamilia ON MtrTipo.idMtrTipo = MtrFamilia.idMtrTipo", _
                                                                    "", "", Nothing)

            ' ShowDialog blocks, so the returned id and description are read only after the search
            ' closes.
            FRMSubFamilia.ShowDialog(Me)

            ' An empty returned id means nothing was picked, and nothing is changed.
            If FRMSubFamilia.DevolverColID <> "" Then

                ' On Yes, the grid row is updated first. Then the characteristic gets the new type
                ' and family name, and the material's MATANEXO row gets the new type and family,
                ' with its subfamily set to NULL.
                If MessageBox.Show("Al cambiar la Familia,también se le cambiara de manera general para ese Material su Familia." & vbCrLf & _
                                   "¿Desea aplicar esos Cambios?", "Atención", _
                                   MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = _
                                   Windows.Forms.DialogResult.Yes Then

                    ' The literal "NULL" is spliced into the MATANEXO update, so the family column
                    ' becomes SQL NULL when the name is empty or not found.
                    Dim idFamilia As String = "NULL"
                    ' The family id is found again from the chosen name, not taken from the search
                    ' result. With no name, the table stays empty and idFamilia stays "NULL".
                    If FRMSubFamilia.DevolverColDesc.ToString <> "" Then dtFamiliaSubFamilia = IdMtrFamilia(FRMSubFamilia.DevolverColDesc.ToString)
                    If dtFamiliaSubFamilia.Rows.Count > 0 Then idFamilia = CStr(CInt(dtFamiliaSubFamilia.Rows(0).Item(0)))

                    'Actualizamos Grid
                    TDBGrid1.Columns("Nombre Familia").Text = ""
                    ' The grid shows an empty cell instead of the text "NULL".
                    TDBGrid1.Columns(3).Value = IIf(idFamilia = "NULL", "", idFamilia)
                    TDBGrid1.Columns(4).Value = FRMSubFamilia.DevolverColDesc

                    'Actualizamos CarMaterial
                    NGSQL.EjecutarSelect("UPDATE CARACTERISTICAMATERIAL SET  " & _
                                         " IDMTRTIPO = " & CInt(FRMSubFamilia.DevolverColID) & _
                                         " ,NOMBRESUBFAMILIA = '" & Replace(FRMSubFamilia.DevolverColDesc, "'", "''") & "' " & _
                                         " WHERE (IDCARACTERISTICAMATERIAL = " & CInt(TDBGrid1.Columns(0).CellText(TDBGrid1.Row)) & ")", _
                                         NEGGeneralAdvGrid.Grid.tipoAcceso.Read)

                    'Actualizamos MatAnexo
                    NGSQL.EjecutarSelect("UPDATE MATANEXO SET  " & _
                                         " IDMTRTIPO = " & CInt(FRMSubFamilia.DevolverColID) & _
                                         " ,IDMTRFAMILIA = " & idFamilia & _
                                         " ,IDSUBFAMILIA = NULL" & _
                                         " WHERE (IDMATERIAL = " & idTabla & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.Read)

                End If
            End If
        End If
    End Sub
#End Region

#Region "Modificación de las Caracteristicas y Sus Valores"

    ''' <summary>
    ''' Returns one row for each value of each characteristic of the material's types that have
    ''' GenerarCaracteristicas = 1, repeated for each family of that type. Characteristics with no
    ''' CarValor row are dropped by the inner join. The column order matches the grid indexes read
    ''' by ActulizarCaracteristicas: 0 characteristic id, 1 name, 3 family id, 4 family name, 5
    ''' value id, 6 value, 7 description.
    ''' </summary>
    Private Function FilasMarCaracteristicas() As DataTable
        Dim dtMaterial As New DataTable

        Try

            dtMaterial = NGSQL.EjecutarSelect("SELECT      	CaracteristicaMaterial.idCaracteristicaMaterial, 	CaracteristicaMaterial.Caracteristica,  	CaracteristicaMaterial.Orden, 	MtrFamilia.idMtrFamilia, 	MtrFamilia.Nombre, 	CarValor.idCarValor, 	CarValor.Valor, 	CarValor.Descripción " & _
                                              " FROM          	CaracteristicaMaterial  	RIGHT outer  JOIN MtrFamilia ON CaracteristicaMaterial.idMtrTipo = MtrFamilia.idMtrTipo  	INNER  JOIN CarValor ON CaracteristicaMaterial.idCaracteristicaMaterial = CarValor.idCaracteristicaMaterial" & _
                                              " WHERE      	(CaracteristicaMaterial.idMtrTipo IN 		          (SELECT     idMtrTipo 		            FROM          MatAnexo 		            WHERE      MatAnexo.idMaterial= " & idTabla & " 			 AND MatAnexo.GenerarCaracteristicas=1)) " _
                                              , NEGGeneralAdvGrid.Grid.tipoAcceso.Read)
            Return dtMaterial
        Catch ex As Exception
            ' A Nothing result makes the Rows.Count in TDBGridBTN_Click throw, and that handler's
            ' Catch reports it.
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Writes the selected grid row back to three tables. Each UPDATE runs only when its key cell
    ''' is non-empty, so a row without a value id, for example, still saves its family and
    ''' characteristic name.
    ''' </summary>
    Private Sub ActulizarCaracteristicas()

        Dim idCarMaterial As Integer

        Try
            If TDBGrid1.Row >= 0 Then

                ' Converting the cell text to Integer throws on empty or non-numeric text, and the
                ' Catch below shows the message.
                idCarMaterial = TDBGrid1.Columns(0).CellText(TDBGrid1.Row)

                'Actualizamos Caracteristica Valor
                If TDBGrid1.Columns(5).CellText(TDBGrid1.Row) <> "" Then
                    NGSQL.EjecutarSQL(" UPDATE CARVALOR SET  VALOR ='" & Replace(TDBGrid1.Columns(6).CellText(TDBGrid1.Row).ToString, "'", "''") & "'" & _
                                      ", DESCRIPCIÓN ='" & Replace(TDBGrid1.Columns(7).CellText(TDBGrid1.Row).ToString, "'", "''") & "'" & _
                                      " WHERE ( IDCARVALOR = " & CInt(TDBGrid1.Columns(5).CellText(TDBGrid1.Row)) & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.Read)
                End If
                'Actualizamos familia
                If TDBGrid1.Columns(3).CellText(TDBGrid1.Row) <> "" Then
                    ' This renames the shared MTRFAMILIA row, so the new name applies wherever
                    ' that family id is used.
                    NGSQL.EjecutarSQL("UPDATE MTRFAMILIA SET " & _
                                            " NOMBRE = '" & Replace(TDBGrid1.Columns(4).CellText(TDBGrid1.Row), "'", "''") & "'" & _
                                            "WHERE (IDMTRFAMILIA = " & CInt(TDBGrid1.Columns(3).CellText(TDBGrid1.Row)) & ")", _
                                            NEGGeneralAdvGrid.Grid.tipoAcceso.Read)
                End If

                'Actulizamos La Caracteristica
                If TDBGrid1.Columns(0).CellText(TDBGrid1.Row) <> "" Then
                    NGSQL.EjecutarSQL("UPDATE CARACTERISTICAMATERIAL SET " & _
                                         " Caracteristica = '" & Replace(TDBGrid1.Columns(1).CellText(TDBGrid1.Row), "'", "''") & "'" & _
                                         "WHERE ( IDCARACTERISTICAMATERIAL = " & CInt(TDBGrid1.Columns(0).CellText(TDBGrid1.Row)) & ")", _
                                         NEGGeneralAdvGrid.Grid.tipoAcceso.Read)
                End If

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ActulizarCaracteristicas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#Region "Eliminar una Caracteristica y sus valores"
    ''' <summary>
    ''' Deletes the selected characteristic after a Yes, then deletes all its CARVALOR rows by the
    ''' same id, then reloads the grid.
    ''' </summary>
    Private Sub EliminarCaracteristicaMaterial()
        Try
            If TDBGrid1.Row >= 0 Then

                If MessageBox.Show("¿Desea eliminar la característica * " & TDBGrid1.Columns(1).CellText(TDBGrid1.Row).ToString.ToUpper & " * de material permanentemente?", "Eliminar Característica Material", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                    ' The id is taken from the cell text before either DELETE runs, so both
                    ' statements use the same key.
                    Dim id As Integer = TDBGrid1.Columns(0).CellText(TDBGrid1.Row)

                    NGSQL.EjecutarSQL(" DELETE FROM CARACTERISTICAMATERIAL " & _
                                      " WHERE (IDCARACTERISTICAMATERIAL =" & CStr(id) & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.Read)
                    NGSQL.EjecutarSQL(" DELETE FROM CARVALOR " & _
                                      " WHERE (IDCARACTERISTICAMATERIAL = " & CStr(id) & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.Read)
                    RefrescarGrid()

                End If

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ActulizarCaracteristicas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The result goes through the function's own name. With no row it stays at the Integer default
    ''' 0, and Return Nothing on error also becomes 0. A DBNull type reaches the Catch and gives 0
    ''' too.
    ''' </summary>
    Private Function idMtrTipo() As Integer
        Dim dtMaterial As New DataTable
        Try
            dtMaterial = NGSQL.EjecutarSelect(" SELECT TOP 1 IDMTRTIPO " & _
                                              " FROM MATANEXO " & _
                                              " WHERE IDMATERIAL = " & idTabla & "", _
                                              NEGGeneralAdvGrid.Grid.tipoAcceso.Read)
            If dtMaterial.Rows.Count > 0 Then idMtrTipo = dtMaterial.Rows(0).Item(0)

            Return idMtrTipo
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
#End Region

#Region "Nueva Caracteristica de un Material"
    ''' <summary>
    ''' Adds an empty value row, not a new characteristic, under the characteristic selected in the
    ''' grid. The user then fills it in by editing the grid.
    ''' </summary>
    Private Sub NuevaCaracteristicaMaterial()

        Dim dtMaterial As New DataTable
        Dim idCarValor As Integer

        Try
            'Guardamos el Valor
            idCarValor = NGFichas.CalcularIdMaximo("CARVALOR", NEGGeneral.General.tipoAcceso.Read)
            ' VALUES has no column list, so it relies on CARVALOR's column order being id,
            ' characteristic id, value, description. The new id comes from CalcularIdMaximo.
            NGSQL.EjecutarSQL("INSERT INTO CARVALOR VALUES ( " & CStr(idCarValor) & "," & CStr(CInt(TDBGrid1.Columns("IDCARACTERISTICAMATERIAL").CellText(TDBGrid1.Row))) & ",'','')", NEGGeneralAdvGrid.Grid.tipoAcceso.Read)

            RefrescarGrid()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "NuevaCaracteristicaMaterial", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

#Region "MenuStrip"
    ''' <summary>
    ''' Menu item names are compared upper-cased. Editar only unlocks the grid, and
    ''' TDBGridBTN_RowColChange locks it again on the next move.
    ''' </summary>
    Private Sub CMCarMat_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)
        Try
            Select Case e.ClickedItem.Name.ToUpper
                Case "TLSNUEVA"
                    NuevaCaracteristicaMaterial()
                Case "TLSELIMINAR"
                    EliminarCaracteristicaMaterial()
                Case "TLSEDITAR"
                    TDBGrid1.AllowUpdate = True
                Case "TLSREFRESCAR"
                    RefrescarGrid()
            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CMCarMat_ItemClicked", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

#End Region

#Region "Aviso.....Estas Seguro"
    ''' <summary>
    ''' Checking one of these two boxes unchecks the other. Unchecking leaves the other as it is, so
    ''' both can end up unchecked, and the changes cannot loop back and forth.
    ''' </summary>
    Private Sub chkmatalmacen_7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If chkmatalmacen_7.Checked = True Then
            chkmatalmacen_8.Checked = False
        End If
    End Sub
    Private Sub chkmatalmacen_8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If chkmatalmacen_8.Checked = True Then
            chkmatalmacen_7.Checked = False
        End If
    End Sub

#End Region

    ''' <summary>
    ''' One handler serves all three option radio buttons. It never reads Checked, so it acts the
    ''' same whether the sender was just checked or unchecked.
    ''' </summary>
    Private Sub RbtnGenerico_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Select Case CType(sender, System.Windows.Forms.RadioButton).Name.ToUpper
            Case "RBTNGENERICO"
                EstadoCajasProveedor(False)
            Case "RBTNPROVEEDOR"
                EstadoCajasProveedor(True)
            Case "RBTNVENTA"
                EstadoCajasProveedor(False)
        End Select
        ' The upper-cased name stored here is the same form that RecuperarDatosPrecios later
        ' matches against Opcion.
        txtrlmatcli_10.Text = CType(sender, System.Windows.Forms.RadioButton).Name.ToUpper
        ' The radio button's Tag chooses which price boxes OcultarCajasPrecios acts on, and then
        ' the tariff is recalculated.
        OcultarCajasPrecios(CType(sender, System.Windows.Forms.RadioButton).Tag, True)
        CalcularPrecioTarifa()
    End Sub
    Private Sub Material_F_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FacturaCompraUltima(idTabla)
        CheckMtrArticulo()
        ' The characteristics button starts disabled. TDBGridBTN_Click enables it only when the
        ' material has characteristic rows.
        Me.BtnCaracteristicasMaterial.Enabled = False
        comprobarIdioma()
    End Sub

    Private Sub MATERIAL_F_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        MenuMdi.krBotonesMDI.Enabled = False
        ' And evaluates both sides, so ultimoBoton must be set whenever the form is activated. The
        ' search flag is cleared once a search button has been recorded.
        If abiertoDesdeBusqueda = True And ultimoBoton.Name <> "" Then abiertoDesdeBusqueda = False
        comprobarIdioma()
    End Sub
    Private Sub BtnKitVenta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim sql As String = "EXEC PBuscar_matkitventa " & idTabla & ",''"

            Dim Buscador As New PREHerramientaBuscar.FRMBuscar(sql, BtnKitVenta.Tag.ToString, JTab, tablaRel, Nothing)
            ' Unlike the other searches, this one opens through the overload that is given the
            ' Buscador window type.
            NGGeneral.AbrirVentana(Buscador, Me, NEGGeneral.General.tipoFormulario.Buscador)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnKitVenta_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class
