' Builds the material-generation form's lookup data when it loads: size and colour selection
' grids, several combo boxes and a grid of every site with its active warehouses. The load handler
' calls the loaders in order, and the composition combo is filtered by whichever weave is selected
' once the weave combo is filled. The site grid is filled through the shared database table
' TMPSedeAlmacen: it is emptied or created, then receives rows from the local database or from
' each reachable remote site, and is read back as the grid's source. Helpers below reset the
' family text fields and set the header checkboxes from a material type's flags.
#Region "Imports"
Imports System.Data.SqlClient.SqlConnection
Imports System.Data.SqlClient

Imports NEGGeneral
Imports NEGGeneral.Funciones
Imports NEGGeneral.Elementos
Imports NEGGeneralAdvGrid.Grid
Imports NEGFichas
#End Region

Partial Public Class frmGenerarMaterial
    Inherits System.Windows.Forms.Form

#Region "Controles"
    ''' <summary>
    ''' Grid and view that show the rows read back from TMPSedeAlmacen; cargarSedes binds the grid
    ''' and hides its key columns in the view.
    ''' </summary>
    Public WithEvents GCSedes As DevExpress.XtraGrid.GridControl
    Public WithEvents GVSedes As DevExpress.XtraGrid.Views.Grid.GridView
    Public WithEvents LayoutView2 As DevExpress.XtraGrid.Views.Layout.LayoutView
#End Region

#Region "Formulario"
    ''' <summary>
    ''' Runs every loader inside one Try, so a failure in any of them, including cargarSedes, which
    ''' has no handler of its own, ends the remaining loading with a message box.
    ''' </summary>
    Private Sub GeneracionMateriales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            cargarTallas()

            cargarColores()


            ' The weave combo must be loaded before the composition combo, because the next query
            ' reads cmbTejido.SelectedValue to keep only the compositions linked to that weave in
            ' RlTejCom.
            CargarCombo("idMtrGrupoTalla", "Nombre", "SELECT * FROM MtrGrupoTalla ", cmbgrupotalla)
            CargarCombo("idTipTejido", "desTipTejido", "SELECT * FROM TipTejido ", cmbTejido)
            CargarCombo("idTipComposicion", "desTipComposicion", "SELECT TipComposicion.* FROM RlTejCom INNER JOIN TipComposicion ON RlTejCom.idTipComposicion = TipComposicion.idTipComposicion WHERE RlTejCom.idTipTejido = " & cmbTejido.SelectedValue, cmbComposicion)
            CargarCombo("idTipIva", "DesTipIva", "SELECT * FROM TIPIVA ", cmbTipIva)

            'cargar unidades de compra, interna y venta
            CargarCombo("idTipUnidadMedida", "DesTipUnidadMedida", "SELECT * FROM TIPUNIDADMEDIDA", cmbUdCompra)
            ' All three unit combos are filled from the same TIPUNIDADMEDIDA query, one call per
            ' combo.
            CargarCombo("idTipUnidadMedida", "DesTipUnidadMedida", "SELECT * FROM TIPUNIDADMEDIDA", cmbUdInterna)
            CargarCombo("idTipUnidadMedida", "DesTipUnidadMedida", "SELECT * FROM TIPUNIDADMEDIDA", cmbUdVenta)

            'gc sedes almacen
            dtSedesAlmacen.Columns.Add("idSede", GetType(Integer))
            ' These columns match the TMPSedeAlmacen columns, leaving out idclave and Seleccion.
            dtSedesAlmacen.Columns.Add("Sede", GetType(String))
            dtSedesAlmacen.Columns.Add("idAlmacen", GetType(Integer))
            dtSedesAlmacen.Columns.Add("Almacen", GetType(String))
            dtSedesAlmacen.Columns.Add("Activo", GetType(Boolean))

            cargarSedes()


        Catch ex As Exception
            MessageBox.Show(ex.Message, "GeneracionMateriales_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub cargarTallas()
        Try


            ' The constant cast (0 as bit) adds a Seleccion column that starts unchecked for every
            ' size row. The user ticks it in the grid.
            cadenaSQl = " SELECT cast (0 as bit) as Seleccion , MtrTalla.idMtrTalla, MtrTalla.idMtrGrupoTalla, MtrTalla.Nombre as 'Talla/Calibre', MtrTalla.Abreviatura, MtrTalla.Orden " _
                        & " FROM MtrTalla "


            Me.GCTalla.DataSource = NGSql.EjecutarSelect(cadenaSQl, NEGGeneralAdvGrid.Grid.tipoAcceso.Informacion)

            ' Columns are hidden by name, so these names must match the column names and aliases
            ' in the query above.
            Me.GVTalla.Columns("idMtrTalla").Visible = False
            Me.GVTalla.Columns("idMtrGrupoTalla").Visible = False
            Me.GVTalla.Columns("Orden").Visible = False
            Me.GVTalla.BestFitColumns()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarTallas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub cargarColores()
        Try
            cadenaSQl = " SELECT cast (0 as bit) as Seleccion, TIPCOLOR.idTipColor, TipColor.desTipColor as 'Color/Tono' " _
                        & " FROM TIPCOLOR "

            ' The colour query has the same unchecked Seleccion column as the size grid.
            NGGrid.CargarAdvGrid(GCColor, GVColor, cadenaSQl, tipoConsulta.SQL, tipoAcceso.Informacion, -1, -1)

            ' Hides by position: index 0 is Seleccion and index 1 is idTipColor, so reordering the
            ' SELECT list would hide a different column.
            Me.GVColor.Columns(1).Visible = False
            Me.GVColor.BestFitColumns()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarColores", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Produces one grid row per active warehouse of each site, or one placeholder row with
    ''' idAlmacen 0 and Activo 0 when a site has no warehouses or cannot be reached. For example, a
    ''' site with three active warehouses gives three rows, and an unreachable site gives one row
    ''' reading NO HAY CONEXION.
    ''' </summary>
    Private Sub cargarSedes()
        'busca si existe sedealmacen, si existe la borra y la crea vacia y si no existe la crea vacia.
        Dim dtTemp As New DataTable
        ' Looks for the table by name in sysobjects. If it is found, its rows are deleted, which
        ' leaves the IDENTITY counter on idclave where it was. If not, the table is created with
        ' the columns the inserts below expect.
        dtTemp = NegFichas.EjecutarSelect("SELECT * FROM sysobjects WHERE (name = N'TMPSedeAlmacen')", NEGGeneral.General.tipoAcceso.Informacion)
        If dtTemp.Rows.Count > 0 Then
            NegFichas.EjecutarSQL("DELETE FROM TMPSedeAlmacen", NEGGeneral.General.tipoAcceso.Informacion)
        Else
            NegFichas.EjecutarSQL("CREATE TABLE [dbo].[TMPSedeAlmacen] ( " &
              " " & vbTab & "[idclave] [int] IDENTITY (1, 1) NOT NULL ," &
              " " & vbTab & "[Seleccion] [bit] NULL ," &
              " " & vbTab & "[idSede] [int] NULL ," &
              " " & vbTab & "[Sede] [nvarchar] (50) COLLATE Modern_Spanish_CI_AS NULL ," &
              " " & vbTab & "[idAlmacen] [int] NULL ," &
              " " & vbTab & "[Almacen] [nvarchar] (150) COLLATE Modern_Spanish_CI_AS NULL ," &
              " " & vbTab & "[Activo] [bit] NULL" &
              " ) ON [PRIMARY] ", NEGGeneral.General.tipoAcceso.Informacion)
        End If


        Dim dtSedes As New DataTable
        ' Each row returned by the procedure must carry idEmpSede, IP, BBDDDatos, BBDDSeguridad,
        ' BBDDLocal and Nombre, which are read by name below.
        dtSedes = NegFichas.EjecutarSelect("EXEC PBuscar_Sede", NEGGeneral.General.tipoAcceso.Informacion)

        If dtSedes.Rows.Count > 0 Then

            Dim idSede As Integer
            Dim IP As String
            Dim baseDatosDatos As String
            Dim baseDatosSeguridad As String
            Dim BBDDLocal As Boolean
            Dim nombre As String

            For i As Integer = 0 To dtSedes.Rows.Count - 1

                idSede = CInt(dtSedes.Rows(i)("idEmpSede"))
                IP = dtSedes.Rows(i)("IP").ToString
                baseDatosDatos = dtSedes.Rows(i)("BBDDDatos").ToString
                baseDatosSeguridad = dtSedes.Rows(i)("BBDDSeguridad").ToString
                BBDDLocal = CBool(dtSedes.Rows(i)("BBDDLocal"))
                nombre = dtSedes.Rows(i)("Nombre").ToString

                'existen conexiones?
                Dim resultConex As Boolean
                resultConex = False

                ' For a site marked as local, its warehouses are read through the same NegFichas
                ' access used for TMPSedeAlmacen. Any other site is first probed and then queried
                ' through Remoto with its own IP and databases.
                If BBDDLocal Then


                    Dim dtAlmacen As New DataTable
                    dtAlmacen = NegFichas.EjecutarSelect("SELECT idAlmacen, (isnull(nomAlmacen,'') + ' ' + isnull(descripcion, '')) as desAlmacen FROM Almacen WHERE Activo=1", NEGGeneral.General.tipoAcceso.Informacion)

                    Dim existeAlmacen As Boolean = False

                    If dtAlmacen.Rows.Count > 0 Then

                        Dim idAlmacen As Integer
                        Dim nombreAlmacen As String

                        For x As Integer = 0 To dtAlmacen.Rows.Count - 1

                            idAlmacen = CInt(dtAlmacen.Rows(x)("idAlmacen"))
                            nombreAlmacen = dtAlmacen.Rows(x)("desAlmacen").ToString

                            existeAlmacen = True

                            ' Doubling single quotes keeps a site or warehouse name that contains
                            ' an apostrophe inside the SQL string literal.
                            NegFichas.EjecutarSQL("INSERT INTO TMPSedeAlmacen (Seleccion, idsede, sede, " &
                            "idalmacen, almacen, activo) " &
                        "VALUES(0, " & idSede & ", " &
                                 "'" & nombre.Replace("'", "''") & "', " & idAlmacen & ", '" & nombreAlmacen.Replace("'", "''") & "', " &
                                 "1)", NEGGeneral.General.tipoAcceso.Informacion)

                        Next

                    Else

                        'no existen almacenes creados.
                        NegFichas.EjecutarSQL("INSERT INTO TMPSedeAlmacen (Seleccion, idsede, sede, " &
                            "idalmacen, almacen, activo) " &
                        "VALUES(0, " & idSede & ", " &
                                 "'" & nombre.Replace("'", "''") & "', 0, 'NO HAY ALMACENES DEFINIDOS', 0)", NEGGeneral.General.tipoAcceso.Informacion)
                    End If

                Else

                    'verificar la conexion
                    If conexionSedes(IP, baseDatosDatos, baseDatosSeguridad) Then


                        ' This branch is reached only after conexionSedes has opened and closed a
                        ' connection to the same server and catalog. It runs the same warehouse
                        ' query as the local branch.
                        Dim dtAlmacen As New DataTable
                        Dim conexion As Remoto

                        conexion = New Remoto(IP, baseDatosDatos, baseDatosSeguridad)

                        dtAlmacen = conexion.EjecutarSelect("SELECT idAlmacen, (isnull(nomAlmacen,'') + ' ' + isnull(descripcion,'')) as desAlmacen FROM Almacen WHERE Activo=1", NEGGeneral.General.tipoAcceso.Informacion)

                        Dim existeAlmacen As Boolean = False

                        If dtAlmacen.Rows.Count > 0 Then

                            Dim idAlmacen As Integer
                            Dim nombreAlmacen As String

                            For x As Integer = 0 To dtAlmacen.Rows.Count - 1

                                idAlmacen = CInt(dtAlmacen.Rows(x)("idAlmacen"))
                                nombreAlmacen = dtAlmacen.Rows(x)("desAlmacen").ToString

                                existeAlmacen = True

                                NegFichas.EjecutarSQL("INSERT INTO TMPSedeAlmacen (Seleccion, idsede, sede, " &
                                "idalmacen, almacen, activo) " &
                            "VALUES(0, " & idSede & ", " &
                                     "'" & nombre.Replace("'", "''") & "', " & idAlmacen & ", '" & nombreAlmacen.Replace("'", "''") & "', " &
                                     "1)", NEGGeneral.General.tipoAcceso.Informacion)

                            Next
                        Else

                            'no existen almacenes creados.
                            NegFichas.EjecutarSQL("INSERT INTO TMPSedeAlmacen (Seleccion, idsede, sede, " &
                                "idalmacen, almacen, activo) " &
                            "VALUES(0, " & idSede & ", " &
                                     "'" & nombre.Replace("'", "''") & "', 0, 'NO HAY ALMACENES DEFINIDOS', 0)", NEGGeneral.General.tipoAcceso.Informacion)
                        End If

                    Else

                        'no existen almacenes, no hay conexion.
                        NegFichas.EjecutarSQL("INSERT INTO TMPSedeAlmacen (Seleccion, idsede, sede, " &
                                "idalmacen, almacen, activo) " &
                            "VALUES(0, " & idSede & ", " &
                                     "'" & nombre.Replace("'", "''") & "', 0, 'NO HAY CONEXION', 0)", NEGGeneral.General.tipoAcceso.Informacion)

                    End If

                End If

            Next

            Dim dtTemporal As New DataTable
            ' Reads back everything inserted, so the grid shows all sites in insertion order. The
            ' grid stays unbound if the table has no rows.
            dtTemporal = NegFichas.EjecutarSelect("SELECT * FROM TMPSedeAlmacen", NEGGeneral.General.tipoAcceso.Informacion)

            If dtTemporal.Rows.Count > 0 Then
                Me.GCSedes.DataSource = dtTemporal

                Me.GVSedes.Columns("idclave").Visible = False
                Me.GVSedes.Columns("idSede").Visible = False
                Me.GVSedes.Columns("idAlmacen").Visible = False

            End If



        Else
            ' With no sites, TMPSedeAlmacen is left empty or newly created, and the grid is not
            ' bound.
            MessageBox.Show("No hay sedes creadas. Revise la información en Mantenimiento-Empresa-Sedes.", "No existen sedes", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Reports reachability by opening and immediately closing a connection to the given server and
    ''' catalog. Only a SqlException gives False. Other exceptions, for example from building the
    ''' access object, go up to cargarSedes and then to the load handler.
    ''' </summary>
    Private Function conexionSedes(ByVal IP As String, ByVal BBDD As String, ByVal BS As String) As Boolean
        Dim conex As SqlConnection
        Try
            conex = New SqlConnection
            ' The probe signs in with the program's own database account, as Remoto does.
            Dim acceso As New DATConSQLServer.ConexionSQLSERVER(IP, BBDD, BS)
            With conex
                ' The connection string combines the site's IP and data catalog with the account
                ' details exposed by the ConexionSQLSERVER object built from the same three
                ' values.
                .ConnectionString = "Server = " & IP & "; initial catalog = " & BBDD & "; user id = " & acceso.UsuBBDD & "; password = " & acceso.PassBBDD
            End With
            conex.Open()
            conex.Close()
            Return True
        Catch ex As SqlException
            Return False
        End Try
    End Function

#End Region

#Region "Funciones"
    ''' <summary>
    ''' Empties the five family and type text fields.
    ''' </summary>
    Private Sub LimpiarFamiliaMaterial()
        txtmatanexo_3.Text = ""
        txtmatanexo_18.Text = ""
        mtrfamilia_1.Text = ""
        mtrtipo_1.Text = ""
        subfamilia_1.Text = ""
    End Sub
    ''' <summary>
    ''' Sets the header checkboxes from the flags of one material type. If no MtrTipo row matches,
    ''' the checkboxes keep their current state.
    ''' </summary>
    Private Sub Enlazar_CheckCabecera(ByVal idMtrTipo As Integer)
        'Carga la configuracion de la cabecera cuando cambias de IdMtrTipo

        Dim dtCheckConfig As New DataTable
        Try
            ' The checkboxes are assigned by column position, so text_5 through text_9 take Venta,
            ' Compra, KitVenta, GestionStock and SubProducto in that order. Changing the SELECT
            ' order changes the mapping.
            dtCheckConfig = NGSql.EjecutarSelect(" SELECT Venta, Compra, KitVenta, GestionStock, SubProducto " _
                                                & " FROM  MtrTipo " _
                                                 & " WHERE (idMtrTipo = " & idMtrTipo & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.Informacion)
            If dtCheckConfig.Rows.Count > 0 Then
                ' Clears every CheckBoxEx in the panel first, so boxes in the panel other than the
                ' five set below also end up unchecked.
                LimpiarCheckCabecera()
                ' The Object value is converted to Boolean late-bound. A NULL flag cannot be
                ' converted, so it raises an exception that the Catch reports.
                text_5.Checked = dtCheckConfig.Rows(0)(0)
                text_6.Checked = dtCheckConfig.Rows(0)(1)
                text_7.Checked = dtCheckConfig.Rows(0)(2)
                text_8.Checked = dtCheckConfig.Rows(0)(3)
                text_9.Checked = dtCheckConfig.Rows(0)(4)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Enlazar_CheckCabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub LimpiarCheckCabecera()
        Dim ctrl As Object
        ' Only direct children of Panel2 are visited. A CheckBoxEx nested inside another container
        ' in the panel is not cleared.
        For Each ctrl In SCCabecera.Panel2.Controls ' recorer todos los controles
            If TypeOf ctrl Is CLPCheckBox.CheckBoxEx Then
                ' Checked is set through late binding on an Object variable, which works only
                ' because the type test above has matched CheckBoxEx.
                ctrl.Checked = False
            End If
        Next
    End Sub
#End Region


End Class
