' Moves material stock between warehouses held in two separately connected shop databases. The
' user picks an origin and a destination shop from the local CfgEmpSede list and connects to each,
' which fills that side's warehouse combo. Choosing an origin warehouse loads its materials into
' the grid. Each row then gets a destination warehouse, either from the destination combo for all
' rows or from a search dialog for one row, and a quantity checked against the available stock.
' Running the process walks the selected rows, copies missing materials to the destination, adds
' the quantity there, subtracts it at the origin and reloads the grid. The two Remoto fields are
' rebuilt from the combo selections before use, so each holds whichever connection was last opened
' through it.
Imports NEGGeneralAdvGrid.SQL
Imports NEGFichas.General
Imports NEGGeneral.General
Imports NEGGeneralAdvGrid.Grid
Imports PREHerramientaBuscar.FRMBuscar

Public Class EA_TraspasoAlmacen2Direcciones_T_General
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid


#Region "Varibles"

    ''' <summary>
    ''' Runs against the local database and, in this form, is used only to fill the two shop combos
    ''' from CfgEmpSede.
    ''' </summary>
    Dim NGSQL As New NEGGeneralAdvGrid.SQL
    Dim NGFicha As New NEGFichas.General
    Dim NGGeneral As New NEGGeneral.General 'Maestra
    Dim NGGRID As New NEGGeneralAdvGrid.Grid
    ''' <summary>
    ''' Rebuilt by several methods before each use. Dt_AlmacenRemoto also assigns it with
    ''' destination settings, so it holds the last connection opened through it, which is not
    ''' necessarily the origin.
    ''' </summary>
    Dim NGRemotoOrigen As NEGFichas.Remoto
    ''' <summary>
    ''' Destination connection, rebuilt from the current cmbDestinos row before each destination
    ''' query, insert or update.
    ''' </summary>
    Dim NGRemotoDestino As NEGFichas.Remoto
    ''' <summary>
    ''' Set by EstablecerConexionRemota and read right after by BtnConexiones_Click to decide
    ''' whether to unlock the warehouse panels; one flag serves both sides.
    ''' </summary>
    Dim ConexionRemotaEstablecida As Boolean
    ''' <summary>
    ''' Cleared at the start of each transfer and set when the transfer stops on an error, so
    ''' EjecutarProceso can hold back the success message.
    ''' </summary>
    Dim ErrorEnTraspaso As Boolean


#End Region


#Region "Constructor"
    ''' <summary>
    ''' Designer errors are shown in a message box instead of being passed to the caller.
    ''' </summary>
    Public Sub New()
        Try
            ' Llamada necesaria para el diseñador.
            InitializeComponent()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CONSTRUCTOR", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try

    End Sub

#End Region

#Region "Load & Activate"

    ''' <summary>
    ''' Prepares the screen before any connection: one process entry, both shop combos from
    ''' CfgEmpSede, and warehouse panels that stay locked until BtnConexiones_Click reports a
    ''' connection.
    ''' </summary>
    Private Sub EA_TraspasoAlmacen_T_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Me.tipoPantalla = enumTipoPantalla.Tabla
            ControlAlmacen = True
            ' EjecutarProceso in this form runs the transfer without looking at Caso, so this is
            ' the only action offered.
            CmBtnEjecutarProceso.Items.Add("Realizar Traspaso")
            CmBtnEjecutarProceso.Items(0).Name = "RealizarTraspaso"
            ' Each shop row carries its connection settings. Wherever a Remoto is built, column 5
            ' is passed as the address, column 3 as the data database and column 4 as the security
            ' database.
            CargarCombo("idCfgEmpSede", "Nombre", "CfgEmpSede", cmbDestinos)
            CargarCombo("idCfgEmpSede", "Nombre", "CfgEmpSede", cmbOrigen)
            GBAlmacenOrigen.Enabled = False
            Me.BtnDesconectarOrigen.Visible = False
            GBAlmacenDestino.Enabled = False
            Me.BtnDesconectarDestino.Visible = False
            CbAjustarSplitTabPage = CType(3, PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.TipoEspacio)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EA_TraspasoAlmacen_T_General_Load", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub


    Private Sub EA_TraspasoAlmacen_T_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

    End Sub


#End Region

#Region "Métodos Propios"

    ''' <summary>
    ''' Opens the origin shop and binds the grid to one row per state-1 material of warehouse
    ''' pidAlmacen. Seleccion starts unchecked, idAlmacen and NomAlmacen start empty to receive the
    ''' destination warehouse, and Stock a Pasar starts as the text '0'. Because of the WHERE filter
    ''' on ALMACEN.IDALMACEN, only materials with a MatAlmacen row in that warehouse appear.
    ''' </summary>
    Private Sub CargarAdvancedGridConexionRemota(ByVal pIP As String, ByVal pBBDDDatos As String, ByVal pBBDDSeguridad As String, ByVal pidAlmacen As Integer)
        Try
            NGRemotoOrigen = New NEGFichas.Remoto(pIP, pBBDDDatos, pBBDDSeguridad)

            Me.GC.DataSource = NGRemotoOrigen.EjecutarSelect("SELECT 	cast (0 as bit) as Seleccion,     '' AS idAlmacen, 	'' AS NomAlmacen, 	'0' AS [Stock a Pasar], 	MatAlmacen.Stock  AS  [Stock Disponible],     Material.idMaterial, 	MatAlmacen.idMatAlmacen, 	Material.Descripcion  FROM          	Almacen  	LEFT OUTER JOIN  MatAlmacen ON Almacen.idAlmacen = MatAlmacen.idAlmacen  	RIGHT OUTER JOIN  Material ON MatAlmacen.idMaterial = Material.idMaterial WHERE      	(Material.idTipEstadoMaterial = 1) AND  (ALMACEN.IDALMACEN = " & pidAlmacen & " )")
            ' The id columns stay in the data because the transfer reads idMaterial and
            ' idMatAlmacen from the selected rows; they are only hidden from view.
            GV.Columns("idMaterial").Visible = False
            GV.Columns("idMatAlmacen").Visible = False
            GV.Columns("Descripcion").BestFit()
            GV.Columns("NomAlmacen").Resize(150)
            crearBoton()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarAdvancedGridConexionRemota", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the grid with the current origin shop and warehouse, so the available stock shown
    ''' reflects the updates just written.
    ''' </summary>
    Private Sub RefrescarDatosConexionRemota()
        Try
            ' The origin warehouse id is taken from the first column of the selected
            ' cmbAlmacenOrigen row.
            Call CargarAdvancedGridConexionRemota(cmbOrigen.SelectedItem(5).ToString, cmbOrigen.SelectedItem(3).ToString, cmbOrigen.SelectedItem(4).ToString, cmbAlmacenOrigen.SelectedItem(0))
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RefrescarDatosConexionRemota", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub 'Refresca los Datos Cargados en la LGrid

    ''' <summary>
    ''' Any error is passed on to the caller. The filter column is "ID" plus pNomTablaWhere; for
    ''' example "MATERIAL" with 42 gives IDMATERIAL = 42.
    ''' </summary>
    Private Function DevolverDT(ByVal pidTabla As Integer, ByVal pNomTabla As String, ByVal pConClausulaWhere As Boolean, ByVal pNomTablaWhere As String, ByVal pIP As String, ByVal pBBDDD As String, ByVal pBBDDS As String) As DataTable
        'Cargar las tablas necesarias para realizar un traspaso a otra BBDD.
        Dim VConClausulaWhere As Boolean = True
        ' With pConClausulaWhere False the whole table is returned. With True, the inner test
        ' always holds because VConClausulaWhere is True.
        Dim DtResultado As New DataTable
        Try
            ' The table name and the id are joined straight into the SQL text; the only caller
            ' shown passes fixed table names.
            NGRemotoOrigen = New NEGFichas.Remoto(pIP, pBBDDD, pBBDDS)

            If pConClausulaWhere = False Then
                DtResultado = NGRemotoOrigen.EjecutarSelect(" SELECT *  FROM " & pNomTabla & " ")
            Else
                If (pConClausulaWhere = VConClausulaWhere) Then
                    DtResultado = NGRemotoOrigen.EjecutarSelect(" SELECT *  FROM " & pNomTabla & "  WHERE (ID" & pNomTablaWhere & " = " & pidTabla & " )")
                End If
            End If
            Return DtResultado
            'Retornar un DT con los datos de la Tabla.

        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Copies the material's MATERIAL and MATANEXO records from the origin shop to the destination
    ''' shop when its id is not there yet. Errors are shown and passed on, so the transfer loop
    ''' stops.
    ''' </summary>
    Private Sub ConfirmarExistenciaMaterial(ByVal pidMaterialaTraspasar As Integer, ByVal pIPDestino As String, ByVal pBBDDDDestino As String, ByVal pBBDDSDestino As String, ByVal pIPOrigen As String, ByVal pBBDDDOrigen As String, ByVal pBBDDSOrigen As String)
        ' Used only as the True value that BooExisteMaterial is compared against further down.
        Dim VExistenciaMaterial As Boolean = True
        Dim DtIdMateriales As DataTable = New DataTable
        Dim DtTabla As DataTable = New DataTable
        Dim BooExisteMaterial As Boolean
        Dim i As Integer

        Try
            NGRemotoDestino = New NEGFichas.Remoto(pIPDestino, pBBDDDDestino, pBBDDSDestino)
            ' Reads every material id in the destination and scans them in memory for the
            ' requested one.
            DtIdMateriales = NGRemotoDestino.EjecutarSelect(" SELECT IDMATERIAL  FROM MATERIAL ")
            'Obtener los Identificadores de los Materiales.

            For i = 0 To DtIdMateriales.Rows.Count - 1
                If DtIdMateriales.Rows.Count > 0 Then

                    ' The column text is compared with the integer id, and VB converts the
                    ' operands, so id 42 matches the text "42". On a match the loop leaves with
                    ' the flag True. If the destination has no materials, the loop never runs and
                    ' the flag keeps its default False, so the material gets copied.
                    If DtIdMateriales.Rows(i)("IDMATERIAL").ToString = pidMaterialaTraspasar Then
                        BooExisteMaterial = True
                        Exit For
                    Else
                        BooExisteMaterial = False
                    End If
                End If
            Next i
            'If que recorre y verifica si existe el idMaterial.

            If BooExisteMaterial = False Then
                'Cargar Tabla Material.
                DtTabla = DevolverDT(pidMaterialaTraspasar, "MATERIAL", True, "MATERIAL", pIPOrigen, pBBDDDOrigen, pBBDDSOrigen)
                ' The id filter in DevolverDT selects the one material, and each insert reads row
                ' 0. Values follow the table's column order: id, description, barcode, today's
                ' date as invariant yyyyMMdd, state, five zeros and reference. Single quotes are
                ' doubled so that a text such as Tube 1/2' stays inside its SQL literal.
                For i = 0 To DtTabla.Rows.Count - 1
                    NGRemotoDestino.EjecutarSQL("INSERT INTO MATERIAL VALUES (  " & DtTabla.Rows(0)("idMaterial").ToString & ",'" & Replace(DtTabla.Rows(0)("Descripcion").ToString, "'", "''") & "','" & Replace(DtTabla.Rows(0)("CodigoBarra").ToString, "'", "''") & "','" & Date.Now.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', " & DtTabla.Rows(0)("idTipEstadoMaterial").ToString & ", " & 0 & ", " & 0 & ", " & 0 & ", " & 0 & ", " & 0 & ",'" & Replace(DtTabla.Rows(0)("Referencia").ToString, "'", "''") & "')")
                Next i

                ' MATANEXO rows are filtered on IDMATERIAL, because DevolverDT builds the filter
                ' column from the last table-name argument.
                DtTabla = DevolverDT(pidMaterialaTraspasar, "MATANEXO", True, "MATERIAL", pIPOrigen, pBBDDDOrigen, pBBDDSOrigen)
                For i = 0 To DtTabla.Rows.Count - 1
                    ' Decimals become text in the current culture, so commas are replaced by dots
                    ' for SQL; for example, 12,5 becomes 12.5. A missing FechaUltComp is written
                    ' as an empty string, and any other date as yyyyMMdd.
                    NGRemotoDestino.EjecutarSQL("INSERT INTO MatAnexo VALUES ( " & DtTabla.Rows(i)("idMatAnexo").ToString & ", " & DtTabla.Rows(i)("idMaterial").ToString & ", " & DtTabla.Rows(i)("idMtrTipo").ToString & ", " & DtTabla.Rows(i)("idMtrFamilia").ToString & ", " & DtTabla.Rows(i)("idTipUniMedInt").ToString & ", " & DtTabla.Rows(i)("idTipUniMedCom").ToString & ", " & DtTabla.Rows(i)("idTipUniMedVen").ToString & ", " & Replace(CStr(DtTabla.Rows(i)("StockActual")), ",", ".") & ", " & Replace(DtTabla.Rows(i)("PesoBruto").ToString, ",", ".") & ", " & Replace(DtTabla.Rows(i)("PesoNeto").ToString, ",", ".") & ", " & Replace(CStr(DtTabla.Rows(i)("PrecioVenta")), ",", ".") & ", " & DtTabla.Rows(i)("idTipIva").ToString & ",'" & Replace(DtTabla.Rows(i)("CuentaContableVenta").ToString, "'", "''") & "', " & Replace(CStr(DtTabla.Rows(i)("PrecMedComp")), ",", ".") & ", " & DtTabla.Rows(i)("idProveedor").ToString & ", " & Replace(CStr(DtTabla.Rows(i)("PrecUltComp")), ",", ".") & ",'" & If(IsDBNull(DtTabla.Rows(i)("FechaUltComp")), "", Format(DtTabla.Rows(i)("FechaUltComp"), "yyyyMMdd")) & "','" & Replace(DtTabla.Rows(i)("CuentaContableComp").ToString, "'", "''") & "', " & DtTabla.Rows(i)("idSubFamilia").ToString & ",'" & Replace(DtTabla.Rows(i)("Observaciones").ToString, "'", "''") & "', " & Replace(CStr(DtTabla.Rows(i)("PrecioVentaIva")), ",", ".") & ", " & Replace(DtTabla.Rows(i)("PrecioCoste").ToString, ",", ".") & ", " & CStr(CInt(DtTabla.Rows(i)("GenerarCaracteristicas"))) & ", " & CStr(CInt(DtTabla.Rows(i)("Iva"))) & ")")
                Next i

            ElseIf BooExisteMaterial = VExistenciaMaterial Then
                ' A material already in the destination needs no copy, and both remaining branches
                ' simply return.
                Exit Sub
            Else
                Exit Sub
            End If

        Catch ex As Exception
            ' The error is shown here and then thrown again, so
            ' EfectuarTraspasoAlmacenDeOrigenADestino stops, records the failure and shows its own
            ' message as well.
            MessageBox.Show(ex.Message, "ConfirmarExistenciaMaterial", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' ValueMember and DisplayMember are set before DataSource so the binding uses them from the
    ''' start. The table name is upper-cased before it goes into the SQL.
    ''' </summary>
    Private Sub CargarCombo(ByVal pValueMenber As String, ByVal pDisplayMember As String, ByVal pTablaCargar As String, ByVal pcmbCombo As CLPComboBox.ComboBoxEx)
        Try
            pcmbCombo.Text = ""
            pcmbCombo.ValueMember = pValueMenber
            pcmbCombo.DisplayMember = pDisplayMember
            pcmbCombo.DataSource = NGSQL.EjecutarSelect("SELECT * FROM " & pTablaCargar.ToUpper)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarCombo", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try

    End Sub 'Carga los Combos con el método Dt

    ''' <summary>
    ''' Fills the given warehouse combo with the shop's active warehouses. The flag is set only
    ''' after the query and the binding succeed; any failure clears it and reports the connection as
    ''' failed.
    ''' </summary>
    Private Sub EstablecerConexionRemota(ByVal pIP As String, ByVal pBBDDDatos As String, ByVal pBBDDSeguridad As String, ByVal pcmbCombo As CLPComboBox.ComboBoxEx)
        Try
            NGRemotoOrigen = New NEGFichas.Remoto(pIP, pBBDDDatos, pBBDDSeguridad)
            pcmbCombo.ValueMember = "IDALMACEN"
            pcmbCombo.DisplayMember = "NOMALMACEN"
            pcmbCombo.DataSource = NGRemotoOrigen.EjecutarSelect("SELECT * FROM ALMACEN  WHERE (ACTIVO=1)")
            ConexionRemotaEstablecida = True
            MessageBox.Show("Conexión con Tienda,Satisfactoria", "Conexión", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Catch ex As Exception
            ConexionRemotaEstablecida = False
            MessageBox.Show(ex.Message, "EstablecerConexionRemota", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            MessageBox.Show("Conexión con Tienda,No Satisfactoria", "Conexión", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub 'Establecer Conexión

    ''' <summary>
    ''' Returns an empty table on any error, in which case the search dialog lists no warehouses.
    ''' The method assigns NGRemotoOrigen even though its only caller passes the destination
    ''' settings.
    ''' </summary>
    Private Function Dt_AlmacenRemoto(ByVal pIP As String, ByVal pBBDDDatos As String, ByVal pBBDDSeguridad As String) As DataTable
        Dim dtAlmacenOrigen As New DataTable
        Try
            NGRemotoOrigen = New NEGFichas.Remoto(pIP, pBBDDDatos, pBBDDSeguridad)

            dtAlmacenOrigen = NGRemotoOrigen.EjecutarSelect(" SELECT idAlmacen,NomAlmacen  FROM ALMACEN  WHERE (ACTIVO = 1)")

            Return dtAlmacenOrigen

        Catch ex As Exception
            Return dtAlmacenOrigen

        End Try
    End Function

    ''' <summary>
    ''' Any error is passed on to the caller.
    ''' </summary>
    Private Function ComprobarAlmacenMaterial(ByVal pidAlmacen As Integer, ByVal pidMaterial As Integer) As Boolean
        Dim DtResultado As New DataTable
        Try
            ' Always opens the destination from cmbDestinos. The result is True when at least one
            ' MatAlmacen row links that warehouse and material.
            NGRemotoDestino = New NEGFichas.Remoto(cmbDestinos.SelectedItem(5), cmbDestinos.SelectedItem(3).ToString, cmbDestinos.SelectedItem(4).ToString)
            DtResultado = NGRemotoDestino.EjecutarSelect(" SELECT MATALMACEN.IDMATALMACEN  FROM MATALMACEN   WHERE (MATALMACEN.IDALMACEN = " & pidAlmacen & " ) AND        (MATALMACEN.IDMATERIAL = " & pidMaterial & ")")
            'Comparar el DataTable  con la tabla MATALMACEN.
            If DtResultado.Rows.Count > 0 Then
                Return True
            Else
                Return False

            End If

        Catch ex As Exception
            Throw

        End Try
    End Function

    Private Sub MatAlmacen_Insert(ByVal pidMaterial As Integer, ByVal pidAlmacen As Integer, ByVal pStock As Double)
        'Realizar SQL para insertar en la tabla MatAlmacen la fila correspondiente.
        Dim IdMatAlmacen As Integer

        Try
            NGRemotoDestino = New NEGFichas.Remoto(cmbDestinos.SelectedItem(5), cmbDestinos.SelectedItem(3).ToString, cmbDestinos.SelectedItem(4).ToString)
            ' The new key comes from CalcularIdMaximo on the destination. The row holds the id,
            ' material, warehouse, seven zeros and then the stock, with a comma decimal turned
            ' into a dot, so 3,5 becomes 3.5.
            IdMatAlmacen = NGRemotoDestino.CalcularIdMaximo("MatAlmacen")
            NGRemotoDestino.EjecutarSQL(" INSERT INTO MatAlmacen  VALUES( " & IdMatAlmacen & ", " & pidMaterial & ", " & pidAlmacen & ",0,0,0,0,0,0,0, " & Replace(pStock.ToString, ",", ".") & ")")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "MatAlmacen_Insert", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' The branch is chosen by idAlmacen, not by pOrigenoDestino, so "ORIGEN" must be passed with
    ''' idAlmacen 0 and "DESTINO" with idAlmacen above 0. Origin stock is lowered, while
    ''' destination stock is increased. For example, with 3 to pass, origin 10 becomes 7 and
    ''' destination 5 becomes 8.
    ''' </summary>
    Private Sub MatAlmacen_Update(ByVal pidMatAlmacen As Integer, ByVal pStockActualizado As Double, ByVal pOrigenoDestino As String, Optional ByVal idAlmacen As Integer = 0)
        'Realizar SQL para actualizar el stock Origen y destino.
        Try
            ' Only the connection for the named side is rebuilt here. The branch below uses the
            ' field chosen by idAlmacen, so the side name and idAlmacen must agree.
            Select Case pOrigenoDestino.ToUpper
                Case "ORIGEN"
                    NGRemotoOrigen = New NEGFichas.Remoto(cmbOrigen.SelectedItem(5), cmbOrigen.SelectedItem(3).ToString, cmbOrigen.SelectedItem(4).ToString)
                Case "DESTINO"
                    NGRemotoDestino = New NEGFichas.Remoto(cmbDestinos.SelectedItem(5), cmbDestinos.SelectedItem(3).ToString, cmbDestinos.SelectedItem(4).ToString)
            End Select

            If idAlmacen = 0 Then
                ' Stock changes relative to the value in the database at update time rather than
                ' being overwritten with a grid figure.
                NGRemotoOrigen.EjecutarSQL(" UPDATE    MatAlmacen SET        Stock = Stock - " & Replace(CStr(pStockActualizado), ",", ".") & "  WHERE        (IDMATALMACEN =" & pidMatAlmacen & " )")
            ElseIf (idAlmacen > 0) Then
                NGRemotoDestino.EjecutarSQL(" UPDATE    MatAlmacen SET        Stock = Stock + " & Replace(CStr(pStockActualizado), ",", ".") & "  WHERE        (IDMATALMACEN =" & pidMatAlmacen & " )")

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "MatAlmacen_Update", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same query as ComprobarAlmacenMaterial but returns the rows. On error an empty
    ''' table comes back, and the caller's Rows(0) then throws, which ends the transfer through the
    ''' caller's catch.
    ''' </summary>
    Private Function IdMatAlmacen(ByVal pidAlmacen As Integer, ByVal pidMaterial As Integer) As DataTable
        Dim DtRes As New DataTable
        Try
            NGRemotoDestino = New NEGFichas.Remoto(cmbDestinos.SelectedItem(5), cmbDestinos.SelectedItem(3).ToString, cmbDestinos.SelectedItem(4).ToString)
            DtRes = NGRemotoDestino.EjecutarSelect(" SELECT MATALMACEN.IDMATALMACEN  FROM MATALMACEN   WHERE (MATALMACEN.IDALMACEN = " & pidAlmacen & " ) AND (MATALMACEN.IDMATERIAL = " & pidMaterial & ")")
            Return DtRes
        Catch ex As Exception
            Return DtRes
        End Try
    End Function

    ''' <summary>
    ''' For each selected row, in this order: copy the material if it is missing, add the quantity
    ''' at the destination, then lower the origin stock. Rows without a destination warehouse are
    ''' skipped entirely, so neither shop changes.
    ''' </summary>
    Private Sub EfectuarTraspasoAlmacenDeOrigenADestino()
        'Hacer SQL para realizar el traspaso.
        'Comprobar existencia Almacén y Material ,si existe actualizar sino insertar.
        Dim i As Integer
        Dim DblRestaStock As Double

        Try
            ' Cleared first so that a failure in an earlier run does not hold back this run's
            ' success message.
            ErrorEnTraspaso = False
            'Recorrer DtFilasSeleccionadas.Rows.Count -1
            For i = 0 To dtFilasSeleccionadas.Rows.Count - 1
                DblRestaStock = 0
                ' Runs before any stock change, so the material already exists in the destination
                ' when stock rows for it are written.
                ConfirmarExistenciaMaterial(dtFilasSeleccionadas.Rows(i)("idMaterial"), cmbDestinos.SelectedItem(5), cmbDestinos.SelectedItem(3).ToString, cmbDestinos.SelectedItem(4).ToString, cmbOrigen.SelectedItem(5), cmbOrigen.SelectedItem(3).ToString, cmbOrigen.SelectedItem(4).ToString)

                'Realizar resta del Stock a pasar menos el stock disponible,siempre que el Stock a pasar sea numerico.
                If (dtFilasSeleccionadas.Rows(i)("Stock Disponible") IsNot DBNull.Value) Then
                    ' The figures come from the grid as loaded, not re-read from the database. For
                    ' example, available 10 and to pass 3 gives 7. The origin row itself is lowered
                    ' in the database by Stock a Pasar.
                    DblRestaStock = CDbl(dtFilasSeleccionadas.Rows(i)("Stock Disponible")) - CDbl(dtFilasSeleccionadas.Rows(i)("Stock a Pasar"))
                End If

                'Validar que la fila tenga Almacén.
                If (dtFilasSeleccionadas.Rows(i)("idAlmacen").ToString <> "") Then
                    'Si la fila en el AdvGrid tiene Almacén hacerlo.
                    If ComprobarAlmacenMaterial(dtFilasSeleccionadas.Rows(i)("idAlmacen"), dtFilasSeleccionadas.Rows(i)("idMaterial")) = True Then
                        ' An existing destination row gets Stock a Pasar added. The destination
                        ' branch of MatAlmacen_Update is chosen because idAlmacen, which is above
                        ' 0, is passed.
                        MatAlmacen_Update(IdMatAlmacen(dtFilasSeleccionadas.Rows(i)("idAlmacen"), dtFilasSeleccionadas.Rows(i)("idMaterial")).Rows(0)((0)), dtFilasSeleccionadas.Rows(i)("Stock a Pasar"), "DESTINO", dtFilasSeleccionadas.Rows(i)("idAlmacen"))
                    ElseIf ComprobarAlmacenMaterial(dtFilasSeleccionadas.Rows(i)("idAlmacen"), dtFilasSeleccionadas.Rows(i)("idMaterial")) = False Then
                        ' A missing destination row is created with Stock a Pasar as its starting
                        ' stock. The ElseIf repeats the destination query, and it holds whenever
                        ' the first test was False.
                        MatAlmacen_Insert(dtFilasSeleccionadas.Rows(i)("idMaterial"), dtFilasSeleccionadas.Rows(i)("idAlmacen"), dtFilasSeleccionadas.Rows(i)("Stock a Pasar"))

                    End If
                    'Restar Stock en origen.
                    MatAlmacen_Update(dtFilasSeleccionadas.Rows(i)("idMatAlmacen"), CDbl(dtFilasSeleccionadas.Rows(i)("Stock a Pasar")), "ORIGEN")

                End If

            Next i

        Catch ex As Exception
            ' Rows handled before the failing one keep their changes in both shops; this method
            ' does not undo them.
            MessageBox.Show(ex.Message, "EfectuarTraspasoAlmacenDeOrigenADestino", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            ErrorEnTraspaso = True
        End Try

    End Sub


#End Region

#Region "Eventos"

    ''' <summary>
    ''' A change of origin warehouse reloads the grid. A change of destination warehouse stamps that
    ''' warehouse on every grid row and overwrites any choice made through the search button.
    ''' </summary>
    Private Sub cmb_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbAlmacenOrigen.SelectedIndexChanged, cmbAlmacenDestino.SelectedIndexChanged
        'Cargar DataSource del Advanced Grid,Seleccionar la conexión con solo el Almacen Seleccionado(DtAdvGridSplit)
        'Actualizar el Advanced Grid.
        Try
            Select Case CType(sender, CLPComboBox.ComboBoxEx).Name.ToString.ToUpper
                Case "CMBALMACENORIGEN"
                    CargarAdvancedGridConexionRemota(cmbOrigen.SelectedItem(5), cmbOrigen.SelectedItem(3).ToString, cmbOrigen.SelectedItem(4).ToString, cmbAlmacenOrigen.SelectedItem(0))
                Case "CMBALMACENDESTINO"
                    ' For each of the GV.RowCount rows, the first column of the chosen warehouse
                    ' is written as the id and the second as the name.
                    For i As Integer = 0 To GV.RowCount - 1
                        GV.SetRowCellValue(i, "idAlmacen", CInt(cmbAlmacenDestino.SelectedItem(0)))
                        GV.SetRowCellValue(i, "NomAlmacen", cmbAlmacenDestino.SelectedItem(1).ToString)
                    Next i
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cmb_SelectedIndexChanged", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try

    End Sub

    ''' <summary>
    ''' Checks the focused row after any cell edit. Val reads the leading number with a dot as
    ''' decimal separator, so "2,5" counts as 2 and non-numeric text counts as 0. For example, with
    ''' 5 available, typing 8 shows a warning and resets the quantity to 0. The reset raises this
    ''' event again, but 0 passes both tests.
    ''' </summary>
    Private Sub GV_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GV.CellValueChanged
        'Validar StockAPasar menor o igual a Stock Disponible , si es mayor mostrar mensaje y resetear stock a pasar.

        Try
            If GV.GetRowCellValue(GV.FocusedRowHandle, "Stock a Pasar").ToString <> "" Then
                If (Val(GV.GetRowCellValue(GV.FocusedRowHandle, "Stock a Pasar").ToString) > Val(GV.GetRowCellValue(GV.FocusedRowHandle, "Stock Disponible").ToString)) Then
                    MessageBox.Show("El Stock a pasar es mayor al disponible", "Comprobar Stock a Pasar de " & GV.GetRowCellValue(GV.FocusedRowHandle, "Descripcion").ToString, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    GV.SetRowCellValue(GV.FocusedRowHandle, "Stock a Pasar", 0)
                ElseIf Val(GV.GetRowCellValue(GV.FocusedRowHandle, "Stock a Pasar").ToString) < 0 Then
                    MessageBox.Show("El Stock a pasar no puede ser negativo", "Comprobar Stock a Pasar de " & GV.GetRowCellValue(GV.FocusedRowHandle, "Descripcion").ToString, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    GV.SetRowCellValue(GV.FocusedRowHandle, "Stock a Pasar", 0)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "GV_CellValueChanged", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    ''' <summary>
    ''' Acts only when the focused row holds a material and the destination is connected, which the
    ''' code tells from the visible destination disconnect button.
    ''' </summary>
    Public Overrides Sub ButtonEdit_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Dim Dt_AlmacenesRemoto As New DataTable
        Dim FrmBuscar As PREHerramientaBuscar.FRMBuscar

        Try
            'Comprobar que idMaterial no sea cero,es decir que el ADvGrid tenga Material

            If (GV.GetFocusedRowCellValue("idMaterial").ToString <> "0" AndAlso Me.BtnDesconectarDestino.Visible) Then

                If cmbDestinos.SelectedItem(5) <> "0.0.0.0,0000" Then


                    'Creamos DT que realiza consulta en BBDD Remoto.
                    Dt_AlmacenesRemoto = Dt_AlmacenRemoto(cmbDestinos.SelectedItem(5), cmbDestinos.SelectedItem(3).ToString, cmbDestinos.SelectedItem(4).ToString)

                    'Instanciamos formulario Buscar , le pasamos el dataTable.
                    FrmBuscar = New PREHerramientaBuscar.FRMBuscar("IDALMACEN", "NOMALMACEN", "", "", "", Dt_AlmacenesRemoto)

                    ' The dialog is modal, so the row is updated only after the user closes it,
                    ' and only when it returns a non-empty id.
                    FrmBuscar.ShowDialog(Me)
                    'Si el campo Devuelto En formulario es distinto de vacío , rellenar los valores del Grid.
                    If FrmBuscar.DevolverColID <> "" Then
                        Me.GV.SetRowCellValue(Me.GV.FocusedRowHandle, "idAlmacen", FrmBuscar.DevolverColID)
                        Me.GV.SetRowCellValue(Me.GV.FocusedRowHandle, "NomAlmacen", FrmBuscar.DevolverColDesc)
                        GV.Columns("Descripcion").BestFit()
                    End If

                Else
                    MessageBox.Show("Para buscar un Almacén debes estar Conectado a una Zona Destino.", "Comprobar Origen", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                End If


            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ButtonEdit_ButtonClick", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try

    End Sub

    ''' <summary>
    ''' These base-class hooks are overridden with empty bodies, so checking or unchecking rows
    ''' triggers nothing more in this form.
    ''' </summary>
    Public Overrides Sub metodoButtonCheck_CheckedChangedSinAlmacen(ByVal pFila As Integer, ByVal pValorCol As Boolean)
        'Metodo Vacio
    End Sub

    Public Overrides Sub metodoButtonCheck_CheckedChanged(ByVal pFila As Integer, ByVal pValorCol As Boolean)
        'Metodo Vacio
    End Sub

    Public Overrides Sub metodoButtonCheck_CheckedChanged()
        'Metodo  Vacio

    End Sub

    ''' <summary>
    ''' EstablecerConexionRemota catches its own errors, so the panels switch to the connected state
    ''' only when it reports a successful connection.
    ''' </summary>
    Private Sub BtnConexiones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConectarDestino.Click, BtnConectarOrigen.Click
        Try
            ' The sender's control name selects the side; a button whose name matches neither case
            ' does nothing.
            Select Case CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Name.ToUpper.ToString
                Case "BTNCONECTARORIGEN"
                    Call EstablecerConexionRemota(cmbOrigen.SelectedItem(5), cmbOrigen.SelectedItem(3).ToString, cmbOrigen.SelectedItem(4).ToString, cmbAlmacenOrigen)
                    ' On failure the connection panel stays enabled, so the user can pick another
                    ' shop and retry.
                    If Not ConexionRemotaEstablecida Then Exit Sub
                    GBConexionOrigen.Enabled = False

                    Me.BtnDesconectarOrigen.Visible = True
                    GBAlmacenOrigen.Enabled = True

                Case "BTNCONECTARDESTINO"
                    Call EstablecerConexionRemota(cmbDestinos.SelectedItem(5), cmbDestinos.SelectedItem(3).ToString, cmbDestinos.SelectedItem(4).ToString, cmbAlmacenDestino)
                    If Not ConexionRemotaEstablecida Then Exit Sub
                    BtnDesconectarDestino.Visible = True
                    GBConexionDestino.Enabled = False
                    GBAlmacenDestino.Enabled = True

            End Select


        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnConexiones_Click", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try

    End Sub

    ''' <summary>
    ''' Only resets the panels, while the Remoto fields and warehouse combos keep their last values.
    ''' Hiding the destination button also makes ButtonEdit_ButtonClick ignore clicks.
    ''' </summary>
    Private Sub BtnDesconexiones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDesconectarOrigen.Click, BtnDesconectarDestino.Click

        Try
            Select Case CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Name.ToUpper.ToString
                Case "BTNDESCONECTARORIGEN"
                    GBConexionOrigen.Enabled = True
                    BtnDesconectarOrigen.Visible = False
                    GBAlmacenOrigen.Enabled = False
                    GBConexionOrigen.Enabled = True

                Case "BTNDESCONECTARDESTINO"
                    GBConexionDestino.Enabled = True
                    BtnDesconectarDestino.Visible = False
                    GBAlmacenDestino.Enabled = False
                    GBAlmacenDestino.Enabled = False

            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnDesconexiones_Click", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try


    End Sub

    ''' <summary>
    ''' Caso is not examined, so any process request runs the transfer when rows are selected.
    ''' dtFilasSeleccionadas is read after the base call.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(ByVal Caso As String)
        MyBase.EjecutarProceso(Caso)
        ' An error that stops the transfer is recorded in ErrorEnTraspaso, and the success
        ' message is then not shown. The grid is then reloaded from the origin with the new
        ' stock.
        If dtFilasSeleccionadas.Rows.Count > 0 Then
            EfectuarTraspasoAlmacenDeOrigenADestino()
            RefrescarDatosConexionRemota()
            If Not ErrorEnTraspaso Then MessageBox.Show("Traspaso entre Almacenes Realizado Correctamente.", "Comprobar Traspaso entre Almacenes", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("Debe seleccionar alguna línea", "Ejecutar Proceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

#End Region


End Class
