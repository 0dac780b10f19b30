''' <summary>
''' Moves stock of chosen materials from a warehouse in one remote store database to a warehouse in
''' another, working on the grid of the inherited form. The user picks origin and destination stores
''' from combos filled from the local CfgEmpSede table and connects each one, which fills that
''' side's warehouse combo. Picking the origin warehouse loads its material stock into the grid, and
''' picking the destination warehouse writes its id and name on every row. Running the process first
''' makes sure each selected material exists in the destination database, then adds Stock a Pasar to
''' the destination MatAlmacen row (creating the row if needed) and subtracts the same amount from
''' the origin row. The shared fields NGRemotoOrigen and NGRemotoDestino are reassigned by the
''' helpers before use, and ErrorEnTraspaso carries the transfer outcome back to EjecutarProceso.
''' </summary>
Public Class EA_TraspasoAlmacen2Direcciones_T_General
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid


#Region "Variables Negocio"

    'Variables del Negocio
    Dim NGSQL As New NEGGeneralAdvGrid.SQL
    Dim NGFicha As New NEGFichas.General
    Dim NGGeneral As New NEGGeneral.General
    Dim NGGRID As New NEGGeneralAdvGrid.Grid
    'Variables de Remoto.
    Dim NGRemotoOrigen As NEGFichas.Remoto
    ''' <summary>
    ''' Reassigned from cmbDestinos or from parameters by the destination helpers before each read
    ''' or write of the destination store.
    ''' </summary>
    Dim NGRemotoDestino As NEGFichas.Remoto
    ''' <summary>
    ''' Reset at the start of each transfer and set to True only by the transfer's catch block;
    ''' EjecutarProceso reads it to decide whether to show the success message.
    ''' </summary>
    Dim ErrorEnTraspaso As Boolean
    ''' <summary>
    ''' Shared by the origin and destination connect buttons, so it holds only the result of the
    ''' latest EstablecerConexionRemota call and must be read right after it.
    ''' </summary>
    Dim ConexionRemotaEstablecida As Boolean


#End Region

#Region "Laden"

    ''' <summary>
    ''' Sets the base form up as a normal warehouse screen, adds a single process entry and loads
    ''' both store combos; each warehouse box stays disabled until its store is connected.
    ''' </summary>
    Private Sub EA_TraspasoAlmacen_T_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'Almacen no hay control de si es factura.
            tipoPantalla = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.enumTipoPantalla.AlmacenNormal
            ControlAlmacen = True

            'añadir botones de proceso
            CmBtnEjecutarProceso.Items.Add("Realizar Traspaso")
            ' Index 0 relies on this being the first and only entry added to the process list.
            CmBtnEjecutarProceso.Items.Item(0).Name = "RealizarTraspaso"

            'Genero los combos de Tienda y almacen,tanto de Origen como de Destino.
            CargarCombo("idCfgEmpSede", "Nombre", "CfgEmpSede", cmbDestinos)
            CargarCombo("idCfgEmpSede", "Nombre", "CfgEmpSede", cmbOrigen)
            'deshabilitamos los Boxes de Almacen Origen/Destino.
            GBAlmacenOrigen.Enabled = False
            Me.BtnDesconectarOrigen.Visible = False   'Boton a false ya que no podemos desconectar.
            GBAlmacenDestino.Enabled = False
            Me.BtnDesconectarDestino.Visible = False  'Boton a false ya que no podemos desconectar.

            CbAjustarSplitTabPage = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.TipoEspacio.EspacioAlHermanoMenor
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EA_TraspasoAlmacen_T_General_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub EA_TraspasoAlmacen_T_General_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        'Siempre ponemos el menu visible
        MenuMdi.krBotonesMDI.Enabled = True
    End Sub

#End Region


#Region "Metodos Complementarios"

    ''' <summary>
    ''' Opens the origin store and replaces the grid data with one row per material of the given
    ''' warehouse, then hides the id columns. Each row starts unselected, with blank idAlmacen and
    ''' NomAlmacen for a destination to be filled in later, and with Stock a Pasar as the text '0'.
    ''' A failure is only shown in a message.
    ''' </summary>
    Private Sub CargarAdvancedGridConexionRemota(ByVal pIP As String, ByVal pBBDDDatos As String, ByVal pBBDDSeguridad As String, ByVal pidAlmacen As Integer)
        Try
            NGRemotoOrigen = New NEGFichas.Remoto(pIP, pBBDDDatos, pBBDDSeguridad)
            ' Only materials with idTipEstadoMaterial = 1 are listed, and a material with no
            ' MatAlmacen row in that warehouse has a null ALMACEN.IDALMACEN, so the WHERE filter
            ' drops it from the grid.
            Me.GC.DataSource = NGRemotoOrigen.EjecutarSelect("SELECT " & vbCrLf & _
                                                                "	cast (0 as bit) as Seleccion," & vbCrLf & _
                                                                "    '' AS idAlmacen," & vbCrLf & _
                                                                "	'' AS NomAlmacen," & vbCrLf & _
                                                                "	'0' AS [Stock a Pasar]," & vbCrLf & _
                                                                "	MatAlmacen.Stock  AS  [Stock Disponible]," & vbCrLf & _
                                                                "    Material.idMaterial," & vbCrLf & _
                                                                "	MatAlmacen.idMatAlmacen," & vbCrLf & _
                                                                "	Material.Descripcion " & vbCrLf & _
                                                                " FROM         " & vbCrLf & _
                                                                "	Almacen   " & vbCrLf & _
                                                                "	LEFT OUTER JOIN " & vbCrLf & _
                                                                "	MatAlmacen ON Almacen.idAlmacen = MatAlmacen.idAlmacen  " & vbCrLf & _
                                                                "	RIGHT OUTER JOIN " & vbCrLf & _
                                                                "	Material ON MatAlmacen.idMaterial = Material.idMaterial" & vbCrLf & _
                                                                " WHERE      " & vbCrLf & _
                                                                "	(Material.idTipEstadoMaterial = 1) AND " & _
                                                                " (ALMACEN.IDALMACEN = " & pidAlmacen & " )")

            ' These names must match the column aliases produced by the query above.
            GV.Columns.Item("idMaterial").Visible = False
            GV.Columns.Item("idMatAlmacen").Visible = False
            GV.Columns.Item("Descripcion").BestFit()
            GV.Columns.Item("NomAlmacen").Resize(150)
            crearBoton()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarAdvancedGridConexionRemota", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the grid from the current origin selections after a transfer, so Stock Disponible
    ''' shows the updated origin stock; the warehouse id comes from position 0 of the selected
    ''' cmbAlmacenOrigen row.
    ''' </summary>
    Private Sub RefrescarDatosConexionRemota()
        Try
            CargarAdvancedGridConexionRemota(cmbOrigen.SelectedItem(5).ToString, cmbOrigen.SelectedItem(3).ToString, cmbOrigen.SelectedItem(4).ToString, cmbAlmacenOrigen.SelectedItem(0))

        Catch ex As Exception
            MessageBox.Show(ex.Message, "RefrescarDatosConexionRemota", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Metodo que devuelve un DataTable
    ''' </summary>
    ''' <param name="pidTabla"></param>
    ''' <param name="pNomTabla"></param>
    ''' <param name="pConClausulaWhere">bool que acota la consulta</param>
    ''' <param name="pNomTablaWhere">Acotamos la consulta</param>
    ''' <param name="pIP"></param>
    ''' <param name="pBBDDD"></param>
    ''' <param name="pBBDDS"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function DevolverDT(ByVal pidTabla As Integer, ByVal pNomTabla As String, ByVal pConClausulaWhere As Boolean, _
                                ByVal pNomTablaWhere As String, ByVal pIP As String, ByVal pBBDDD As String, ByVal pBBDDS As String) As DataTable
        ' Errors are passed on to the caller. The filter column is "ID" plus pNomTablaWhere. For
        ' example, (42, "MATANEXO", True, "MATERIAL") runs SELECT * FROM MATANEXO WHERE
        ' (IDMATERIAL = 42 ).
        Dim dtReturn As New DataTable
        Dim dt As New DataTable
        Try
            ' This overwrites the shared NGRemotoOrigen with whichever store is passed in.
            NGRemotoOrigen = New NEGFichas.Remoto(pIP, pBBDDD, pBBDDS)
            ' With False, pidTabla and pNomTablaWhere are ignored and the whole table is returned.
            Select Case pConClausulaWhere
                Case False
                    dt = NGRemotoOrigen.EjecutarSelect(" SELECT *  FROM " & pNomTabla & " ")

                Case True
                    dt = NGRemotoOrigen.EjecutarSelect(" SELECT *  FROM " & pNomTabla & "  WHERE (ID" & pNomTablaWhere & " = " & pidTabla & " )")

            End Select
            dtReturn = dt
        Catch ex As Exception
            Throw
        End Try
        Return dtReturn
    End Function

    ''' <summary>
    ''' Devuelve el valor como texto apto para ir entre comillas simples en una sentencia SQL.
    ''' </summary>
    Private Function TextoSQL(ByVal pValor As Object) As String
        ' Doubling each single quote keeps text such as it's inside a literal as 'it''s';
        ' Convert.ToString turns Nothing and DBNull into an empty string.
        Return Convert.ToString(pValor).Replace("'", "''")
    End Function

    ''' <summary>
    ''' Existe starts False, so an empty destination MATERIAL table leads to creating the
    ''' material. The destination gets the same idMaterial as the origin, which keeps later
    ''' MatAlmacen rows consistent between stores. Errors are shown and passed on to the caller.
    ''' </summary>
    Private Sub ConfirmarExistenciaMaterial(ByVal pidMaterialaTraspasar As Integer, ByVal pIPDestino As String, ByVal pBBDDDDestino As String, ByVal pBBDDSDestino As String, ByVal pIPOrigen As String, ByVal pBBDDDOrigen As String, ByVal pBBDDSOrigen As String)
        Dim dt_MaterialDestino As New DataTable
        Dim dt_MaterialOrigen As New DataTable
        Dim i As Integer
        Dim Existe As Boolean
        Try
            NGRemotoDestino = New NEGFichas.Remoto(pIPDestino, pBBDDDDestino, pBBDDSDestino)
            ' Reads every material id of the destination store and searches them in memory for
            ' pidMaterialaTraspasar.
            dt_MaterialDestino = NGRemotoDestino.EjecutarSelect(" SELECT IDMATERIAL  FROM MATERIAL ")

            For i = 0 To dt_MaterialDestino.Rows.Count - 1
                If dt_MaterialDestino.Rows.Count > 0 Then
                    If dt_MaterialDestino.Rows(i).Item("IDMATERIAL") = pidMaterialaTraspasar Then
                        Existe = True
                        Exit For 'No sigo buscando, salgo del For.
                    Else
                        Existe = False
                    End If
                End If
            Next

            Select Case Existe
                Case False
                    ' The origin material row is read back by id; if the origin has no such row,
                    ' the loop below inserts nothing.
                    dt_MaterialOrigen = DevolverDT(pidMaterialaTraspasar, "MATERIAL", True, "MATERIAL", pIPOrigen, pBBDDDOrigen, pBBDDSOrigen)
                    For i = 0 To dt_MaterialOrigen.Rows.Count - 1

                        'CREAMOS MATERIAL
                        NGRemotoDestino.EjecutarSQL("INSERT INTO MATERIAL VALUES (  " & dt_MaterialOrigen.Rows(0).Item("idMaterial") & "," & "'" & TextoSQL(dt_MaterialOrigen.Rows(0).Item("Descripcion")) & "'," & "'" & TextoSQL(dt_MaterialOrigen.Rows(0).Item("CodigoBarra")) & "'," & _
                                                    "'" & Date.Now.ToShortDateString & "'," & _
                                                     " " & dt_MaterialOrigen.Rows(0).Item("idTipEstadoMaterial") & "," & _
                                                     " " & 0 & "," & _
                                                     " " & 0 & "," & _
                                                     " " & 0 & "," & _
                                                     " " & 0 & "," & _
                                                     " " & 0 & "," & _
                                                     "'" & TextoSQL(dt_MaterialOrigen.Rows(0).Item("Referencia")) & "')")

                    Next

                    'AÑADIMOS LA ENTRADA EN MATANEXO EN DESTINO.
                    dt_MaterialOrigen = DevolverDT(pidMaterialaTraspasar, "MATANEXO", True, "MATERIAL", pIPOrigen, pBBDDDOrigen, pBBDDSOrigen)

                    ' Every MatAnexo row of the origin material is copied with its own ids.
                    ' Decimal values go through Replace so that a comma decimal separator becomes
                    ' a dot in the SQL text, for example 12,5 is written as 12.5. Text columns go
                    ' through TextoSQL and are quoted, and like MATERIAL the values are
                    ' positional, so they must follow the destination MatAnexo column order.
                    For i = 0 To dt_MaterialOrigen.Rows.Count - 1
                        NGRemotoDestino.EjecutarSQL("INSERT INTO MatAnexo VALUES ( " & dt_MaterialOrigen.Rows(i).Item("idMatAnexo") & "," & " " & dt_MaterialOrigen.Rows(i).Item("idMaterial") & "," & " " & dt_MaterialOrigen.Rows(i).Item("idMtrTipo") & "," & " " & dt_MaterialOrigen.Rows(i).Item("idMtrFamilia") & "," & " " & dt_MaterialOrigen.Rows(i).Item("idTipUniMedInt") & _
                                 "," & " " & dt_MaterialOrigen.Rows(i).Item("idTipUniMedCom") & _
                                 "," & " " & dt_MaterialOrigen.Rows(i).Item("idTipUniMedVen") & _
                                 "," & " " & Replace(dt_MaterialOrigen.Rows(i).Item("StockActual"), ",", ".") & _
                                 "," & " " & Replace(dt_MaterialOrigen.Rows(i).Item("PesoBruto").ToString, ",", ".") & _
                                 "," & " " & Replace(dt_MaterialOrigen.Rows(i).Item("PesoNeto").ToString, ",", ".") & _
                                 "," & " " & Replace(dt_MaterialOrigen.Rows(i).Item("PrecioVenta"), ",", ".") & _
                                 "," & " " & dt_MaterialOrigen.Rows(i).Item("idTipIva") & _
                                 "," & "'" & TextoSQL(dt_MaterialOrigen.Rows(i).Item("CuentaContableVenta")) & _
                                 "'," & " " & Replace(dt_MaterialOrigen.Rows(i).Item("PrecMedComp"), ",", ".") & _
                                 "," & " " & dt_MaterialOrigen.Rows(i).Item("idProveedor") & _
                                 "," & " " & Replace(dt_MaterialOrigen.Rows(i).Item("PrecUltComp"), ",", ".") & _
                                 "," & "'" & dt_MaterialOrigen.Rows(i).Item("FechaUltComp").ToString & _
                                 "'," & "'" & TextoSQL(dt_MaterialOrigen.Rows(i).Item("CuentaContableComp")) & _
                                 "'," & " " & dt_MaterialOrigen.Rows(i).Item("idSubFamilia") & _
                                 "," & "'" & TextoSQL(dt_MaterialOrigen.Rows(i).Item("Observaciones")) & _
                                 "'," & " " & Replace(dt_MaterialOrigen.Rows(i).Item("PrecioVentaIva"), ",", ".") & _
                                 "," & " " & Replace(dt_MaterialOrigen.Rows(i).Item("PrecioCoste"), ",", ".") & _
                                 "," & " " & CInt(dt_MaterialOrigen.Rows(i).Item("GenerarCaracteristicas")) & _
                                 "," & " " & CInt(dt_MaterialOrigen.Rows(i).Item("Iva")) & ")")

                    Next


                ' A material that already exists is left untouched in the destination, including
                ' its MatAnexo rows.
                Case True
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ConfirmarExistenciaMaterial", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Rethrowing after the message stops the transfer loop, whose own catch then shows a
            ' second message and sets ErrorEnTraspaso.
            Throw
        End Try
    End Sub

#Region "Combos"
    ''' <summary>
    ''' Binds a combo to every row of a local table read through NGSQL; the table name is
    ''' upper-cased, and ValueMember and DisplayMember are set before DataSource is assigned.
    ''' </summary>
    Private Sub CargarCombo(ByVal pValueMenber As String, ByVal pDisplayMember As String, ByVal pTablaCargar As String, ByVal pcmbCombo As CLPComboBox.ComboBoxEx)
        Try
            pcmbCombo.Text = ""
            pcmbCombo.ValueMember = pValueMenber
            pcmbCombo.DisplayMember = pDisplayMember
            pcmbCombo.DataSource = NGSQL.EjecutarSelect("SELECT * FROM " & pTablaCargar.ToUpper)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarCombo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Only warehouses with ACTIVO=1 are offered. Errors are caught here, and
    ''' ConexionRemotaEstablecida tells the caller whether the connection worked.
    ''' </summary>
    Private Sub EstablecerConexionRemota(ByVal pIP As String, ByVal pBBDDDatos As String, ByVal pBBDDSeguridad As String, ByVal pcmbCombo As CLPComboBox.ComboBoxEx)
        Try
            ' The destination connect button also uses this, so NGRemotoOrigen then points at the
            ' destination store.
            NGRemotoOrigen = New NEGFichas.Remoto(pIP, pBBDDDatos, pBBDDSeguridad)
            pcmbCombo.ValueMember = "IDALMACEN"
            pcmbCombo.DisplayMember = "NOMALMACEN"
            ' The combo keeps every ALMACEN column; cmb_SelectedIndexChanged uses position 0 as
            ' the warehouse id and position 1 as its name.
            pcmbCombo.DataSource = NGRemotoOrigen.EjecutarSelect("SELECT * FROM ALMACEN  WHERE (ACTIVO=1)")
            ConexionRemotaEstablecida = True
            MessageBox.Show("Conexión con Tienda,Satisfactoria", "Conexión", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            ConexionRemotaEstablecida = False
            MessageBox.Show(ex.Message, "EstablecerConexionRemota", MessageBoxButtons.OK, MessageBoxIcon.Information)
            MessageBox.Show("Conexión con Tienda,No Satisfactoria", "Conexión", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Devuelve un Datatable con los Almacenes del Remoto
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Dt_AlmacenRemoto(ByVal pIP As String, ByVal pBBDDDatos As String, ByVal pBBDDSeguridad As String) As DataTable
        ' Returns only the id and name of the store's active warehouses. On any error it returns
        ' the empty table created here, so a failure looks the same as a store with no active
        ' warehouses.
        Dim dt As New DataTable
        Try
            NGRemotoOrigen = New NEGFichas.Remoto(pIP, pBBDDDatos, pBBDDSeguridad)
            dt = NGRemotoOrigen.EjecutarSelect(" SELECT idAlmacen,NomAlmacen " & _
                                               " FROM ALMACEN " & _
                                               " WHERE (ACTIVO = 1)")
            Return dt
        Catch ex As Exception
            Return dt
        End Try
    End Function

#End Region

#Region "EjecutarTraspaso"
    ''' <summary>
    ''' Any error is passed on to the caller.
    ''' </summary>
    Private Function ComprobarAlmacenMaterial(ByVal pidAlmacen As Integer, ByVal pidMaterial As Integer) As Boolean
        ' Opens the destination store from cmbDestinos, not from parameters, and returns True when
        ' at least one MatAlmacen row links pidMaterial to pidAlmacen.
        Dim dt_Reso As New DataTable
        Try
            NGRemotoDestino = New NEGFichas.Remoto(cmbDestinos.SelectedItem(5), cmbDestinos.SelectedItem(3).ToString, cmbDestinos.SelectedItem(4).ToString)
            dt_Reso = NGRemotoDestino.EjecutarSelect(" SELECT MATALMACEN.IDMATALMACEN  FROM MATALMACEN  " & _
                                                     " WHERE (MATALMACEN.IDALMACEN = " & pidAlmacen & " ) AND " & _
                                                     "       (MATALMACEN.IDMATERIAL = " & pidMaterial & ")")

            If dt_Reso.Rows.Count > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw
        End Try
    End Function
    ''' <summary>
    ''' Creamos una entrada en MatAlmacen tipo Destino.
    ''' </summary>
    ''' <param name="pidMaterial"></param>
    ''' <param name="pidAlmacen"></param>
    ''' <param name="pStock"></param>
    ''' <remarks></remarks>
    Private Sub MatAlmacen_Insert(ByVal pidMaterial As Integer, ByVal pidAlmacen As Integer, ByVal pStock As Double)
        ' The new row id is whatever CalcularIdMaximo returns for MatAlmacen. The values are
        ' positional: id, material, warehouse, seven zeros, then the stock with its comma turned
        ' into a dot, so 2,5 is written as 2.5.
        Dim idMaxIDMatAlmacen As Integer
        Try
            NGRemotoDestino = New NEGFichas.Remoto(Me.cmbDestinos.SelectedItem(5), cmbDestinos.SelectedItem(3).ToString, cmbDestinos.SelectedItem(4).ToString)
            idMaxIDMatAlmacen = NGRemotoDestino.CalcularIdMaximo("MatAlmacen")

            NGRemotoDestino.EjecutarSQL(" INSERT INTO MatAlmacen " & _
                                                " VALUES( " & idMaxIDMatAlmacen & ", " & pidMaterial & ", " & pidAlmacen & ",0,0,0,0,0,0,0, " & Replace(pStock, ",", ".") & ")")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "MatAlmacen_Insert", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Rethrown so that the transfer loop stops at this row.
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Actualizamos el Stock
    ''' </summary>
    ''' <param name="pidMatAlmacen"></param>
    ''' <param name="pStockActualizado"></param>
    ''' <param name="pOrigenoDestino">tipo String ya que puede ser Origen/Destino.</param>
    ''' <remarks></remarks>
    Private Sub MatAlmacen_Update(ByVal pidMatAlmacen As Integer, ByVal pStockActualizado As Double, ByVal pOrigenoDestino As String, Optional ByVal idAlmacen As Integer = 0)
        ' idAlmacen, not pOrigenoDestino, picks the statement. With 0 it runs on NGRemotoOrigen
        ' and subtracts the value from Stock. With a value above 0 it runs on NGRemotoDestino and
        ' adds the value. With a negative value nothing runs. pOrigenoDestino only chooses which
        ' connection is reopened from its combo first. Example: origin has 10 and 3 are passed, so
        ' the origin becomes 10 - 3 = 7; a destination holding 4 becomes 4 + 3 = 7.
        Try
            ' Any other text reopens neither connection, and the UPDATE then runs on whatever the
            ' field last pointed at.
            Select Case pOrigenoDestino.ToUpper
                Case "ORIGEN"
                    NGRemotoOrigen = New NEGFichas.Remoto(cmbOrigen.SelectedItem(5), cmbOrigen.SelectedItem(3).ToString, cmbOrigen.SelectedItem(4).ToString)
                Case "DESTINO"
                    NGRemotoDestino = New NEGFichas.Remoto(cmbDestinos.SelectedItem(5), cmbDestinos.SelectedItem(3).ToString, cmbDestinos.SelectedItem(4).ToString)
            End Select
            'Si es origen restar , sino sumar.
            If idAlmacen = 0 Then
                NGRemotoOrigen.EjecutarSQL(" UPDATE    MatAlmacen" & _
                                              " SET        Stock = Stock - " & Replace(pStockActualizado, ",", ".") & " " & _
                                              " WHERE        (IDMATALMACEN =" & pidMatAlmacen & " )")
            Else
                If idAlmacen > 0 Then
                    NGRemotoDestino.EjecutarSQL(" UPDATE    MatAlmacen" & _
                                              " SET        Stock = Stock + " & Replace(pStockActualizado, ",", ".") & " " & _
                                              " WHERE        (IDMATALMACEN =" & pidMatAlmacen & " )")
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "MatAlmacen_Update", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Rethrown so that the transfer loop stops at this row.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same query as ComprobarAlmacenMaterial but returns the rows, and an empty table on
    ''' error. The transfer calls it only after ComprobarAlmacenMaterial found a row, and takes the
    ''' first IDMATALMACEN.
    ''' </summary>
    Private Function IdMatAlmacen(ByVal pidAlmacen As Integer, ByVal pidMaterial As Integer) As DataTable
        Dim dt_Reso As New DataTable
        Try
            NGRemotoDestino = New NEGFichas.Remoto(cmbDestinos.SelectedItem(5), cmbDestinos.SelectedItem(3).ToString, cmbDestinos.SelectedItem(4).ToString)
            dt_Reso = NGRemotoDestino.EjecutarSelect(" SELECT MATALMACEN.IDMATALMACEN  FROM MATALMACEN  " & _
                                                     " WHERE (MATALMACEN.IDALMACEN = " & pidAlmacen & " ) AND " & _
                                                     "(MATALMACEN.IDMATERIAL = " & pidMaterial & ")")

            Return dt_Reso
        Catch ex As Exception
            Return dt_Reso
        End Try
    End Function

    ''' <summary>
    ''' Processes each selected row in turn: it makes sure the material exists in the destination
    ''' store, and then, only when the row has a destination warehouse, adds Stock a Pasar to that
    ''' warehouse and subtracts it from the origin MatAlmacen row. An exception stops the remaining
    ''' rows, and the rows already written are not undone here.
    ''' </summary>
    Private Sub EfectuarTraspasoAlmacenDeOrigenADestino()
        Dim i As Integer
        Dim StockOrigen As Double
        Try
            ErrorEnTraspaso = False
            ' Example: an origin row holding 8 with Stock a Pasar 2 and no matching destination
            ' row produces a new destination row with Stock 2, and the origin row drops to 6.
            For i = 0 To dtFilasSeleccionadas.Rows.Count - 1
                StockOrigen = 0
                ' Runs before the destination warehouse check, so the material is copied to the
                ' destination store even for a row that has no destination warehouse.
                ConfirmarExistenciaMaterial(CInt(dtFilasSeleccionadas.Rows(i).Item("idMaterial")), cmbDestinos.SelectedItem(5), _
                                                                                                  cmbDestinos.SelectedItem(3).ToString, _
                                                                                                  cmbDestinos.SelectedItem(4).ToString, _
                                                                                                  cmbOrigen.SelectedItem(5), _
                                                                                                  cmbOrigen.SelectedItem(3).ToString, _
                                                                                                  cmbOrigen.SelectedItem(4).ToString)

                ' When Stock Disponible is DBNull, StockOrigen stays 0. The origin row is later
                ' reduced in the database by Stock a Pasar.
                If Not dtFilasSeleccionadas.Rows(i).Item("Stock Disponible") Is System.DBNull.Value Then
                    StockOrigen = CDbl(dtFilasSeleccionadas.Rows(i).Item("Stock Disponible")) - CDbl(dtFilasSeleccionadas.Rows(i).Item("Stock a Pasar"))
                End If


                'Comprobamos que hay Almacen Destino.
                If dtFilasSeleccionadas.Rows(i).Item("idAlmacen").ToString <> "" Then
                    'Comprobamos que exista Material en el Almacen del Destino.
                    If ComprobarAlmacenMaterial(dtFilasSeleccionadas.Rows(i).Item("idAlmacen"), dtFilasSeleccionadas.Rows(i).Item("idMaterial")) Then
                        'Existe Material , hago la actualizacion.
                        MatAlmacen_Update(IdMatAlmacen(dtFilasSeleccionadas.Rows(i).Item("idAlmacen"), dtFilasSeleccionadas.Rows(i).Item("idMaterial")).Rows(0).Item(0), _
                                          dtFilasSeleccionadas.Rows(i).Item("Stock a Pasar"), "DESTINO", dtFilasSeleccionadas.Rows(i).Item("idAlmacen"))
                    Else
                        If Not ComprobarAlmacenMaterial(dtFilasSeleccionadas.Rows(i).Item("idAlmacen"), dtFilasSeleccionadas.Rows(i).Item("idMaterial")) Then
                            'No Existe Material , hago la Entrada.
                            MatAlmacen_Insert(dtFilasSeleccionadas.Rows(i).Item("idMaterial"), dtFilasSeleccionadas.Rows(i).Item("idAlmacen"), dtFilasSeleccionadas.Rows(i).Item("Stock a Pasar"))
                        End If
                    End If

                    'Actualizamos el Stock en Origen.
                    MatAlmacen_Update(dtFilasSeleccionadas.Rows(i).Item("idMatAlmacen"), CDbl(dtFilasSeleccionadas.Rows(i).Item("Stock a Pasar")), "ORIGEN")

                End If
            Next
        Catch ex As Exception
            ' The grid is still reloaded by EjecutarProceso after this, but the success message is
            ' suppressed.
            MessageBox.Show(ex.Message, "EfectuarTraspasoAlmacenDeOrigenADestino", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ErrorEnTraspaso = True
        End Try
    End Sub


#End Region

#End Region

#Region "Iniciar Eventos Contol"

    ''' <summary>
    ''' Dispatches on the sender's Name. Picking an origin warehouse reloads the grid, which blanks
    ''' any destination already written on the rows. Picking a destination warehouse writes its id
    ''' and name into every row, so it takes effect only when it is picked after the origin
    ''' warehouse.
    ''' </summary>
    Private Sub cmb_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAlmacenOrigen.SelectedIndexChanged, cmbAlmacenDestino.SelectedIndexChanged

        Dim i As Integer
        Try
            '+Seleccionar Origen
            Select Case CType(sender, CLPComboBox.ComboBoxEx).Name.ToString.ToUpper
                Case "CMBALMACENORIGEN"
                    CargarAdvancedGridConexionRemota(cmbOrigen.SelectedItem(5), cmbOrigen.SelectedItem(3).ToString, cmbOrigen.SelectedItem(4).ToString, cmbAlmacenOrigen.SelectedItem(0))

                Case "CMBALMACENDESTINO"
                    For i = 0 To GV.RowCount - 1
                        GV.SetRowCellValue(i, "idAlmacen", cmbAlmacenDestino.SelectedItem(0))
                        GV.SetRowCellValue(i, "NomAlmacen", cmbAlmacenDestino.SelectedItem(1).ToString)
                    Next
            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "cmb_SelectedIndexChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Runs after any cell change and checks the focused row. An amount above Stock Disponible or
    ''' below zero is replaced with 0 after a warning. For example, with Stock Disponible 5, an
    ''' entry of 7 shows the warning and 0 is put back, so the amount stays between 0 and the loaded
    ''' availability.
    ''' </summary>
    Private Sub GV_CellValueChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GV.CellValueChanged
        Try
            'Comprobacion de Stock de Pasar que no sea mayor al stock Disponible.
            If GV.GetRowCellValue(GV.FocusedRowHandle, "Stock a Pasar") <> "" Then
                If GV.GetRowCellValue(GV.FocusedRowHandle, "Stock a Pasar") > GV.GetRowCellValue(GV.FocusedRowHandle, "Stock Disponible") Then
                    MessageBox.Show("El Stock a pasar es mayor al disponible", "Comprobar Stock a Pasar de " & GV.GetRowCellValue(GV.FocusedRowHandle, "Descripcion"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    GV.SetRowCellValue(GV.FocusedRowHandle, "Stock a Pasar", 0)
                ElseIf GV.GetRowCellValue(GV.FocusedRowHandle, "Stock a Pasar") < 0 Then
                    MessageBox.Show("El Stock a pasar no puede ser negativo", "Comprobar Stock a Pasar de " & GV.GetRowCellValue(GV.FocusedRowHandle, "Descripcion"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    GV.SetRowCellValue(GV.FocusedRowHandle, "Stock a Pasar", 0)
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "GV_CellValueChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#Region "Iniciar Eventos Edit_Buttons"

    ''' <summary>
    ''' Lets the user choose a destination warehouse for the focused row from a search dialog filled
    ''' with the destination store's active warehouses. Nothing happens for a row whose idMaterial
    ''' is '0', or while BtnDesconectarDestino is hidden, which is the case until the destination
    ''' store is connected.
    ''' </summary>
    Public Overloads Overrides Sub ButtonEdit_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Dim dt As New DataTable
        Dim myFam As PREHerramientaBuscar.FRMBuscar
        Try
            If GV.GetFocusedRowCellValue("idMaterial").ToString <> "0" Then
                If Me.BtnDesconectarDestino.Visible Then
                    ' When position 5 of the selected store equals this literal, only the warning
                    ' below is shown.
                    If Me.cmbDestinos.SelectedItem(5) <> "0.0.0.0,0000" Then
                        dt = Dt_AlmacenRemoto(Me.cmbDestinos.SelectedItem(5), Me.cmbDestinos.SelectedItem(3).ToString, Me.cmbDestinos.SelectedItem(4).ToString)
                        myFam = New PREHerramientaBuscar.FRMBuscar("IDALMACEN", "NOMALMACEN", "", "", "", dt)
                        myFam.ShowDialog(Me)

                        ' With an empty DevolverColID the focused row is left unchanged.
                        If myFam.DevolverColID <> "" Then
                            GV.SetRowCellValue(GV.FocusedRowHandle, "idAlmacen", myFam.DevolverColID)
                            GV.SetRowCellValue(GV.FocusedRowHandle, "NomAlmacen", myFam.DevolverColDesc)
                            GV.Columns.Item("Descripcion").BestFit()
                        End If
                    Else
                        MessageBox.Show("Para buscar un Almacén debes estar Conectado a una Zona Destino.", "Comprobar Origen", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ButtonEdit_ButtonClick", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#Region "Iniciar Eventos CheckBoxs"

    ''' <summary>
    ''' This override and the two below have empty bodies, so nothing runs in this form when the
    ''' base form calls them.
    ''' </summary>
    Public Overloads Overrides Sub metodoButtonCheck_CheckedChangedSinAlmacen(ByVal pFila As Integer, ByVal pValorCol As Boolean)
    End Sub

    Public Overloads Overrides Sub metodoButtonCheck_CheckedChanged(ByVal pFila As Integer, ByVal pValorCol As Boolean)
    End Sub

    Public Overloads Overrides Sub metodoButtonCheck_CheckedChanged()
    End Sub


#End Region

#Region "Botones Cajas"
    ''' <summary>
    ''' Establecer Conexion y Cargar GRID
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnConexiones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConectarOrigen.Click, BtnConectarDestino.Click
        Try
            ' Dispatch is by button Name. The boxes are switched only when
            ' EstablecerConexionRemota reported a successful connection.
            Select Case CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Name.ToUpper.ToString
                Case "BTNCONECTARORIGEN"
                    ' On success the connection box is locked and the disconnect button is shown;
                    ' EstablecerConexionRemota has already filled the origin warehouse combo.
                    EstablecerConexionRemota(cmbOrigen.SelectedItem(5), cmbOrigen.SelectedItem(3).ToString, cmbOrigen.SelectedItem(4).ToString, cmbAlmacenOrigen)
                    If Not ConexionRemotaEstablecida Then Exit Sub
                    Me.GBConexionOrigen.Enabled = False
                    Me.BtnDesconectarOrigen.Visible = True
                    Me.GBAlmacenOrigen.Enabled = True

                Case "BTNCONECTARDESTINO"
                    EstablecerConexionRemota(cmbDestinos.SelectedItem(5), cmbDestinos.SelectedItem(3).ToString, cmbDestinos.SelectedItem(4).ToString, cmbAlmacenDestino)
                    If Not ConexionRemotaEstablecida Then Exit Sub
                    Me.BtnDesconectarDestino.Visible = True
                    Me.GBConexionDestino.Enabled = False
                    Me.GBAlmacenDestino.Enabled = True
            End Select


        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnConexiones_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Only switches the boxes and the disconnect button back. The remote fields, combos and grid
    ''' keep their contents, and hiding BtnDesconectarDestino also stops the row button from
    ''' offering destination warehouses.
    ''' </summary>
    Private Sub BtnDesconexiones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDesconectarOrigen.Click, BtnDesconectarDestino.Click
        Try
            Select Case CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Name.ToUpper.ToString
                Case "BTNDESCONECTARORIGEN"
                    Me.GBConexionOrigen.Enabled = True
                    Me.BtnDesconectarOrigen.Visible = False
                    Me.GBAlmacenOrigen.Enabled = False
                    Me.GBConexionOrigen.Enabled = True

                Case "BTNDESCONECTARDESTINO"
                    Me.GBConexionDestino.Enabled = True
                    Me.BtnDesconectarDestino.Visible = False
                    Me.GBAlmacenDestino.Enabled = False
                    Me.GBAlmacenDestino.Enabled = False
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnDesconexiones_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


#End Region

#Region "Iniciamos Eventos Botones "

    ''' <summary>
    ''' dtFilasSeleccionadas is read after the base call. An error that stops the transfer is
    ''' recorded in ErrorEnTraspaso, and the success message is then not shown.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(ByVal Caso As String)
        MyBase.EjecutarProceso(Caso)
        If dtFilasSeleccionadas.Rows.Count > 0 Then
            EfectuarTraspasoAlmacenDeOrigenADestino()
            ' The grid is reloaded even after a failed transfer, so it shows origin stock as far
            ' as the updates got.
            RefrescarDatosConexionRemota()
            If Not ErrorEnTraspaso Then MessageBox.Show("Traspaso entre Almacenes Realizado Correctamente.", "Comprobar Traspaso entre Almacenes", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("Debe seleccionar alguna línea", "Ejecutar Proceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

#End Region
End Class
