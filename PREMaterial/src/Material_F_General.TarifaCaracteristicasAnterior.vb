' Handles the tariff price and the material characteristics on a material record form. The price
' part starts from the three option buttons for generic, supplier and sale price.
' RecuperarDatosPrecios restores the saved option and its amounts from RlMatCli for idTablaRel,
' and CalcularPrecioTarifa adds the percentage increment to the chosen base. The result is written
' into the txtrlmatcli boxes. The characteristics grid, TDBGrid1, edits rows built from
' CaracteristicaMaterial, MtrFamilia and CarValor for the material in idTabla, and its context
' menu inserts, deletes or refreshes them. On load, the material type found in MatAnexo sets the
' header flag checkboxes.
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.SqlClient
Imports PREFormTabla
Imports NEGGeneralAdvGrid
Imports PREMaterial.Material_F_Gestion
Imports PREGenerarKitVenta
Imports PRECopiarMaterial
Imports PREFormTablaAdvGrid


Partial Public Class Material_F_General
    Inherits PREFormFicha.FormFicha

    ''' <summary>
    ''' An empty box is set to "0" first because CDbl("") throws. txtTotalProveedor is also defaulted
    ''' when the supplier option is checked.
    ''' </summary>
    Private Sub CalcularPrecioTarifa()
        'PrecioTarifa
        If txtPrecioGenerico.Text = "" Then txtPrecioGenerico.Text = "0"
        If txtPrecioProveedor.Text = "" Then txtPrecioProveedor.Text = "0"
        If txtPrecioVenta.Text = "" Then txtPrecioVenta.Text = "0"

        ' Stays 0 when no option button is checked, so the tariff box then shows 0.00.
        Dim PrecioTarifa As Double

        If RbtnGenerico.Checked Then
            If tIncGenerico.Text = "" Then tIncGenerico.Text = "0"
            ' Example: price 100 with increment 21 gives 100 + 100*21/100 = 121, shown as 121.00.
            PrecioTarifa = CDbl(txtPrecioGenerico.Text) + ((CDbl(txtPrecioGenerico.Text) * CDbl(tIncGenerico.Text)) / 100)
        Else
            If RbtnProveedor.Checked Then
                If tIncProveedor.Text = "" Then tIncProveedor.Text = "0"
                If txtTotalProveedor.Text = "" Then txtTotalProveedor.Text = "0"

                ' The supplier case grows txtTotalProveedor, which is the price after the supplier
                ' discount, and not the list price in txtPrecioProveedor.
                PrecioTarifa = CDbl(txtTotalProveedor.Text) + ((CDbl(txtTotalProveedor.Text) * CDbl(tIncProveedor.Text)) / 100)
            ElseIf RbtnVenta.Checked Then

                If tIncVenta.Text = "" Then tIncVenta.Text = "0"
                PrecioTarifa = CDbl(txtPrecioVenta.Text) + ((CDbl(txtPrecioVenta.Text) * CDbl(tIncVenta.Text)) / 100)
            End If
        End If

        'mostramos su valor en las cajas en el tab
        If RbtnGenerico.Checked Then
            txtrlmatcli_11.Text = txtPrecioGenerico.Text
            txtrlmatcli_12.Text = tIncGenerico.Text
        Else
            If RbtnProveedor.Checked Then
                ' The saved price box gets the undiscounted supplier price. Passing it through
                ' CDbl rewrites the text as a plain number.
                txtrlmatcli_11.Text = CDbl(txtPrecioProveedor.Text).ToString
                txtrlmatcli_12.Text = tIncProveedor.Text
            ElseIf RbtnVenta.Checked Then
                txtrlmatcli_11.Text = txtPrecioVenta.Text
                txtrlmatcli_12.Text = tIncVenta.Text
            End If
        End If

        ' Two decimals with group separators, for example 1234.5 becomes 1,234.50 under the
        ' current culture's separators.
        txtrlmatcli_6.Text = PrecioTarifa.ToString("#,##0.00")
    End Sub
    Private Sub RecuperarDatosPrecios()
        Dim DtDatos As New DataTable

        ' Without a relation id nothing is read, and the price boxes keep whatever they held.
        If (idTablaRel).ToString = "" Then Exit Sub
        ' Columns are read by position: 0 is the option name, 1 the price, 2 the increment and 3
        ' the supplier discount.
        DtDatos = NGSQL.EjecutarSelect(" SELECT Opcion, PrecioOpcion, IncrementoOpcion,DescuentoProveedor FROM RlMatCli  WHERE RlMatCli.idRlMatCli= " & (idTablaRel).ToString & "")

        If DtDatos.Rows.Count <= 0 Then Exit Sub
        txtrlmatcli_11.Text = DtDatos.Rows(0).Item(1).ToString
        txtrlmatcli_12.Text = DtDatos.Rows(0).Item(2).ToString
        Dim ctrl
        For Each ctrl In GroupBox1.Controls
            If TypeOf ctrl Is RadioButton Then
                ' Opcion holds a radio button name and is compared case-insensitively. The click
                ' handler stores that same upper-case name in txtrlmatcli_10.
                If ctrl.Name.ToUpper = DtDatos.Rows(0).Item(0).ToString.ToUpper Then
                    ctrl.Checked = True
                    Select Case ctrl.Name.ToString.ToUpper
                        Case "RBTNVENTA"
                            tIncVenta.Text = CDbl(DtDatos.Rows(0).Item(2)).ToString
                            txtPrecioVenta.Text = CDbl(DtDatos.Rows(0).Item(1)).ToString
                            txtTotalVenta.Text = CDbl(DtDatos.Rows(0).Item(1)).ToString
                            ' Exit Sub ends the loop at the first button that matches. If no
                            ' button name matches, no option is checked and no box is hidden.
                            OcultarCajasPrecios(CType(ctrl, RadioButton).Tag, False)
                            Exit Sub
                        Case "RBTNGENERICO"
                            tIncGenerico.Text = CDbl(DtDatos.Rows(0).Item(2)).ToString
                            txtPrecioGenerico.Text = CDbl(DtDatos.Rows(0).Item(1)).ToString
                            txtTotalGenerico.Text = CDbl(DtDatos.Rows(0).Item(1)).ToString
                            OcultarCajasPrecios(CType(ctrl, RadioButton).Tag, False)
                            Exit Sub
                        Case "RBTNPROVEEDOR"
                            txtrlmatcli_13.Text = "0"
                            tIncProveedor.Text = CDbl(DtDatos.Rows(0).Item(2)).ToString
                            txtPrecioProveedor.Text = CDbl(DtDatos.Rows(0).Item(1)).ToString
                            txtrlmatcli_13.Text = CDbl(DtDatos.Rows(0).Item(3)).ToString
                            ' The supplier total is the price less the discount. Example: 200 with
                            ' 10 gives 200 - 200*10/100 = 180. The Double is converted to text on
                            ' assignment.
                            txtTotalProveedor.Text = (CDbl(DtDatos.Rows(0).Item(1)) - ((CDbl(DtDatos.Rows(0).Item(1)) * CDbl(DtDatos.Rows(0).Item(3))) / 100))
                            OcultarCajasPrecios(CType(ctrl, RadioButton).Tag, False)
                            Exit Sub
                    End Select
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Switches all three price options on or off together.
    ''' </summary>
    Private Sub EstadoRadioButton(ByVal estado As Boolean)
        RbtnVenta.Enabled = estado
        RbtnProveedor.Enabled = estado
        RbtnGenerico.Enabled = estado
    End Sub
    ''' <summary>
    ''' Shows or hides every supplier-only control, including the discount box txtrlmatcli_13. The
    ''' click handler passes True only for the supplier option.
    ''' </summary>
    Private Sub EstadoCajasProveedor(ByVal estado As Boolean)
        proveedor_2.Visible = estado '#G3.01.7 (03.Nov)
        txtrlmatcli_9.Visible = estado
        BtnBuscarProveedor.Visible = estado
        lblProveedor.Visible = estado
        lbldesc.Visible = estado
        lbldescsigno.Visible = estado
        txtrlmatcli_13.Visible = estado
    End Sub
    ''' <summary>
    ''' Returns Nothing when the query throws, and a table with no rows when the material has no
    ''' annex.
    ''' </summary>
    Private Function MatAnexo_IdMtrTipo() As DataTable
        Dim DtDatos As New DataTable
        Try
            DtDatos = NGSQL.EjecutarSelect(" SELECT TOP 1 IDMTRTIPO  FROM MATANEXO  WHERE (IDMATERIAL = " & idTabla & ")")
            Return DtDatos
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Private Sub CheckMtrArticulo()
        Dim DtDatos As New DataTable
        Try
            DtDatos = MatAnexo_IdMtrTipo()
            If DtDatos.Rows.Count > 0 Then
                If Not DtDatos.Rows(0).Item(0) Is DBNull.Value Then
                    ' Runs only when the material has a type. A NULL type leaves the header checks
                    ' as they were.
                    Enlazar_CheckCabecera(CInt(DtDatos.Rows(0).Item(0)))
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CheckMtrArticulo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub
    'Enlazar Checks de la Pestaña Cabecera (Tab Datos Generales)
    Private Sub Enlazar_CheckCabecera(ByVal idMtrTipo As Integer)
        Dim DtDatos As New DataTable
        Try
            ' The five flag columns map in order onto text_5 to text_9.
            DtDatos = NGSQL.EjecutarSelect(" SELECT Venta, Compra, KitVenta, GestionStock, SubProducto  FROM  MtrTipo  WHERE (idMtrTipo = " & idMtrTipo & ")")
            If DtDatos.Rows.Count > 0 Then
                ' LimpiarCheckCabecera runs before the new flags are assigned, and only when the
                ' type row exists.
                LimpiarCheckCabecera()
                text_5.Checked = CBool(DtDatos.Rows(0).Item(0))
                text_6.Checked = CBool(DtDatos.Rows(0).Item(1))
                text_7.Checked = CBool(DtDatos.Rows(0).Item(2))
                text_8.Checked = CBool(DtDatos.Rows(0).Item(3))
                'SI ES SUBPRODUCTO
                text_9.Checked = CBool(DtDatos.Rows(0).Item(4))
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Enlazar_CheckCabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    ''' <summary>
    ''' Works in two modes. With a name, it looks up the family id in MtrFamilia by exact name. With
    ''' no name, it reads the current material's family id from MatAnexo.
    ''' </summary>
    Private Function IdMtrFamilia(Optional ByVal NombreFamilia As String = "") As DataTable
        Dim DtDatos As New DataTable
        Try
            If NombreFamilia <> "" Then
                DtDatos = NGSQL.EjecutarSelect(" SELECT IDMTRFAMILIA  FROM MTRFAMILIA  WHERE ( NOMBRE= '" & NombreFamilia.Replace("'", "''") & "')")
            ElseIf NombreFamilia = "" Then
                DtDatos = NGSQL.EjecutarSelect(" SELECT IDMTRFAMILIA  FROM MATANEXO  WHERE (IDMATERIAL= " & idTabla & ")")
            End If
            Return DtDatos
        Catch ex As Exception
            ' On failure it returns the table as it stands, never Nothing, so callers can test
            ' Rows.Count directly.
            Return DtDatos
        End Try
    End Function
    ''' <summary>
    ''' Gives the family name for an id. On failure it returns an empty table rather than Nothing.
    ''' </summary>
    Private Function NomMtrFamilia(ByVal idMtrFamilia As Integer) As DataTable
        Dim DtDatos As New DataTable
        Try
            DtDatos = NGSQL.EjecutarSelect(" SELECT NOMBRE  FROM MTRFAMILIA  WHERE (IDMTRFAMILIA = " & idMtrFamilia & ")")
            Return DtDatos
        Catch ex As Exception
            Return DtDatos
        End Try
    End Function
    Private Sub CuadroBusquedaMtrTipo()
        Dim DtDatos As New DataTable
        ' A first cell of 0 in the current grid row blocks the type search.
        If TDBGrid1(TDBGrid1.Row, 0).ToString = "0" Then Exit Sub
        ' The search returns a type id and a family name. The name is then used to find the family
        ' id.
        Dim frmBuscar As New PREHerramientaBuscar.FRMBuscar("MtrTipo.idMtrTipo", "MtrFamilia.Nombre", " SELECT    MtrTipo.idMtrTipo,  MtrFamilia.Nombre,  MtrTipo.Tipo  FROM MtrTipo LEFT OUTER JOIN MtrFamilia ON MtrTipo.idMtrTipo = MtrFamilia.idMtrTipo", "", "", Nothing)

        frmBuscar.ShowDialog(Me)

        If frmBuscar.DevolverColID <> "" Then

            If MessageBox.Show("Al cambiar la Familia,también se le cambiara de manera general para ese Material su Familia." & vbCrLf & "¿Desea aplicar esos Cambios?", "Atención", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then
                Dim idFamilia As String = "NULL"
                ' With an empty description, DtDatos stays the new empty table, so idFamilia
                ' remains NULL.
                If frmBuscar.DevolverColDesc.ToString <> "" Then DtDatos = IdMtrFamilia(frmBuscar.DevolverColDesc.ToString)
                ' Example: if the lookup returns 7, idFamilia becomes "7" and is written into the
                ' grid and the annex.
                If DtDatos.Rows.Count > 0 Then idFamilia = CStr(CInt(DtDatos.Rows(0).Item(0)))
                Me.TDBGrid1.Columns("Nombre Familia").Text = ""
                ' Columns 3 and 4 are idMtrFamilia and Nombre, in the column order of the
                ' characteristics query.
                Me.TDBGrid1.Columns(3).Value = IIf(idFamilia = "NULL", "", idFamilia)
                Me.TDBGrid1.Columns(4).Value = frmBuscar.DevolverColDesc
                ' The type is written to both the characteristic and the material annex, and the
                ' subfamily is cleared to NULL. The family id is looked up by the name returned
                ' from the search, and stays NULL when no MtrFamilia row has exactly that name.
                NGSQL.EjecutarSelect("UPDATE CARACTERISTICAMATERIAL SET   IDMTRTIPO = " & CInt(frmBuscar.DevolverColID) & " ,NOMBRESUBFAMILIA = '" & frmBuscar.DevolverColDesc.Replace("'", "''") & "'  WHERE (IDCARACTERISTICAMATERIAL = " & CInt(Me.TDBGrid1.Columns(0).CellText(Me.TDBGrid1.Row)) & ")")
                NGSQL.EjecutarSelect("UPDATE MATANEXO SET   IDMTRTIPO = " & CInt(frmBuscar.DevolverColID) & " ,IDMTRFAMILIA = " & idFamilia & " ,IDSUBFAMILIA = NULL WHERE (IDMATERIAL = " & idTabla & ")")
            End If

        End If
    End Sub
    ''' <summary>
    ''' Loads one row per characteristic value, for the types listed in MatAnexo for this material
    ''' with GenerarCaracteristicas = 1. The inner join to CarValor drops characteristics that have
    ''' no value rows. The family columns come from MtrFamilia rows sharing the same type. Returns
    ''' Nothing on error.
    ''' </summary>
    Private Function FilasMarCaracteristicas() As DataTable

        Dim DtDatos As New DataTable
        Try
            DtDatos = NGSQL.EjecutarSelect("SELECT      " & _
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
                                " 	RIGHT outer  JOIN MtrFamilia ON CaracteristicaMaterial.idMtrTipo = MtrFamilia.idMtrTipo " & _
                                " 	INNER  JOIN CarValor ON CaracteristicaMaterial.idCaracteristicaMaterial = CarValor.idCaracteristicaMaterial " & _
                                "WHERE      " & _
                                "	(CaracteristicaMaterial.idMtrTipo IN " & _
                                "		          (SELECT     idMtrTipo " & _
                                "		            FROM          MatAnexo " & _
                                "		            WHERE      MatAnexo.idMaterial= " & idTabla & " " & _
                                "			 AND MatAnexo.GenerarCaracteristicas=1)) ")
            Return DtDatos
        Catch ex As Exception
            Return Nothing
        End Try

    End Function
    Private Sub ActulizarCaracteristicas()
        Try
            ' A row index below zero means no row is selected, so nothing is written.
            If TDBGrid1.Row < 0 Then Exit Sub

            ' Each table is updated only when its id cell in the current row is filled. Rows that
            ' lack a value or family still save the rest.
            If TDBGrid1.Columns("IDCARVALOR").CellText(TDBGrid1.Row) <> "" Then
                NGSQL.EjecutarSQL(" UPDATE CARVALOR SET  VALOR ='" & TDBGrid1.Columns("Valor").CellText(TDBGrid1.Row).ToString.Replace("'", "''") & "', DESCRIPCIÓN ='" & TDBGrid1.Columns("Descripcion").CellText(TDBGrid1.Row).ToString.Replace("'", "''") & "' WHERE ( IDCARVALOR = " & CInt(TDBGrid1.Columns("idCarValor").CellText(TDBGrid1.Row)) & ")")
            End If
            If TDBGrid1.Columns("IDMTRFAMILIA").CellText(TDBGrid1.Row) <> "" Then
                ' This renames the MtrFamilia row itself, so every material using that family sees
                ' the new name.
                NGSQL.EjecutarSQL("UPDATE MTRFAMILIA SET  NOMBRE = '" & TDBGrid1.Columns("NOMBRE FAMILIA").CellText(TDBGrid1.Row).Replace("'", "''") & "'WHERE (IDMTRFAMILIA = " & CInt(TDBGrid1.Columns("IDMTRFAMILIA").CellText(TDBGrid1.Row)) & ")")
            End If
            If TDBGrid1.Columns("IDCARACTERISTICAMATERIAL").CellText(TDBGrid1.Row) <> "" Then
                NGSQL.EjecutarSQL("UPDATE CARACTERISTICAMATERIAL SET  Caracteristica = '" & TDBGrid1.Columns("CARACTERISTICA").CellText(TDBGrid1.Row).Replace("'", "''") & "'WHERE ( IDCARACTERISTICAMATERIAL = " & CInt(TDBGrid1.Columns("IDCARACTERISTICAMATERIAL").CellText(TDBGrid1.Row)) & ")")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ActulizarCaracteristicas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub
    ''' <summary>
    ''' Asks for confirmation, then deletes the characteristic and all its CarValor rows by the
    ''' current row's id, and reloads the grid.
    ''' </summary>
    Private Sub EliminarCaracteristicaMaterial()
        Try
            Dim idCaracteristicaMaterial As Integer

            If TDBGrid1.Row >= 0 Then
                If MessageBox.Show("¿Desea eliminar la característica * " & TDBGrid1.Columns("CARACTERISTICA").CellText(TDBGrid1.Row).ToString.ToUpper & " * de material permanentemente?", "Eliminar Característica Material", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then
                    idCaracteristicaMaterial = CInt(TDBGrid1.Columns("IDCARACTERISTICAMATERIAL").CellText(TDBGrid1.Row).ToString)
                    NGSQL.EjecutarSQL(" DELETE FROM CARACTERISTICAMATERIAL  WHERE (IDCARACTERISTICAMATERIAL =" & idCaracteristicaMaterial & ")")
                    NGSQL.EjecutarSQL(" DELETE FROM CARVALOR  WHERE (IDCARACTERISTICAMATERIAL = " & idCaracteristicaMaterial & ")")

                    RefrescarGrid()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ActulizarCaracteristicas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub
    ''' <summary>
    ''' Returns the material's type id, or 0 when there is no annex row or the query fails.
    ''' </summary>
    Private Function idMtrTipo() As Integer
        Dim DtDatos As New DataTable
        Dim idTipo As Integer
        Try
            DtDatos = NGSQL.EjecutarSelect(" SELECT TOP 1 IDMTRTIPO  FROM MATANEXO  WHERE IDMATERIAL = " & idTabla & "")
            If DtDatos.Rows.Count > 0 Then
                idTipo = CInt(DtDatos.Rows(0).Item(0))
            End If
            Return idTipo

        Catch ex As Exception
            Return 0
        End Try
    End Function
    Private Sub NuevaCaracteristicaMaterial()

        Dim DtDatos As New DataTable
        Try
            Dim idcarvalor As Integer
            ' The new CarValor id comes from NGFichas.CalcularIdMaximo for that table.
            idcarvalor = NGFichas.CalcularIdMaximo("CARVALOR")
            ' Inserts a blank value and description under the current row's characteristic. The
            ' INSERT depends on CARVALOR's column order: id, characteristic id, value,
            ' description.
            NGSQL.EjecutarSQL("INSERT INTO CARVALOR VALUES ( " & idcarvalor & "," & CInt(TDBGrid1.Columns("IDCARACTERISTICAMATERIAL").CellText(TDBGrid1.Row)) & ",'','')")
            RefrescarGrid()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "NuevaCaracteristicaMaterial", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    'menú contextual del grid de caracteristicas
    Private Sub CMCarMat_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMCarMat.ItemClicked
        Try
            ' Menu items are matched by their upper-cased names. Unknown items do nothing.
            Select Case e.ClickedItem.Name.ToUpper
                Case "TLSNUEVA"
                    NuevaCaracteristicaMaterial()
                Case "TLSELIMINAR"
                    EliminarCaracteristicaMaterial()

                Case "TLSEDITAR"
                    ' Editing only unlocks the grid for changes. Nothing is written to the
                    ' database here.
                    TDBGrid1.AllowUpdate = True

                Case "TLSREFRESCAR"
                    RefrescarGrid()

            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CMCarMat_ItemClicked", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    Private Sub chkmatalmacen_7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkmatalmacen_7.CheckedChanged
        ' Makes the two checkboxes exclusive. Unchecking one does not check the other, so both may
        ' end up clear.
        If chkmatalmacen_7.Checked = True Then chkmatalmacen_8.Checked = False

    End Sub
    Private Sub chkmatalmacen_8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkmatalmacen_8.CheckedChanged
        If chkmatalmacen_8.Checked = True Then chkmatalmacen_7.Checked = False

    End Sub
    ''' <summary>
    ''' Handles the Click of all three price options. It shows the supplier controls only for the
    ''' supplier option, records the chosen name, adjusts the price boxes and recalculates the
    ''' tariff.
    ''' </summary>
    Private Sub RbtnGenerico_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbtnVenta.Click, RbtnProveedor.Click, RbtnGenerico.Click
        Select Case CType(sender, RadioButton).Name.ToUpper
            Case "RBTNGENERICO"
                EstadoCajasProveedor(False)
            Case "RBTNPROVEEDOR"
                EstadoCajasProveedor(True)
            Case "RBTNVENTA"
                EstadoCajasProveedor(False)
        End Select

        ' Stores the chosen option name. RecuperarDatosPrecios later matches this name against the
        ' buttons to reselect the option.
        txtrlmatcli_10.Text = CType(sender, RadioButton).Name.ToUpper

        OcultarCajasPrecios(CType(sender, RadioButton).Tag, True)

        ' Recalculating after the boxes change keeps the tariff in step with the newly chosen base
        ' price.
        CalcularPrecioTarifa()
    End Sub
    Private Sub Material_F_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Catalogo
        FacturaCompraUltima(idTabla)

        ' The header flags are set from the material type each time the form loads.
        CheckMtrArticulo()

        'Deshabilitar Boton Añadir Caracteristicas
        BtnCaracteristicasMaterial.Enabled = False
        comprobarIdioma()
    End Sub
    Private Sub MATERIAL_F_General_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        'Comprobamos si se cerro un buscador que se lanzó desde un boto de búsquedas rápidas buscar
        'para evitar que se presente el boton de resultados
        If abiertoDesdeBusqueda And ultimoBoton.Name <> "" Then
            abiertoDesdeBusqueda = False
        End If
        comprobarIdioma()
    End Sub
    Private Sub BtnKitVenta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnKitVenta.Click

        Try
            ' Runs the kit search procedure with the current material id and an empty second
            ' argument.
            Dim consultaSql$ = "EXEC PBuscar_matkitventa " & idTabla & ",''"
            Dim frmbuscar As New PREHerramientaBuscar.FRMBuscar(consultaSql, BtnKitVenta.Tag.ToString, JTab, tablaRel, Nothing)
            NGGeneral.AbrirVentana(frmbuscar, Me)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnKitVenta_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
End Class
