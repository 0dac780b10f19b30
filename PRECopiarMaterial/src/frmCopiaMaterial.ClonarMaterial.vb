' Loads an existing material's descriptive, price, warehouse, size-colour and unit data into the
' form, and copies the material with its configured child tables under a new id. Frm_CargarCajas
' fills Panel2 by treating each control's TabIndex as a column position in the row from
' Dt_MaterialSeleccionador. It then calls comprobarUnidades and comprobarFactor. Material_Clonar
' reads child table names from CfgCampo, reserves a new id and passes each table to
' Insert_Material. Every query is keyed on the shared field idMaterialSeleccionado.
Imports NEGGeneralAdvGrid
Imports NEGGeneral
Imports NEGFichas
Imports CLPTextBox
Imports CLPComboBox
Imports CLPCheckBox

Partial Public Class frmCopiaMaterial
    Inherits System.Windows.Forms.Form

#Region "Atributos"

#End Region
#Region "Metodos"
#Region "Funciones auxiliares"
    ''' <summary>
    ''' Frm_CargarCajas reads these columns by position, so their order must not change. For
    ''' example, position 10 is idTipIva and position 35 is Material.Referencia. ISNULL turns a
    ''' missing idTipComposicion or idTipTejido into 0.
    ''' </summary>
    Private Function Dt_MaterialSeleccionador() As DataTable
        Dim Dt As New DataTable
        Try
            ' Rows pass when MatAlmacen.Predeterminado is null, 0 or 1, so a material stored in
            ' several warehouses can return several rows.
            Dt = NGSQL.EjecutarSelect("SELECT 	Material.Descripcion,  	MatAnexo.idMtrTipo,  	MtrTipo.Tipo,  	MatAnexo.idMtrFamilia,  	MtrFamilia.Nombre,  	MatAnexo.idSubFamilia,  	SubFamilia.Nombre,  	MatAnexo.PrecioVenta,  	MatAnexo.PrecioCoste,  	MatAnexo.PrecioVentaIva,  	MatAnexo.idTipIva,  	TipIva.DesTipIva,     ISNULL(MatTalCol.idTipComposicion, 0) AS idTipComposicion, 	MatAlmacen.idAlmacen,  	Almacen.NomAlmacen, 	MatAlmacen.StockSeguridad, 	MatAlmacen.LoteMin, 	MatAlmacen.Predeterminado,  	MatAlmacen.Inventariado,  	MatAlmacen.GestionNumSerie,  	MatAlmacen.StockNegativo,  	MatAlmacen.GestionPtoPedido,  	MatAlmacen.Stock, 	MatTalCol.idTipColor,  	MatTalCol.idmtrTalla,  	ISNULL(MatTalCol.idTipTejido, 0) AS idTipTejido,     TipColor.DesTipColor,    MtrTalla.Nombre AS desTalla,     MtrTalla.idMtrGrupoTalla,    TipComposicion.Lavar30,    TipComposicion.NoLejia,     TipComposicion.NoLavarSeco,    TipComposicion.NoPlanchar,    TipComposicion.PlancharCalorSuave,    MatAnexo.EnAlmacen,    Material.Referencia FROM    TipTejido RIGHT OUTER JOIN    MatTalCol ON TipTejido.idTipTejido = MatTalCol.idTipTejido LEFT OUTER JOIN    MtrTalla ON MatTalCol.idMtrTalla = MtrTalla.idMtrTalla LEFT OUTER JOIN    TipColor ON MatTalCol.idTipColor = TipColor.idTipColor LEFT OUTER JOIN    TipComposicion ON MatTalCol.idTipComposicion = TipComposicion.idTipComposicion RIGHT OUTER JOIN    Material LEFT OUTER JOIN    MatAnexo ON Material.idMaterial = MatAnexo.idMaterial LEFT OUTER JOIN    SubFamilia ON MatAnexo.idSubFamilia = SubFamilia.idSubFamilia LEFT OUTER JOIN    MtrTipo ON MatAnexo.idMtrTipo = MtrTipo.idMtrTipo LEFT OUTER JOIN    MtrFamilia ON MatAnexo.idMtrFamilia = MtrFamilia.idMtrFamilia LEFT OUTER JOIN    TipIva ON MatAnexo.idTipIva = TipIva.idTipIva ON MatTalCol.idMaterial = Material.idMaterial LEFT OUTER JOIN    MatAlmacen ON Material.idMaterial = MatAlmacen.idMaterial LEFT OUTER JOIN    Almacen ON MatAlmacen.idAlmacen = Almacen.idAlmacen WHERE (MatAlmacen.Predeterminado Is NUll Or MATALMACEN.PREDETERMINADO = 1 OR  MatAlmacen.Predeterminado=0) And (Material.idMaterial = " & idMaterialSeleccionado & ")  ", NEGGeneralAdvGrid.Grid.tipoAcceso.UnaTabla)
            Return Dt
        Catch ex As Exception
            ' Any error is passed on to the caller.
            Throw
        End Try
    End Function
    Private Sub Frm_CargarCajas()
        Try
            Dim ctrl As System.Object
            For Each ctrl In Panel2.Controls
                If TypeOf ctrl Is TextBoxEx Then
                    ' Text boxes take positions 0 to 16 except 10 and 12, then 22 to 24 (Stock,
                    ' idTipColor, idmtrTalla), 26 to 28 (colour name, size name, size group) and
                    ' 35. Each matching control runs the query again and reads only its first row.
                    If (ctrl.tabindex <= 16 And ctrl.tabindex <> 10 And ctrl.tabindex <> 12) Or (ctrl.tabindex >= 22 And ctrl.tabindex <= 24) Or (ctrl.tabindex >= 26 And ctrl.tabindex <= 28) Or ctrl.tabindex = 35 Then
                        ' If the material is not found, the table is empty and Rows(0) throws. A
                        ' failed query throws too. The catch below reports that.
                        ctrl.Text = Dt_MaterialSeleccionador.Rows(0).Item(ctrl.tabindex).ToString
                    End If
                ElseIf TypeOf ctrl Is ComboBoxEx Then
                    ' Positions 10, 12 and 25 hold the ids idTipIva, idTipComposicion and
                    ' idTipTejido, so these combos are set by value.
                    If ctrl.tabindex = 10 Or ctrl.tabindex = 12 Or ctrl.tabindex = 25 Then
                        ctrl.selectedvalue = Dt_MaterialSeleccionador.Rows(0).Item(ctrl.tabindex).ToString
                    End If
                ElseIf TypeOf ctrl Is CheckBoxEx Then
                    ' Positions 17 to 21 are the warehouse flags Predeterminado to
                    ' GestionPtoPedido. Positions 29 to 34 are Lavar30 to PlancharCalorSuave plus
                    ' EnAlmacen.
                    If (ctrl.tabindex >= 17 And ctrl.tabindex <= 21) Or (ctrl.tabindex >= 29 And ctrl.tabindex <= 34) Then
                        ' A null column gives an empty string, and that box keeps its current
                        ' state. Otherwise a string such as "True" is converted to Boolean when
                        ' assigned.
                        If Dt_MaterialSeleccionador.Rows(0).Item(ctrl.tabindex).ToString <> "" Then
                            ctrl.checked = Dt_MaterialSeleccionador.Rows(0).Item(ctrl.tabindex).ToString
                        End If
                    End If
                End If
            Next
            ' This must run before comprobarFactor, which reads the sale and internal unit combos
            ' set here. Neither call has its own handler, so their errors also reach the catch
            ' below.
            comprobarUnidades()
            comprobarFactor()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Frm_CargarCajas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Runs one query each for the purchase, internal and sale roles. When a row is found, the box
    ''' is ticked and the combo takes the first row's idTipUnidadMedida. When none is found, only
    ''' the box is cleared and the combo keeps its old value.
    ''' </summary>
    Private Sub comprobarUnidades()
        Dim dtxudmedida As New DataTable
        dtxudmedida = NGSQL.EjecutarSelect("SELECT * FROM RlMatUdMedida WHERE idMaterial=" & idMaterialSeleccionado & " AND Compra=1 ", NEGGeneralAdvGrid.Grid.tipoAcceso.UnaTabla)
        If dtxudmedida.Rows.Count > 0 Then
            chkUdCompra.Checked = True
            cmbUdCompra.SelectedValue = dtxudmedida.Rows(0).Item("idTipUnidadMedida")
        Else
            chkUdCompra.Checked = False
        End If
        dtxudmedida = NGSQL.EjecutarSelect("SELECT * FROM RlMatUdMedida WHERE idMaterial=" & idMaterialSeleccionado & " AND Interna=1 ", NEGGeneralAdvGrid.Grid.tipoAcceso.UnaTabla)
        If dtxudmedida.Rows.Count > 0 Then
            chkUdInterna.Checked = True
            cmbUdInterna.SelectedValue = dtxudmedida.Rows(0).Item("idTipUnidadMedida")
        Else
            chkUdInterna.Checked = False
        End If
        dtxudmedida = NGSQL.EjecutarSelect("SELECT * FROM RlMatUdMedida WHERE idMaterial=" & idMaterialSeleccionado & " AND Venta=1 ", NEGGeneralAdvGrid.Grid.tipoAcceso.UnaTabla)
        If dtxudmedida.Rows.Count > 0 Then
            chkUdVenta.Checked = True
            cmbUdVenta.SelectedValue = dtxudmedida.Rows(0).Item("idTipUnidadMedida")
        Else
            chkUdVenta.Checked = False
        End If
    End Sub
    Private Sub comprobarFactor()
        Dim dtxudmedida As New DataTable
        ' Looks up the conversion from the sale unit (A) to the internal unit (B) for this
        ' material. If no row is found, the factor shown is 1.
        dtxudmedida = NGSQL.EjecutarSelect("SELECT * FROM MatUdMedidaAB WHERE idMaterial=" & idMaterialSeleccionado & " AND idTipUniMedA=" & cmbUdVenta.SelectedValue & " AND idTipUniMedB=" & cmbUdInterna.SelectedValue, NEGGeneralAdvGrid.Grid.tipoAcceso.UnaTabla)
        If dtxudmedida.Rows.Count > 0 Then
            TxtFactor.Text = dtxudmedida.Rows(0).Item("Factor")
        Else
            TxtFactor.Text = 1
        End If
    End Sub
    ''' <summary>
    ''' Returns every row of the named table for the selected material. The table name goes into the
    ''' SQL text exactly as given.
    ''' </summary>
    Private Function FormarConsultaSql(ByVal pTablaFrom As String) As DataTable
        Dim dt As New DataTable
        Try
            dt = NGSQL.EjecutarSelect(" SELECT * FROM " & pTablaFrom & "  WHERE (IDMATERIAL = " & idMaterialSeleccionado & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.UnaTabla)
            Return dt
        Catch ex As Exception
            Throw
        End Try
    End Function
    ''' <summary>
    ''' Material_Clonar treats the NombreInterno values of the CfgCampo children of pidCfgCampo as
    ''' the tables to copy.
    ''' </summary>
    Private Function Dt_TablaHijasMaterial(ByVal pidCfgCampo As Integer) As DataTable
        Dim dt As New DataTable
        Try
            dt = NGSQL.EjecutarSelect("SELECT NombreInterno FROM CfgCampo WHERE (idCfgCampoPadre = " & pidCfgCampo & ") ", NEGGeneralAdvGrid.Grid.tipoAcceso.DosTablas)
            Return dt
        Catch ex As Exception
            Throw
        End Try
    End Function
    ''' <summary>
    ''' The new id comes from CalcularIdMaximo on MATERIAL. The MATERIAL row is written before any
    ''' child table, and every table gets the same idMaterialClonado.
    ''' </summary>
    Private Sub Material_Clonar()
        Dim dtTablas As New DataTable
        Try
            dtTablas = Dt_TablaHijasMaterial(idCfgCampo)
            idMaterialClonado = NGFicha.CalcularIdMaximo("MATERIAL", NEGGeneral.General.tipoAcceso.UnaTabla)
            Insert_Material("MATERIAL", idMaterialClonado)
            Dim i As Integer
            For i = 0 To dtTablas.Rows.Count - 1
                ' The comparison is upper-cased, so MATETIQUETAS is skipped whatever its case is
                ' in CfgCampo.
                If dtTablas.Rows(i).Item("NombreInterno").ToString.ToUpper = "MATETIQUETAS" Then
                    Continue For
                End If

                Insert_Material(dtTablas.Rows(i).Item("NombreInterno").ToString, idMaterialClonado)
            Next
        Catch ex As Exception
            ' A failure ends the loop, so tables after the failing one are not copied.
            MessageBox.Show(ex.Message, "Material_Clonar", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region
#End Region
End Class
