' Moves material stock from the local (central) database to a branch database chosen from the
' non-central rows of CfgEmpSede. The user connects to a branch, filters the grid by material,
' warehouse or negative stock, then sets a destination warehouse and a Stock a Pasar amount per
' row. Running the process walks the selected rows: EfectuarTraspasoAlmacen copies any missing
' material to the branch, adds the amount to the branch MatAlmacen row or inserts one, and then
' lowers the central row. Every remote helper rebuilds the shared NGRemoto from the selected
' branch row. Helper errors are shown and recorded in ErrorEnTraspaso, which stops the loop and
' suppresses the success message.
Imports NEGGeneral
Imports NEGGeneralAdvGrid
Imports NEGFichas
Imports NEGPrilaLin
Imports NEGMenuMDI
Imports PREEliminacionMaterial
Imports PREMessagePersonal
Imports PreAccionMejora


Public Class EA_TraspasoAlmacen_T_General
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid

    ''' <summary>
    ''' Runs statements on the local database: DevolverDT, CargarCombo, the grid searches and the
    ''' idAlmacen 0 path of Update_MatAlmacen all go through it.
    ''' </summary>
    Private NGSQL As New NEGGeneralAdvGrid.SQL
    Private NGFicha As New NEGFichas.General
    Private NGGeneral As New NEGGeneral.General
    Private NGGRID As New NEGGeneralAdvGrid.Grid
    ''' <summary>
    ''' Holds the branch connection. Every remote method replaces it with a new Remoto built from
    ''' the selected branch row, so it holds whatever the last call left.
    ''' </summary>
    Private NGRemoto As Remoto
    ''' <summary>
    ''' Set only by EstablecerConexionRemota. BtnConexiones_Click reads it right after connecting,
    ''' and disconnecting does not clear it.
    ''' </summary>
    Private ConexionRemotaEstablecida As Boolean
    ''' <summary>
    ''' Cleared at the start of EfectuarTraspasoAlmacen and set by the catch blocks of the transfer
    ''' helpers. The loop checks it to stop, and EjecutarProceso checks it to decide on the success
    ''' message.
    ''' </summary>
    Private ErrorEnTraspaso As Boolean

    Private Sub EA_TraspasoAlmacen_T_General_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            tipoPantalla = enumTipoPantalla.EjecutarAccion
            ControlAlmacen = True 'indico que si considere el almacén
            CmBtnEjecutarProceso.Items.Add("Realizar Traspaso")
            CmBtnEjecutarProceso.Items.Item(0).Name = "RealizarTraspaso"

            CargarAdvancedGrid(1, "TODOS")
            CargarCombo()
            ' The form starts disconnected: the disconnect button is hidden and the filter group
            ' stays off until a connection succeeds in BtnConexiones_Click.
            BtnDesconectar.Visible = False
            GBFiltro.Enabled = False
            CbAjustarSplitTabPage = TipoEspacio.Grande
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EA_TraspasoAlmacen_T_General_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub EA_TraspasoAlmacen_T_General_Activated(sender As Object, e As System.EventArgs) Handles MyBase.Activated
        'Refrescamos los menus del MDI
        MenuMdi.krBotonesMDI.Enabled = True
    End Sub

    Private Sub ArmarBusqueda(ByVal pCBBuscar As String)
        Try
            ' The tag is kept on BtnOpcionRB so that Busqueda_Click can build its search case from
            ' it. For example, a tag of Material gives the label MATERIAL ORIGEN.
            BtnOpcionRB.Tag = pCBBuscar.ToString
            TxTrbnom.CbBuscarEntidad = pCBBuscar.ToString.ToUpper
            TxTrbid.CbBuscarEntidad = pCBBuscar.ToString.ToUpper
            lblopcionbusqueda.Text = pCBBuscar.ToUpper & " ORIGEN"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ArmarBusqueda", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub VisibilidadCajas(ByVal pMostrarCajas As Boolean)
        Try
            ' Shows or hides the search button, name box and label as one group. BusquedaId is
            ' left as it is.
            BtnOpcionRB.Visible = pMostrarCajas
            BusquedaNom.Visible = pMostrarCajas
            lblopcionbusqueda.Visible = pMostrarCajas

        Catch ex As Exception
            MessageBox.Show(ex.Message, "VisibilidadCajas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub CargarAdvancedGrid(ByVal pidCaso As Integer, ByVal pCaso As String)
        Try
            ' NombreProc must be set before RefrescarGrid, and the grid must hold the new columns
            ' before DiseñoAdvancedGrid hides and sizes them.
            NombreProc = "EXEC PEA_" & Me.Name & " " & pidCaso & ",'" & pCaso & "'"
            RefrescarGrid()
            DiseñoAdvancedGrid()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarAdvancedGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub DiseñoAdvancedGrid()
        Try
            ' Each named column must come back from the procedure. If one is absent, Columns gives
            ' nothing and the call ends in the catch.
            GV.Columns("idMaterial").Visible = False
            GV.Columns("StockSeguridad").Visible = False
            GV.Columns("idMatAlmacen").Visible = False
            GV.Columns("Descripcion").BestFit()
            GV.Columns("NomAlmacen").Resize(150)
            GV.Columns("Stock a Pasar").Resize(120)
            GV.Columns("Stock Disponible").Resize(120)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "DiseñoAdvancedGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the branch's active warehouses as idAlmacen and NomAlmacen, the two columns that the
    ''' help window in ButtonEdit_ButtonClick shows. It also replaces NGRemoto.
    ''' </summary>
    Private Function Dt_AlmacenDestino(ByVal pIP As String, ByVal pBBDDDatos As String, ByVal pBBDDSeguridad As String) As DataTable
        Try
            NGRemoto = New Remoto(pIP,
                                  pBBDDDatos, _
                                  pBBDDSeguridad)
            Dt_AlmacenDestino = New DataTable
            ' If the Remoto constructor or the select fails, the error is passed to the caller.
            Dt_AlmacenDestino = NGRemoto.EjecutarSelect(" SELECT idAlmacen,NomAlmacen " & _
                                                        " FROM ALMACEN " & _
                                                        " WHERE (ACTIVO = 1)")
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Builds a select on the local database. For example, id 42 with table MATANEXO and where-name
    ''' MATERIAL gives SELECT * FROM MATANEXO WHERE (IDMATERIAL = 42 ).
    ''' </summary>
    Private Function DevolverDT(ByVal pidTabla As Integer, _
                                ByVal pNomTabla As String, _
                                ByVal pConClausulaWhere As Boolean, _
                                ByVal pNomTablaWhere As String) As DataTable
        Try
            DevolverDT = New DataTable
            Select Case pConClausulaWhere

                Case True
                    DevolverDT = NGSQL.EjecutarSelect(" SELECT * " & _
                                                      " FROM " & pNomTabla & " " & _
                                                      " WHERE (ID" & pNomTablaWhere & " = " & pidTabla & " )")

                ' Without a where clause the whole table is returned, and pidTabla and
                ' pNomTablaWhere are ignored.
                Case False
                    DevolverDT = NGSQL.EjecutarSelect(" SELECT * " & _
                                                      " FROM " & pNomTabla & " ")
            End Select
        Catch ex As Exception
            Throw
        End Try
    End Function

    Private Sub CargarCombo()
        Try
            cmbDestinos.ValueMember = "idCfgEmpSede"
            cmbDestinos.DisplayMember = "Nombre"
            ' SelectedItem is then a DataRowView of CfgEmpSede, and the rest of the form reads its
            ' columns by position 3, 4 and 5.
            cmbDestinos.DataSource = NGSQL.EjecutarSelect("SELECT * FROM CfgEmpSede WHERE (Central=0)")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarCombo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub EstablecerConexionRemota(ByVal pIP As String, _
                                         ByVal pBBDDDatos As String, _
                                         ByVal pBBDDSeguridad As String)
        Try
            NGRemoto = New Remoto(pIP, _
                                  pBBDDDatos, _
                                  pBBDDSeguridad)
            ' The branch warehouses fill cmbAlmacen, with IDALMACEN as the value and DESCRIPCION
            ' as the text.
            cmbAlmacen.ValueMember = "IDALMACEN"
            cmbAlmacen.DisplayMember = "DESCRIPCION"
            cmbAlmacen.DataSource = NGRemoto.EjecutarSelect("SELECT * FROM ALMACEN")
            ' The flag is set only after the select succeeds, so a Remoto that is built but fails
            ' the query still counts as not connected.
            ConexionRemotaEstablecida = True
            MessageBox.Show("Conexión con Tienda,Satisfactoria", "Conexión", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            ConexionRemotaEstablecida = False
            MessageBox.Show(ex.Message, "EstablecerConexionRemota", MessageBoxButtons.OK, MessageBoxIcon.Information)
            MessageBox.Show("Conexión con Tienda,No Satisfactoria", "Conexión", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnConexiones_Click(ByVal sender As System.Object, _
                                            ByVal e As System.EventArgs) Handles BtnConectar.Click, _
                                                                                 BtnDesconectar.Click
        Try
            ' Both buttons share this handler, and the upper-cased sender name picks the branch.
            Select Case DirectCast(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Name.ToUpper.ToString
                Case "BTNCONECTAR"
                    ' Column 5 of the selected CfgEmpSede row is passed as the IP, column 3 as the
                    ' data database and column 4 as the security database. Every remote call in
                    ' the form uses these same positions.
                    EstablecerConexionRemota(cmbDestinos.SelectedItem(5), _
                                             cmbDestinos.SelectedItem(3).ToString, _
                                             cmbDestinos.SelectedItem(4).ToString)
                    ' EstablecerConexionRemota handles its own errors, so these lines only run
                    ' when it reports a successful connection.
                    If ConexionRemotaEstablecida Then
                        GBConexion.Enabled = False
                        BtnDesconectar.Visible = True
                        GBFiltro.Enabled = True
                    End If
                Case "BTNDESCONECTAR"
                    ' Disconnecting only restores the controls and leaves NGRemoto and
                    ' ConexionRemotaEstablecida as they were. ButtonEdit_ButtonClick treats
                    ' BtnDesconectar's visibility as the connected state.
                    GBConexion.Enabled = True
                    BtnDesconectar.Visible = False
                    GBFiltro.Enabled = False
            End Select
           
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnConexiones_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

    ''' <summary>
    ''' Answers whether the branch already has a MatAlmacen row for this warehouse and material.
    ''' Errors are rethrown, so inside EfectuarTraspasoAlmacen they end the loop through its outer
    ''' catch.
    ''' </summary>
    Private Function ComprobarAlmacenMaterial(ByVal pidAlmacen As Integer, _
                                              ByVal pidMaterial As Integer) As Boolean
        Dim Dt_Mat_Alm As New DataTable
        Try
            NGRemoto = New Remoto(cmbDestinos.SelectedItem(5), _
                                  cmbDestinos.SelectedItem(3).ToString, _
                                  cmbDestinos.SelectedItem(4).ToString)
            Dt_Mat_Alm = NGRemoto.EjecutarSelect(" SELECT MATALMACEN.IDMATALMACEN " & _
                                                 " FROM MATALMACEN  " & _
                                                 " WHERE (MATALMACEN.IDALMACEN = " & pidAlmacen & " )" & _
                                                 " AND        (MATALMACEN.IDMATERIAL = " & pidMaterial & ")")

            If Dt_Mat_Alm.Rows.Count > 0 Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            Throw
        End Try
    End Function

    Private Sub Insert_MatAlmacen(ByVal pidMaterial As Integer, _
                                  ByVal pidAlmacen As Integer, _
                                  ByVal pStock As Double)
        Try
            NGRemoto = New Remoto(cmbDestinos.SelectedItem(5), _
                                  cmbDestinos.SelectedItem(3).ToString, _
                                  cmbDestinos.SelectedItem(4).ToString)
            Dim nuevoIdMatAlmacen As Integer
            ' The new key is worked out by the branch connection over its own MatAlmacen table.
            nuevoIdMatAlmacen = NGRemoto.CalcularIdMaximo("MatAlmacen")
            ' VALUES has no column list, so the order id, material, warehouse, seven zeros, stock
            ' must match the branch table's column order. Replace turns a comma decimal into a
            ' point, so 2,5 is written as 2.5.
            NGRemoto.EjecutarSQL(" INSERT INTO MatAlmacen " & _
                                 " VALUES( " & nuevoIdMatAlmacen & ", " & pidMaterial & ", " & pidAlmacen & ",0,0,0,0,0,0,0, " & Replace(pStock, ",", ".") & ")")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Insert_MatAlmacen", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ErrorEnTraspaso = True
        End Try
    End Sub

    ''' <summary>
    ''' Changes stock relative to the stored value; for example, a stored 8 on the branch plus 3
    ''' gives 11. Errors are shown and recorded rather than thrown, so the caller learns of them
    ''' only through ErrorEnTraspaso.
    ''' </summary>
    Private Sub Update_MatAlmacen(ByVal pidMatAlmacen As Integer, _
                                  ByVal pStockActualizado As Double, _
                                  Optional ByVal idAlmacen As Integer = 0)
        Try
            NGRemoto = New Remoto(cmbDestinos.SelectedItem(5), _
                                  cmbDestinos.SelectedItem(3).ToString, _
                                  cmbDestinos.SelectedItem(4).ToString)
            ' idAlmacen 0 (the default) writes to the central database and subtracts the amount
            ' from the existing stock. A positive value writes to the branch and adds to the
            ' existing stock. A negative value writes nothing.
            If idAlmacen = 0 Then
                NGSQL.EjecutarSQL(" UPDATE    MatAlmacen" & _
                                  " SET        Stock = Stock - " & Replace(pStockActualizado, ",", ".") & " " & _
                                  " WHERE        (IDMATALMACEN =" & pidMatAlmacen & " )")
            ElseIf idAlmacen > 0 Then
                NGRemoto.EjecutarSQL(" UPDATE    MatAlmacen" & _
                                     " SET        Stock = Stock + " & Replace(pStockActualizado, ",", ".") & " " & _
                                     " WHERE        (IDMATALMACEN =" & pidMatAlmacen & " )")
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Update_MatAlmacen", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ErrorEnTraspaso = True
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same query as ComprobarAlmacenMaterial but returns the rows. On error it returns
    ''' the empty table, and the caller's Rows(0) then throws into EfectuarTraspasoAlmacen's catch.
    ''' </summary>
    Private Function IdMatAlmacen(ByVal pidAlmacen As Integer, _
                                  ByVal pidMaterial As Integer) As DataTable
        Dim Dt_Mat_Alm As New DataTable
        Try
            NGRemoto = New Remoto(cmbDestinos.SelectedItem(5), _
                                  cmbDestinos.SelectedItem(3).ToString, _
                                  cmbDestinos.SelectedItem(4).ToString)
            Dt_Mat_Alm = NGRemoto.EjecutarSelect(" SELECT MATALMACEN.IDMATALMACEN " & _
                                                 " FROM MATALMACEN " & _
                                                 "  WHERE (MATALMACEN.IDALMACEN = " & pidAlmacen & " )" & _
                                                 " AND (MATALMACEN.IDMATERIAL = " & pidMaterial & ")")
            Return Dt_Mat_Alm
        Catch ex As Exception
            Return Dt_Mat_Alm
        End Try
    End Function

    Private Sub EfectuarTraspasoAlmacen()
        Dim Stock As Double
        Try
            ' Cleared here so that an error from an earlier run neither stops this one nor hides
            ' its success message.
            ErrorEnTraspaso = False
            ' For each selected row: copy the material to the branch if missing, compute the
            ' central remainder, add the amount on the branch, then lower the central stock.
            ' The material copy runs before the idAlmacen check, so a row with no destination
            ' warehouse still copies the material.
            For i As Integer = 0 To dtFilasSeleccionadas.Rows.Count - 1 'Recorremos las filas del nuevo Datatable dtFilas seleccionadas
                Stock = Nothing
                ConfirmarExistenciaMaterial(dtFilasSeleccionadas.Rows(i)("idMaterial"), _
                                            cmbDestinos.SelectedItem(5), _
                                            cmbDestinos.SelectedItem(3).ToString, _
                                            cmbDestinos.SelectedItem(4).ToString)
                ' A failed material copy stops the loop before any stock of this row is touched.
                ' Rows already processed keep their writes.
                If ErrorEnTraspaso Then Exit For

                If dtFilasSeleccionadas.Rows(i)("Stock Disponible") IsNot DBNull.Value Then
                    ' Worked numbers: Stock Disponible 10 and Stock a Pasar 4 give 6, the
                    ' expected central stock. When Stock Disponible is null, Stock stays at
                    ' zero from the reset above.
                    Stock = CDbl(dtFilasSeleccionadas.Rows(i)("Stock Disponible")) - CDbl(dtFilasSeleccionadas.Rows(i)("Stock a Pasar"))
                End If
                ' DBNull.ToString gives an empty string, so a null or blank idAlmacen skips both
                ' stock updates for the row.
                If dtFilasSeleccionadas.Rows(i)("idAlmacen").ToString <> "" Then
                    ' When the branch row exists, its id is fetched and the amount is added to it.
                    ' Otherwise the ElseIf runs the same query again and inserts a new row holding
                    ' the amount.
                    If ComprobarAlmacenMaterial(dtFilasSeleccionadas.Rows(i)("idAlmacen"), _
                                                dtFilasSeleccionadas.Rows(i)("idMaterial")) = True Then
                        ' Rows(0).Item(0) takes the first matching IDMATALMACEN. Passing a
                        ' positive idAlmacen selects the branch path of Update_MatAlmacen, whereas
                        ' zero would lower central stock instead.
                        Update_MatAlmacen(pidMatAlmacen:=IdMatAlmacen(dtFilasSeleccionadas.Rows(i)("idAlmacen"), _
                                                                      dtFilasSeleccionadas.Rows(i)("idMaterial")).Rows(0).Item(0), _
                                          pStockActualizado:=dtFilasSeleccionadas.Rows(i)("Stock a Pasar"), _
                                          idAlmacen:=dtFilasSeleccionadas.Rows(i)("idAlmacen"))
                    ElseIf ComprobarAlmacenMaterial(dtFilasSeleccionadas.Rows(i)("idAlmacen"), _
                                                dtFilasSeleccionadas.Rows(i)("idMaterial")) = False Then
                        Insert_MatAlmacen(pidMaterial:=dtFilasSeleccionadas.Rows(i)("idMaterial"), _
                                          pidAlmacen:=dtFilasSeleccionadas.Rows(i)("idAlmacen"), _
                                          pStock:=dtFilasSeleccionadas.Rows(i)("Stock a Pasar"))
                    End If
                    ' Checked after the branch write, so a failed insert or update leaves this
                    ' row's central stock unchanged.
                    If ErrorEnTraspaso Then Exit For
                    ' The central row is lowered by the amount passed, applied to the stock
                    ' currently stored, so changes made since the grid loaded are kept.
                    Update_MatAlmacen(pidMatAlmacen:=dtFilasSeleccionadas.Rows(i)("idMatAlmacen"), _
                                      pStockActualizado:=dtFilasSeleccionadas.Rows(i)("Stock a Pasar"))
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EfectuarTraspasoAlmacen", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ErrorEnTraspaso = True
        End Try
    End Sub

    ''' <summary>
    ''' Copies a material and its MatAnexo rows from the local database to the branch when the
    ''' branch's MATERIAL table lacks its id.
    ''' </summary>
    Private Sub ConfirmarExistenciaMaterial(ByVal pidMaterialaTraspasar As Integer, _
                                            ByVal pIP As String, _
                                            ByVal pBBDDD As String, _
                                            ByVal pBBDDS As String)
        ' ExisteMaterial starts False, so an empty branch MATERIAL table leads straight to the
        ' copy.
        Dim ExisteMaterial As Boolean
        Dim Dt_Materiales, Dt_Material_ As New DataTable
        Try
            'en primer lugar comprobamos la existencia de material en tienda destino
            NGRemoto = New Remoto(pIP, _
                                  pBBDDD, _
                                  pBBDDS)
            Dt_Materiales = NGRemoto.EjecutarSelect(" SELECT IDMATERIAL  " & _
                                                    " FROM MATERIAL ")
            ' The scan compares each branch id with the requested one and stops at the first
            ' match. If no row matches, the last comparison leaves False.
            For i As Integer = 0 To Dt_Materiales.Rows.Count - 1
                If Dt_Materiales.Rows.Count > 0 Then
                    If Dt_Materiales.Rows(i).Item("IDMATERIAL") = pidMaterialaTraspasar Then
                        ExisteMaterial = True
                        Exit For
                    Else
                        ExisteMaterial = False
                    End If
                End If
            Next

            If ExisteMaterial = False Then 'hay que crearlo
                ' The where-name MATERIAL builds WHERE (IDMATERIAL = id) against the local
                ' MATERIAL table.
                Dt_Material_ = DevolverDT(pidMaterialaTraspasar, "MATERIAL", True, "MATERIAL")
                For i As Integer = 0 To Dt_Material_.Rows.Count - 1
                    ' The branch copy takes today's date as a short date string in the fourth
                    ' value and writes zeros in the five values after the state id. Single quotes
                    ' in text are doubled so they stay inside the literals.
                    NGRemoto.EjecutarSQL("INSERT INTO MATERIAL " & _
                                         "VALUES (  " & Dt_Material_.Rows(0).Item("idMaterial") & "," & _
                                         "'" & Replace(Dt_Material_.Rows(0).Item("Descripcion").ToString, "'", "''") & "'," & _
                                         "'" & Replace(Dt_Material_.Rows(0).Item("CodigoBarra").ToString, "'", "''") & "'," & _
                                         "'" & Date.Now.ToShortDateString & "'," & _
                                         " " & Dt_Material_.Rows(0).Item("idTipEstadoMaterial") & "," & _
                                         " " & 0 & "," & _
                                         " " & 0 & "," & _
                                         " " & 0 & "," & _
                                         " " & 0 & "," & _
                                         " " & 0 & "," & _
                                         "'" & Replace(Dt_Material_.Rows(0).Item("Referencia").ToString, "'", "''") & "')")
                Next

                ' MATANEXO is also filtered by IDMATERIAL, so each annex row of the material is
                ' copied with its own idMatAnexo.
                Dt_Material_ = DevolverDT(pidMaterialaTraspasar, "MATANEXO", True, "MATERIAL")
                For i As Integer = 0 To Dt_Material_.Rows.Count - 1
                    ' Numeric values go through Replace to get a point decimal, text values have
                    ' their quotes doubled, and the last two values are converted with CType to
                    ' Integer. As with MATERIAL, the positional VALUES rely on the branch table's
                    ' column order.
                    NGRemoto.EjecutarSQL("INSERT INTO MatAnexo" & _
                                         " VALUES ( " & Dt_Material_.Rows(i).Item("idMatAnexo") & "," & _
                                         " " & Dt_Material_.Rows(i).Item("idMaterial") & "," & _
                                         " " & Dt_Material_.Rows(i).Item("idMtrTipo") & "," & _
                                         " " & Dt_Material_.Rows(i).Item("idMtrFamilia") & "," & _
                                         " " & Dt_Material_.Rows(i).Item("idTipUniMedInt") & "," & _
                                         " " & Dt_Material_.Rows(i).Item("idTipUniMedCom") & "," & _
                                         " " & Dt_Material_.Rows(i).Item("idTipUniMedVen") & "," & _
                                         " " & Replace(Dt_Material_.Rows(i).Item("StockActual"), ",", ".") & "," & _
                                         " " & Replace(Dt_Material_.Rows(i).Item("PesoBruto"), ",", ".") & "," & _
                                         " " & Replace(Dt_Material_.Rows(i).Item("PesoNeto"), ",", ".") & "," & _
                                         " " & Replace(Dt_Material_.Rows(i).Item("PrecioVenta"), ",", ".") & "," & _
                                         " " & Dt_Material_.Rows(i).Item("idTipIva") & "," & _
                                         "'" & Replace(Dt_Material_.Rows(i).Item("CuentaContableVenta").ToString, "'", "''") & "'," & _
                                         " " & Replace(Dt_Material_.Rows(i).Item("PrecMedComp"), ",", ".") & "," & _
                                         " " & Dt_Material_.Rows(i).Item("idProveedor") & "," & _
                                         " " & Replace(Dt_Material_.Rows(i).Item("PrecUltComp"), ",", ".") & "," & _
                                         "'" & Dt_Material_.Rows(i).Item("FechaUltComp") & "'," & _
                                         "'" & Replace(Dt_Material_.Rows(i).Item("CuentaContableComp").ToString, "'", "''") & "'," & _
                                         " " & Dt_Material_.Rows(i).Item("idSubFamilia") & "," & _
                                         "'" & Replace(Dt_Material_.Rows(i).Item("Observaciones").ToString, "'", "''") & "'," & _
                                         " " & Replace(Dt_Material_.Rows(i).Item("PrecioVentaIva"), ",", ".") & "," & _
                                         " " & Replace(Dt_Material_.Rows(i).Item("PrecioCoste"), ",", ".") & "," & _
                                         " " & CType(Dt_Material_.Rows(i).Item("GenerarCaracteristicas"), Integer) & "," & _
                                         " " & CType(Dt_Material_.Rows(i).Item("Iva"), Integer) & ")")
                Next

            ElseIf ExisteMaterial = True Then
                'no hay que hacer nada
            End If
        Catch ex As Exception
            ' Errors are shown and recorded, and EfectuarTraspasoAlmacen then leaves its loop at
            ' the check after this call.
            MessageBox.Show(ex.Message, "ConfirmarExistenciaMaterial", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ErrorEnTraspaso = True
        End Try
    End Sub

    Private Sub GV_CellValueChanged(ByVal sender As System.Object, _
                                        ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GV.CellValueChanged
        Try
            ' Runs after any cell edit but checks only the focused row. An empty idAlmacen or an
            ' empty Stock a Pasar skips the check.
            If GV.GetRowCellValue(GV.FocusedRowHandle, "idAlmacen") <> "" Then
                If GV.GetRowCellValue(GV.FocusedRowHandle, "Stock a Pasar") <> "" Then
                    ' For example, Stock a Pasar 12 with Stock Disponible 10 shows the warning and
                    ' resets the cell to 0. A value of -3 takes the negative branch and is reset
                    ' the same way.
                    If GV.GetRowCellValue(GV.FocusedRowHandle, "Stock a Pasar") > GV.GetRowCellValue(GV.FocusedRowHandle, "Stock Disponible") Then
                        MessageBox.Show("El Stock a pasar es mayor al disponible", _
                                       "Comprobar Stock a Pasar de " & GV.GetRowCellValue(GV.FocusedRowHandle, "Descripcion"), _
                                        MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        GV.SetRowCellValue(GV.FocusedRowHandle, "Stock a Pasar", 0)
                    ElseIf GV.GetRowCellValue(GV.FocusedRowHandle, "Stock a Pasar") < 0 Then
                        MessageBox.Show("El Stock a pasar no puede ser negativo", _
                                       "Comprobar Stock a Pasar de " & GV.GetRowCellValue(GV.FocusedRowHandle, "Descripcion"), _
                                        MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        GV.SetRowCellValue(GV.FocusedRowHandle, "Stock a Pasar", 0)
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "GV_CellValueChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Busqueda_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles BtnOpcionRB.Click
        Try
            ' The search runs the grid procedure with id -1 and the case BUSQUEDA_ followed by the
            ' tag set by ArmarBusqueda, for example BUSQUEDA_MATERIAL.
            Dim bus As New PREHerramientaBuscar.FRMBuscar("EXEC PEA_EA_TraspasoAlmacen_T_General -1,'BUSQUEDA_" & DirectCast(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString.ToUpper & "'", DirectCast(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString.ToUpper, JTab, "Traspaso")
            NGGeneral.AbrirVentana(bus, Me, 1)

            ' After the search window, an id in TxTrbid reloads the grid with that id and the tag
            ' as the case. An empty id leaves the grid as it was.
            If TxTrbid.Text.ToString <> "" Then
                BusquedaId.Text = TxTrbid.Text
                BusquedaNom.Text = TxTrbnom.Text
                CargarAdvancedGrid(TxTrbid.Text, DirectCast(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString.ToUpper)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Busqueda_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub RB_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RB_Material.CheckedChanged, _
                                                                                                                           RB_Almacen.CheckedChanged, _
                                                                                                                           RB_StockNegativo.CheckedChanged
        CargarAdvancedGrid(0, "TODOS")
        TxTrbid.Text = ""
        TxTrbnom.Text = ""
        Select Case DirectCast(sender, System.Windows.Forms.RadioButton).Name.ToUpper.ToString
            Case "RB_MATERIAL", "RB_ALMACEN"
                VisibilidadCajas(True)
                ArmarBusqueda(DirectCast(sender, System.Windows.Forms.RadioButton).Tag.ToString)
            ' Any other button, here RB_StockNegativo, hides the search boxes and loads its case
            ' straight from its tag with id -1.
            Case Else
                VisibilidadCajas(False)
                CargarAdvancedGrid(-1, DirectCast(sender, System.Windows.Forms.RadioButton).Tag.ToUpper.ToString)
        End Select
    End Sub

    Public Overrides Sub ButtonEdit_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Dim Dt_Almacenes As New DataTable
        Try

            ' An idMaterial of 0 marks a row that cannot take a warehouse. Other rows need a
            ' connection, which is read from BtnDesconectar's visibility.
            If GV.GetFocusedRowCellValue("idMaterial").ToString <> "0" Then
                If BtnDesconectar.Visible = True Then
                    ' Warehouses are read from the branch on each click, so the help window lists
                    ' only those with ACTIVO = 1 at that moment.
                    Dt_Almacenes = Dt_AlmacenDestino(cmbDestinos.SelectedItem(5), _
                                                     cmbDestinos.SelectedItem(3).ToString, _
                                                     cmbDestinos.SelectedItem(4).ToString)

                    Dim Ayuda As New PREHerramientaBuscar.FRMBuscar("IDALMACEN", _
                                                                    "NOMALMACEN", _
                                                                    "", _
                                                                    "", _
                                                                    "", _
                                                                    Dt_Almacenes)
                    Ayuda.ShowDialog(Me)
                    ' An empty returned id leaves the row's warehouse unchanged.
                    If Ayuda.DevolverColID <> "" Then
                        GV.SetRowCellValue(GV.FocusedRowHandle, "idAlmacen", Ayuda.DevolverColID)
                        GV.SetRowCellValue(GV.FocusedRowHandle, "NomAlmacen", Ayuda.DevolverColDesc)
                        GV.Columns("Descripcion").BestFit()
                    End If
                Else
                    MessageBox.Show("Para buscar un Almacén debes estar Conectado a una Zona Destino.", _
                                    "Comprobar Origen", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            Else
                MessageBox.Show("Esta linea de pedido tiene un concepto facturable y no se puede asignar a ningun almacen", _
                                "Buscar almacen", _
                                MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ButtonEdit_ButtonClick", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' These overrides have empty bodies and do not call MyBase, so check-box changes run no code
    ''' on this form.
    ''' </summary>
    Public Overrides Sub metodoButtonCheck_CheckedChangedSinAlmacen(ByVal pFila As Integer, ByVal pValorCol As Boolean)
    End Sub

    Public Overrides Sub metodoButtonCheck_CheckedChanged(ByVal pFila As Integer, ByVal pValorCol As Boolean)
    End Sub

    Public Overrides Sub metodoButtonCheck_CheckedChanged()
    End Sub

    Private Sub cmbAlmacen_SelectedIndexChanged(ByVal sender As System.Object, _
                                                ByVal e As System.EventArgs) Handles cmbAlmacen.SelectedIndexChanged
        Try

            ' Applies the selected branch warehouse to every grid row, overwriting choices made
            ' through ButtonEdit_ButtonClick. The id and name come from the first two columns of
            ' the selected ALMACEN row.
            For i As Integer = 0 To GV.RowCount - 1
                GV.SetRowCellValue(i, "idAlmacen", CInt(cmbAlmacen.SelectedItem(0)))
                GV.SetRowCellValue(i, "NomAlmacen", cmbAlmacen.SelectedItem(1).ToString)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cmbAlmacen_SelectedIndexChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Overrides Sub EjecutarProceso(ByVal Caso As String)
        ' The base call runs first, and the override then needs at least one row in
        ' dtFilasSeleccionadas; with none it only shows a prompt.
        MyBase.EjecutarProceso(Caso)
        If dtFilasSeleccionadas.Rows.Count > 0 Then
            EfectuarTraspasoAlmacen()
            ' EfectuarTraspasoAlmacen handles its own errors and records them, so this message
            ' only appears when no row failed.
            If Not ErrorEnTraspaso Then
                MessageBox.Show("Traspaso entre Almacenes Realizado Correctamente.", _
                                "Confirmar Traspaso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            CargarAdvancedGrid(0, "TODOS")
            BtnDesconectar.Visible = False
            GBConexion.Enabled = True
            BusquedaNom.Visible = False
            BusquedaId.Visible = False
            BtnOpcionRB.Visible = False
            lblopcionbusqueda.Visible = False
            GBFiltro.Enabled = False
        Else
            MessageBox.Show("Debe seleccionar alguna línea", _
                            "Ejecutar Proceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

End Class
