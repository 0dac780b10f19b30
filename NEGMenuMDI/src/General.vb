' Builds a user's menus from a permission table and checks whether a sales or purchase record may
' be deleted before deleting it. CargarDataTable drops the permission table the caller names and
' rebuilds it through a stored procedure. CargarSeguridad or CargarSeguridadNuevo then reads its
' visible top-level rows. For each such row, CargarGrupos fills the NavBar with groups, sub-groups
' and items, and the entry method also adds a Krypton page or a bar check item. The NavBar, table
' name, user id and favourites live in fields, so CargarGrupos, CargarItems and cargarFavoritos
' only work after one of those entry methods has set them. eliminarRelacion asks for confirmation,
' runs a CES* check for downstream documents, cleans project links and serial numbers, then
' deletes the record.
Imports DATConSQLServer
Public Class General
    ''' <summary>
    ''' Connection used for the drop, the stored procedure call and the database name in
    ''' CargarDataTable, and for the drop in EliminarTablaTemporal.
    ''' </summary>
    Private conexion As New DATConSQLServer.ConexionSQLSERVER

    ''' <summary>
    ''' Visible (Ver = 1) rows of the permission table, refilled by each successful CargarDataTable
    ''' and returned by both CargarSeguridad methods. If CargarDataTable fails, it keeps its
    ''' previous contents, which is an empty table on first use.
    ''' </summary>
    Private dtSeguridadCfg As New DataTable
    ''' <summary>
    ''' Whole permission table as last read by CargarSeguridadButonBar; each call replaces it and
    ''' sets a new RowFilter on its DefaultView.
    ''' </summary>
    Private dtSeguridadCargarSeguridadButonBar As DataTable
    ''' <summary>
    ''' Runs most of the selects, updates and deletes in this class; its two tipoAcceso values pick
    ''' the target used by each query.
    ''' </summary>
    Private NGSql As New NEGGeneralAdvGrid.SQL
    ''' <summary>
    ''' Replaced by the caller's control in both CargarSeguridad methods. Until then it is a
    ''' private, empty NavBarControl, so CargarGrupos, CargarItems, cargarFavoritos and
    ''' añadirItemFavoritos act on that control.
    ''' </summary>
    Private NavBar As New DevExpress.XtraNavBar.NavBarControl
    ''' <summary>
    ''' Shared text buffer for CargarSeguridadNuevo and añadirItemFavoritos; CargarSeguridad and
    ''' CargarSubGrupos declare their own local SQL that hides it.
    ''' </summary>
    Private SQL As String
    ''' <summary>
    ''' Top-level rows (idCfgCampoPadre = 0), overwritten by each entry method before its loop.
    ''' </summary>
    Private dtGrupos As New DataTable
    ''' <summary>
    ''' Overwritten by every CargarItems call and only read inside that call's loop.
    ''' </summary>
    Private dtItems As New DataTable
    ''' <summary>
    ''' Favourite field ids of the user. Only CargarSeguridadNuevo fills it; CargarSeguridad leaves
    ''' it as it was, so on a fresh instance cargarFavoritos returns False for every item.
    ''' </summary>
    Private dtFavoritos As New DataTable
    ''' <summary>
    ''' Set only by CargarSeguridadNuevo, where it feeds the favourites query.
    ''' </summary>
    Private idUsuario As Integer
    ''' <summary>
    ''' Permission table name read by CargarSubGrupos and CargarItems; the entry methods must set it
    ''' before the first CargarGrupos call.
    ''' </summary>
    Private NombreTablaTemp As String

    ''' <summary>
    ''' Rebuilds the permission table for idusuario (default 1). For each visible top-level row in
    ''' Orden order, it calls CargarGrupos and adds a KryptonPage to krACargar when the row's type
    ''' is not 9. Errors are shown, not rethrown, and the returned table is whatever CargarDataTable
    ''' left in dtSeguridadCfg.
    ''' </summary>
    Public Function CargarSeguridad(ByVal krACargar As ComponentFactory.Krypton.Navigator.KryptonNavigator, ByVal pNombreTablaTemp As String, ByVal pNavBar As DevExpress.XtraNavBar.NavBarControl, Optional ByVal idusuario As Integer = 1) As DataTable

        Try

            'dtFavoritos vendra de una ventana, con los primeros permisos, de momento a null
            NavBar = pNavBar
            ' Must be stored before CargarGrupos runs, because the sub-group and item queries
            ' build their FROM clause from this field.
            NombreTablaTemp = pNombreTablaTemp
            ' Has to come before the select below, since this call drops and recreates the table
            ' that the select reads.
            CargarDataTable(idusuario, pNombreTablaTemp)

            Dim SQL As String = "SELECT   " & _
                                "	idCfgCampo,  " & _
                                "	NombreInterno,  " & _
                                "	NombreExterno,  " & _
                                "	Icono,  " & _
                                "	idCfgTipoCampo " & _
                                "FROM     " & pNombreTablaTemp & _
                                " WHERE    (idCfgCampoPadre = 0 ) AND      (VER =1)" & _
                                " ORDER BY Orden "

            ' Columns 0, 1 and 2 of this select are idCfgCampo, NombreInterno and NombreExterno;
            ' CargarGrupos reads them by position, so the column order must not change.
            dtGrupos = NGSql.EjecutarSelect(SQL, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
            Dim k As ComponentFactory.Krypton.Navigator.KryptonPage
            NavBar.LayoutChanged()


            ' The NavBar group is created for every row, including type 9; only the page is
            ' conditional.
            For c = 0 To dtGrupos.Rows.Count - 1
                CargarGrupos(dtGrupos.Rows(c))

                ' The type is compared as text, so a DBNull type becomes "" and still gets a page.
                If dtGrupos.Rows(c).Item("idCfgTipoCampo").ToString <> "9" Then
                    'Creamos el bototn invisible para que el Ribbon se mantenga abierto
                    k = New ComponentFactory.Krypton.Navigator.KryptonPage
                    k.Text = dtGrupos.Rows(c).Item("NombreExterno").ToString
                    k.TextTitle = dtGrupos.Rows(c).Item("NombreExterno").ToString
                    k.TextDescription = dtGrupos.Rows(c).Item("NombreExterno").ToString
                    k.Name = dtGrupos.Rows(c).Item("NombreInterno").ToString
                    ' Packs type and id as "type|id"; for example, type 3 and id 120 give "3|120",
                    ' so both can be recovered by splitting on "|".
                    k.Tag = dtGrupos.Rows(c).Item("idCfgTipoCampo").ToString & "|" & dtGrupos.Rows(c).Item("idCfgCampo").ToString
                    k.Visible = True
                    krACargar.Pages.Add(k)
                End If
            Next


        Catch ex As Exception
            ' An exception stops the loop; groups and pages added before it stay in place.
            MessageBox.Show(ex.Message, "CargarSeguridad", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' Reached after an error too, so callers get dtSeguridadCfg even when the menu is
        ' incomplete.
        Return dtSeguridadCfg

    End Function
    ''' <summary>
    ''' Does the same work as CargarSeguridad but adds BarCheckItems to barraMenus. It also loads
    ''' the user's favourites first, so that CargarItems can link favourite items into a Favoritos
    ''' group while the menu is built.
    ''' </summary>
    Public Function CargarSeguridadNuevo(ByVal BarManager1 As DevExpress.XtraBars.BarManager, ByVal barraMenus As DevExpress.XtraBars.Bar, ByVal pNombreTablaTemp As String, ByVal pNavBar As DevExpress.XtraNavBar.NavBarControl, Optional ByVal pidusuario As Integer = 1) As DataTable

        Try
            'dtFavoritos vendra de una ventana, con los primeros permisos, de momento a null
            NavBar = pNavBar
            NombreTablaTemp = pNombreTablaTemp
            ' The only place idUsuario is assigned; the favourites query just below reads it.
            idUsuario = pidusuario

            CargarDataTable(pidusuario, pNombreTablaTemp)
            Dim k As DevExpress.XtraBars.BarCheckItem

            ' The inner join keeps only favourites whose idCfgCampo still exists in CfgCampo.
            SQL = " SELECT CfgCampo.idCfgCampo " & _
                  " FROM  Favoritos INNER JOIN        CfgCampo ON Favoritos.idCfgCampo = CfgCampo.idCfgCampo " & _
                  " WHERE Favoritos.idCfgUsuario =" & idUsuario

            ' Must be loaded before the loop, because CargarItems calls cargarFavoritos, which
            ' filters this table.
            dtFavoritos = NGSql.EjecutarSelect(SQL, NEGGeneralAdvGrid.Grid.tipoAcceso.Produccion)


            SQL = " SELECT   " & _
                  "	idCfgCampo,  " & _
                  "	NombreInterno,  " & _
                  "	NombreExterno,  " & _
                  "	Icono,  " & _
                  "	idCfgTipoCampo " & _
                  " FROM " & pNombreTablaTemp & _
                  "  WHERE (idCfgCampoPadre = 0 ) " & _
                  "       AND (VER =1) " & _
                  " ORDER BY Orden "


            ' Same top-level select as CargarSeguridad; CargarGrupos relies on the column
            ' positions 0 to 2.
            dtGrupos = NGSql.EjecutarSelect(SQL, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
            NavBar.LayoutChanged()


            ' As in CargarSeguridad, every row gets a NavBar group and only rows whose type is not
            ' 9 get a bar item.
            For c = 0 To dtGrupos.Rows.Count - 1

                CargarGrupos(dtGrupos.Rows(c))

                If dtGrupos.Rows(c).Item("idCfgTipoCampo").ToString <> "9" Then
                    ' A new check item for each qualifying row, registered with BarManager1 before
                    ' being linked into barraMenus.
                    k = New DevExpress.XtraBars.BarCheckItem

                    k.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Default
                    ' Caption, Id and Name are assigned straight from the row's objects, so they
                    ' rely on implicit conversion; a DBNull here throws and ends the load through
                    ' the Catch.
                    k.Caption = dtGrupos.Rows(c).Item("NombreExterno")
                    k.CategoryGuid = New System.Guid("5b85f375-765f-4883-9549-b7950e34db90")
                    ' The bar item Id is the configuration id, e.g. a row with idCfgCampo 120
                    ' becomes item Id 120.
                    k.Id = dtGrupos.Rows(c).Item("idCfgCampo")
                    k.Name = dtGrupos.Rows(c).Item("NombreInterno")
                    ' Same "type|id" Tag format as the Krypton pages, so code reading either kind
                    ' of menu entry can split it the same way.
                    k.Tag = dtGrupos.Rows(c).Item("idCfgTipoCampo").ToString & "|" & dtGrupos.Rows(c).Item("idCfgCampo").ToString
                    BarManager1.Items.Add(k)
                    ' The True argument makes each link begin a new group in the bar.
                    barraMenus.ItemLinks.Add(k, True)
                    ' All items share GroupIndex 1, so checking one unchecks the others;
                    ' AllowAllUp lets the user leave none of them checked.
                    k.AllowAllUp = True

                    k.GroupIndex = 1

                    ' Called once per added item inside the loop, not once after it.
                    BarManager1.ForceInitialize()

                End If
            Next


        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarSeguridad", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' Returned even if the Catch ran, matching CargarSeguridad.
        Return dtSeguridadCfg

    End Function

    ''' <summary>
    ''' Reads the whole permission table pNomTablaTemp and keeps the visible level-2 children of
    ''' idBoton in Orden order. It turns each child into a large-icon Janus item in a group keyed
    ''' and titled NombreGrupo. On an error it shows a message and reaches End Function, so the
    ''' caller gets Nothing.
    ''' </summary>
    Public Function CargarSeguridadButonBar(ByVal idBoton As Long, ByVal NombreGrupo As String, ByVal pNomTablaTemp As String, Optional ByVal idGrupo As Integer = 0) As Janus.Windows.ButtonBar.ButtonBarGroup

        ' A local connection is used here instead of the conexion field.
        Dim conCargar As New DATConSQLServer.ConexionSQLSERVER
        Dim buttonbargroupsegbutonbar As New Janus.Windows.ButtonBar.ButtonBarGroup

        Try
            ' Loads every row so the filtering below happens in memory on the DefaultView.
            dtSeguridadCargarSeguridadButonBar = conCargar.CargarDataTable("SELECT * FROM " & pNomTablaTemp & " ORDER BY ORDEN ASC", ConexionSQLSERVER.tipoConsulta.Texto, ConexionSQLSERVER.tipoAcceso.Normal)

            Dim DV As DataView

            DV = dtSeguridadCargarSeguridadButonBar.DefaultView
            ' For example, idBoton 15 gives "(idCfgCampoPadre= 15) AND (Nivel = 2) AND Ver=1".
            DV.RowFilter = "(idCfgCampoPadre= " & idBoton & ") AND (Nivel = 2) AND Ver=1"
            DV.Sort = "ORDEN ASC"

            Dim I As Integer

            ' The group starts empty and items are added in view order, so Items.Item(I) is always
            ' the item just added for DV.Item(I).
            For I = 0 To DV.Count - 1

                buttonbargroupsegbutonbar.Items.Add(DV.Item(I)("NombreExterno").ToString)
                buttonbargroupsegbutonbar.Items.Item(I).Key = DV.Item(I)("NombreInterno").ToString

                buttonbargroupsegbutonbar.Items.Item(I).Tag = DV.Item(I)("NombreInterno")

                ' Only the last three characters are tested, so "ico" loads an Icon and anything
                ' else goes through Image.FromFile. Icono is appended to the application folder
                ' with no separator, so stored values need their own leading one.
                If Right((My.Application.Info.DirectoryPath.ToString & DV.Item(I)("Icono")).ToString, 3) = "ico" Then
                    buttonbargroupsegbutonbar.Items.Item(I).Icon = New System.Drawing.Icon((My.Application.Info.DirectoryPath.ToString & DV.Item(I)("Icono")).ToString)
                Else
                    buttonbargroupsegbutonbar.Items.Item(I).Image = System.Drawing.Image.FromFile((My.Application.Info.DirectoryPath.ToString & DV.Item(I)("Icono")).ToString)
                End If
                ' TagString keeps the full icon path built from the application folder and Icono.
                buttonbargroupsegbutonbar.Items.Item(I).TagString = My.Application.Info.DirectoryPath.ToString & DV.Item(I)("Icono").ToString
                ' Each item gets its own Tahoma 8 bold Font instance.
                buttonbargroupsegbutonbar.Items.Item(I).FormatStyle.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Next

            ' Group properties are set only after all items loaded; an exception in the loop skips
            ' them and the Return.
            buttonbargroupsegbutonbar.View = Janus.Windows.ButtonBar.ButtonBarView.LargeIcons
            buttonbargroupsegbutonbar.Key = NombreGrupo
            buttonbargroupsegbutonbar.Text = NombreGrupo

            buttonbargroupsegbutonbar.Visible = True

            Return buttonbargroupsegbutonbar

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarSeguridadButonBar", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Function

    ''' <summary>
    ''' Builds a group of the user's FormulariosAbiertos rows. A row whose icon file is missing is
    ''' removed from the group and deleted from the table, so it does not show up on later calls.
    ''' Any other error returns the group emptied, with no message.
    ''' </summary>
    Public Function CargarMenuVerticalVentanas(ByVal NombreGrupo As String, ByVal idUsuario As Integer) As Janus.Windows.ButtonBar.ButtonBarGroup
        Dim dtd As New DataTable
        Dim cargardtd As New DATConSQLServer.ConexionSQLSERVER
        Dim butonbargro As New Janus.Windows.ButtonBar.ButtonBarGroup
        Dim Sql As String
        Try


            ' All columns are read; the loop uses CaptionBoton, KeyBoton, idFormulariosAbiertos
            ' and Icono.
            Sql = "SELECT FormulariosAbiertos.* FROM FormulariosAbiertos WHERE idCfgUsuario=" & idUsuario & ""

            dtd = cargardtd.CargarDataTable(Sql, DATConSQLServer.ConexionSQLSERVER.tipoConsulta.Texto, DATConSQLServer.ConexionSQLSERVER.tipoAcceso.Produccion)

            Dim I As Integer
            For I = 0 To dtd.Rows.Count - 1
                Dim posicion As Integer = butonbargro.Items.Count

                Try
                    butonbargro.Items.Add(dtd.Rows(I).Item("CaptionBoton").ToString)
                    butonbargro.Items.Item(posicion).Key = dtd.Rows(I).Item("KeyBoton").ToString
                    butonbargro.Items.Item(posicion).Tag = dtd.Rows(I).Item("idFormulariosAbiertos")

                    ' Prefixing the application folder does not change the last three characters,
                    ' and the file is opened from Icono as stored, unlike CargarSeguridadButonBar.
                    If Right((My.Application.Info.DirectoryPath.ToString & dtd.Rows(I).Item("Icono")).ToString, 3) = "ico" Then
                        butonbargro.Items.Item(posicion).Icon = New System.Drawing.Icon(dtd.Rows(I).Item("Icono").ToString)
                    Else
                        butonbargro.Items.Item(posicion).Image = System.Drawing.Image.FromFile(dtd.Rows(I).Item("Icono").ToString)

                    End If

                    ' Here TagString holds Icono unchanged, not a path joined to the application
                    ' folder.
                    butonbargro.Items.Item(posicion).TagString = dtd.Rows(I).Item("Icono").ToString
                    butonbargro.Items.Item(posicion).FormatStyle.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                Catch ex As System.IO.FileNotFoundException
                    butonbargro.Items.RemoveAt(posicion)
                    'Borramos la entrada de la lista
                    Sql = "DELETE FROM FormulariosAbiertos  WHERE idFormulariosAbiertos=" & dtd.Rows(I).Item("idFormulariosAbiertos") & ""

                    ' Deleting the database row does not affect dtd, which was already read into
                    ' memory, so the loop carries on with the next row.
                    cargardtd.EjecutarSQL(Sql, DATConSQLServer.ConexionSQLSERVER.tipoAcceso.Produccion)
                End Try


            Next
            ' These settings are skipped when the outer Catch runs, so an emptied group comes back
            ' without Key, Text or Visible set.
            butonbargro.View = Janus.Windows.ButtonBar.ButtonBarView.LargeIcons
            butonbargro.Key = NombreGrupo
            butonbargro.Text = NombreGrupo
            butonbargro.Visible = True
            Return butonbargro
        Catch ex As Exception
            ' Items added before the failure are cleared, so callers never get a partial list.
            butonbargro.Items.Clear()
            Return butonbargro
        End Try
    End Function


    ''' <summary>
    ''' Three steps in a fixed order: drop any existing user table with the given name under DBO,
    ''' have pControlUsuario recreate it for idUsuario, then read its Ver = 1 rows into
    ''' dtSeguridadCfg. The procedure gets the name qualified with conexion.DevBaseDatos and DBO.
    ''' Errors are shown and dtSeguridadCfg keeps its previous contents.
    ''' </summary>
    Public Sub CargarDataTable(ByVal idUsuario As Integer, ByVal pNombreTablaTemp As String)
        Try

            'Comprobamos si existe una tabla temp y si existe la borramos
            conexion.EjecutarSQL("IF EXISTS (	SELECT * FROM DBO.SYSOBJECTS  		WHERE ID = OBJECT_ID(N'[DBO].[" & pNombreTablaTemp & "]')  		AND OBJECTPROPERTY(ID, N'ISUSERTABLE') = 1) DROP TABLE [DBO].[" & pNombreTablaTemp & "] ", DATConSQLServer.ConexionSQLSERVER.tipoAcceso.Normal)

            'Creamos una tabla temporal con todos los permisos del usuario
            conexion.EjecutarSQL("EXEC pControlUsuario '" & conexion.DevBaseDatos & ".DBO." & pNombreTablaTemp & "'," & idUsuario & "", DATConSQLServer.ConexionSQLSERVER.tipoAcceso.Produccion)

            Dim c As DATConSQLServer.ConexionSQLSERVER

            c = New DATConSQLServer.ConexionSQLSERVER
            ' Uses a fresh connection for the read, and the same Ver = 1 filter that the menu
            ' queries apply.
            dtSeguridadCfg = c.CargarDataTable("SELECT * FROM " & pNombreTablaTemp & " WHERE Ver = 1 ", DATConSQLServer.ConexionSQLSERVER.tipoConsulta.Texto, DATConSQLServer.ConexionSQLSERVER.tipoAcceso.Normal)
        Catch ex As Exception
            MessageBox.Show(ex.Message & ": " & ex.Source, "NEGMENUMdi.CargarDataTable", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Drops the named table without checking that it exists; if the drop fails, the error is only
    ''' shown in a message box.
    ''' </summary>
    Public Sub EliminarTablaTemporal(ByVal pNombreTabla As String)
        Try
            ' The name is wrapped in brackets but not schema-qualified, unlike the drop in
            ' CargarDataTable.
            Dim SQL As String = " DROP TABLE [" & pNombreTabla & "]"
            conexion.EjecutarSQL(SQL, ConexionSQLSERVER.tipoAcceso.Normal)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EliminarTablaTemporal", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#Region "Elementos de control para la carga de seguridad de los grupos, subgrupos , e items"

    ''' <summary>
    ''' Adds one hidden NavBar group for a top-level row and fills it. Positions 0, 1 and 2 must be
    ''' idCfgCampo, NombreInterno and NombreExterno, as in every select that feeds it. Nothing in
    ''' this class sets the groups visible.
    ''' </summary>
    Private Sub CargarGrupos(ByVal GrupoActual As DataRow)
        Dim Grupo As New DevExpress.XtraNavBar.NavBarGroup
        ' The Tag holds the configuration id as text; CargarItems later receives the same value as
        ' its parent id.
        Grupo.Tag = GrupoActual.Item(0).ToString
        Grupo.Name = GrupoActual.Item(1).ToString
        Grupo.Caption = GrupoActual.Item(2).ToString
        Grupo.Visible = False
        Grupo.TopVisibleLinkIndex = 0
        NavBar.Groups.Add(Grupo)
        ' The group is fetched again by Name, so NombreInterno is expected to be unique across all
        ' groups in the NavBar.
        NavBar.Groups.Item(Grupo.Name).GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.SmallIconsList
        ' A type 8 row gets sub-groups built from its type-9 children instead of direct items; any
        ' other type gets its visible children as items. The ElseIf covers exactly the remaining
        ' case.
        If GrupoActual.Item("idCfgTipoCampo") <> "8" Then
            CargarItems(GrupoActual.Item(0).ToString, Grupo.Name)
        ElseIf GrupoActual.Item("idCfgTipoCampo") = "8" Then
            CargarSubGrupos(GrupoActual)
        End If
    End Sub

    ''' <summary>
    ''' Turns each visible type-9 child of a type-8 row into its own hidden group. These groups are
    ''' added next to the parent in NavBar.Groups, not nested, and each is filled by CargarItems.
    ''' </summary>
    Private Sub CargarSubGrupos(ByVal GrupoActual As DataRow)
        Dim SQL As String
        ' Columns 0 to 2 again follow the order that the positional reads below rely on.
        SQL = "SELECT   " & _
              "	idCfgCampo,  " & _
              "	NombreInterno,  " & _
              "	NombreExterno,  " & _
              "	Icono,  " & _
              "	idCfgTipoCampo " & _
              "FROM     " & NombreTablaTemp & " " & _
              "WHERE    (idCfgCampoPadre = " & GrupoActual.Item("idCfgCampo") & "  " & _
              "AND      idCfgTipoCampo = 9)  " & _
              "AND      (VER =1) " & _
              "ORDER BY Orden "

        Dim dtGruposSecundarios As New DataTable
        dtGruposSecundarios = NGSql.EjecutarSelect(SQL, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)

        For C = 0 To dtGruposSecundarios.Rows.Count - 1
            Dim Grupo As New DevExpress.XtraNavBar.NavBarGroup
            Grupo.Tag = dtGruposSecundarios.Rows(C).Item(0).ToString
            Grupo.Name = dtGruposSecundarios.Rows(C).Item(1).ToString
            Grupo.Caption = dtGruposSecundarios.Rows(C).Item(2).ToString
            Grupo.Visible = False
            Grupo.TopVisibleLinkIndex = 0
            NavBar.Groups.Add(Grupo)
            NavBar.Groups.Item(Grupo.Name).GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.SmallIconsList

            ' The sub-group's id text is passed to CargarItems' Integer parameter and converted
            ' implicitly.
            CargarItems(dtGruposSecundarios.Rows(C).Item(0).ToString, dtGruposSecundarios.Rows(C).Item(1).ToString)
        Next
    End Sub

    ''' <summary>
    ''' Adds every visible child of idCampoPadre, whatever its type, to the group named NombreGrupo,
    ''' in Orden order. An item whose field is a favourite also gets a link in the Favoritos group.
    ''' There is no Try here, so any failure goes up to the entry method's Catch and ends the whole
    ''' menu load.
    ''' </summary>
    Private Sub CargarItems(ByVal idCampoPadre As Integer, ByVal NombreGrupo As String)
        Dim SQL As String

        ' Column positions 0 to 2 again match the positional reads; Icono is read by name.
        SQL = "SELECT     idCfgCampo, NombreInterno, NombreExterno, Icono, Orden , idCfgTipoCampo " & _
              "FROM         " & NombreTablaTemp & " " & _
              "WHERE     (idCfgCampoPadre = " & idCampoPadre & ") " & _
              "AND      (VER =1) " & _
              "ORDER BY Orden "

        ' Overwrites the dtItems field on every call; each call only uses it inside its own loop.
        dtItems = NGSql.EjecutarSelect(SQL, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)

        For C = 0 To dtItems.Rows.Count - 1
            Dim Item As New DevExpress.XtraNavBar.NavBarItem
            Item.Name = dtItems.Rows(C).Item(1).ToString
            Item.Tag = dtItems.Rows(C).Item(0).ToString
            Item.Caption = dtItems.Rows(C).Item(2).ToString
            ' A missing or unreadable icon file throws here and stops the load, because nothing in
            ' this chain catches it before the entry method.
            Item.LargeImage = System.Drawing.Image.FromFile((My.Application.Info.DirectoryPath.ToString & dtItems.Rows(C).Item("Icono")).ToString)
            ' The group is found by name, so NombreGrupo must be the Name given to a group already
            ' added.
            NavBar.Groups.Item(NombreGrupo).ItemLinks.Add(Item)

            If cargarFavoritos(dtItems.Rows(C).Item(0)) = True Then
                ' This relies on cargarFavoritos having added a group named Favoritos when it
                ' returned True. The same NavBarItem gets a second link, so it shows both in its
                ' own group and in Favoritos.
                NavBar.Groups.Item("Favoritos").ItemLinks.Add(Item)
            End If


        Next


    End Sub

#End Region

#Region "Elementos para cargar seguridad de favoritos"

    ''' <summary>
    ''' Deletes pTabla row pidTabla after a Yes/No prompt and a downstream-reference check. Tables
    ''' with a sales or purchase workflow first get the optional cascade, then the project-link
    ''' cleanup, and ALVENTA also gets serial-number cleanup. The result is True only when the user
    ''' says Yes, the check passes and the final delete does not throw.
    ''' </summary>
    Public Function eliminarRelacion(ByVal pTabla As String, ByVal pidTabla As Integer, ByVal pborrarVentasCascada As Boolean, ByVal pborrarComprasCascada As Boolean) As Boolean
        Dim GeneralNEG As New NEGGeneral.General
        Dim eliminado As Boolean = False

        Try
            Dim Rceliminar As Integer
            ' Answering No skips everything and returns the initial False.
            Rceliminar = MessageBox.Show("Se va a eliminar el registro permanentemente, ¿ Desea continuar ? ", "Eliminar registro", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If Rceliminar = DialogResult.Yes Then

                ' The name is upper-cased, so "AlVenta" and "ALVENTA" both match the cases here
                ' and in ComprobarEstadioSuperior.
                Dim ok As Boolean = ComprobarEstadioSuperior(pTabla.ToUpper, pidTabla)
                If ok Then
                    Select Case pTabla.ToUpper
                        ' GSTCOBRO has no CES check (ComprobarEstadioSuperior returns True for it)
                        ' but still gets the sales cascade.
                        Case "PEDVENTA", "ALVENTA", "FAVENTA", "GSTCOBRO"
                            Try
                                If pborrarVentasCascada = True Then
                                    'Eliminamos las relaciones o el estado del Pedido, albaran o Factura de Venta
                                    Dim NEGCircuito As New NEGCircuitoVentasEstados.General
                                    NEGCircuito.borrado(pidTabla, pTabla)
                                End If

                                ' Runs whether or not the cascade flag is set.
                                GestionarAsociacionesAProyecto(pidTabla, pTabla)

                                ' Only sales delivery notes have their serial numbers reset before
                                ' deletion.
                                If pTabla.ToUpper = "ALVENTA" Then
                                    GestionarNSeries(pidTabla, pTabla)
                                End If


                            Catch ex As Exception
                                ' A failure in these sales steps is only shown; control falls
                                ' through and the record is still deleted.
                                MessageBox.Show(ex.Message, "eliminarEstadosVenta", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            End Try
                        ' As with sales, errors in the purchase steps are shown and deletion still
                        ' goes ahead.
                        Case "ALCOMPRACAB", "FACOMPRA", "GSTPAGO"
                            Try
                                If pborrarComprasCascada = True Then
                                    'Eliminamos las relaciones del Albaran de Compra
                                    Dim NEGCircuito As New NEGCircuitoComprasEstados.General
                                    NEGCircuito.borrado(pidTabla, pTabla)
                                End If

                                GestionarAsociacionesAProyecto(pidTabla, pTabla)

                            Catch ex As Exception
                                MessageBox.Show(ex.Message, "eliminarEstadosCompra", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            End Try
                        ' These tables get the project cleanup only, with no workflow cascade and
                        ' no inner Try, so an error here goes to the outer Catch and returns
                        ' False.
                        Case "PRESUPUESTO", "PRYGESTION", "PEDCOMPRA"
                            GestionarAsociacionesAProyecto(pidTabla, pTabla)

                    End Select
                    'Eliminamos el registro
                    GeneralNEG.EliminarRelacion(pTabla, pidTabla, -1)
                    eliminado = True
                Else
                    eliminado = False
                End If

            End If
            ' False when the user answered No or a CES check refused.
            Return eliminado
        Catch ex As Exception
            ' Errors from the check, the delete or the project cleanup of non-workflow tables end
            ' here with False.
            MessageBox.Show(ex.Message, "eliminarRelacion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End Try


    End Function

    ''' <summary>
    ''' Counts sales serial-number rows with CANTIDAD = 1 for each serial on purchase line pidTabla.
    ''' If any exist, it lists their NSerie values, shows them and returns False; otherwise it
    ''' returns True. For example, two sold serials give Total 2 and two bullet lines. The return
    ''' type is not declared, so the Boolean comes back as Object.
    ''' </summary>
    Private Function GestionarNSeriesCompra(ByVal pidTabla As Integer, ByVal pTabla As String)
        Dim Total As Integer = 0
        Dim DtMaterialNserie As New DataTable
        Dim DtVentas As New DataTable
        Dim DtResultados As New DataTable
        ' DtResultados gets a column but no rows are ever added to it.
        DtResultados.Columns.Add("idMatNserie")
        Dim Cadena, Cadena1 As String

        Cadena = "Los NSerie asignados a alguna de las líneas del albarán de compra que desea eliminar, están asociados a procesos de venta. " & vbCrLf & "Compruebe la trazabilidad de los siguientes NSerie: " & vbCrLf & vbCrLf

        ' Filters AlCompraLinNSerie by idAlCompraLin, so pidTabla is used here as a line id.
        DtMaterialNserie = NGSql.EjecutarSelect("SELECT idMatNserie FROM AlCompraLinNSerie WHERE (idAlCompraLin =" & pidTabla & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)

        If DtMaterialNserie.Rows.Count > 0 Then
            For C = 0 To DtMaterialNserie.Rows.Count - 1
                Dim idMatnSerie As Integer = DtMaterialNserie.Rows(C).Item("IDMATNSERIE")
                ' Each serial needs its own query; CANTIDAD = 1 restricts the rows to sales lines
                ' where the serial is still counted.
                DtVentas = NGSql.EjecutarSelect("SELECT * FROM ALVENTALINNSERIE LEFT OUTER JOIN MATNSERIE ON ALVENTALINNSERIE.IDMATNSERIE=MATNSERIE.IDMATNSERIE WHERE CANTIDAD=1 AND IDMATNSERIE=" & idMatnSerie, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
                If DtVentas.Rows.Count > 0 Then
                    Total = Total + DtVentas.Rows.Count
                    For I = 0 To DtVentas.Rows.Count - 1
                        Cadena1 = Cadena1 & " · " & DtVentas.Rows(I).Item("NSerie").ToString & vbCrLf
                    Next
                End If

            Next
        End If

        ' Cadena1 starts as Nothing, and VB concatenation treats that as an empty string, so the
        ' first bullet is added cleanly.
        If Total > 0 Then
            MessageBox.Show(Cadena & Cadena1, "Operación Cancelada", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Else
            Return True
        End If

    End Function
    ''' <summary>
    ''' For every line of sales delivery note pidTabla, sets CANTIDAD from 1 to 0 on its
    ''' serial-number rows, which is what GestionarNSeriesCompra's CANTIDAD = 1 test looks for.
    ''' Errors stop the loop with a warning, and earlier lines stay updated.
    ''' </summary>
    Public Sub GestionarNSeries(ByVal pidTabla As Integer, ByVal pTabla As String)
        Dim DtLineas As New DataTable
        Try
            DtLineas = NGSql.EjecutarSelect("SELECT * FROM ALVENTALIN WHERE IDALVENTA=" & pidTabla, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
            Dim idLinea As Integer
            If DtLineas.Rows.Count > 0 Then
                For C = 0 To DtLineas.Rows.Count - 1
                    idLinea = DtLineas.Rows(C).Item("idAlVentaLin")

                    Dim dt As New DataTable
                    ' This select only decides whether to run the update; the update's WHERE
                    ' clause applies the same filter.
                    dt = NGSql.EjecutarSelect("SELECT * FROM ALVENTALINNSERIE WHERE IDALVENTALIN=" & idLinea & " AND CANTIDAD=1 ", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)

                    If dt.Rows.Count > 0 Then
                        NGSql.EjecutarSQL("UPDATE ALVENTALINNSERIE SET CANTIDAD=0 WHERE IDALVENTALIN=" & idLinea & " AND CANTIDAD=1 ", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
                    End If

                Next
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "GestionarNSeries", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub

    ''' <summary>
    ''' Picks the downstream check for tables in the document chain. Tables without a check, and any
    ''' exception, return True, so deletion goes ahead when the check cannot run.
    ''' </summary>
    Private Function ComprobarEstadioSuperior(ByVal Tabla As String, ByVal idTabla As Integer) As Boolean
        Try

            Select Case Tabla
                Case "PRESUPUESTO"
                    Return CESPresupuesto(idTabla)
                Case "PEDVENTA"
                    Return CESPedVenta(idTabla)
                Case "ALVENTA"
                    Return CESAlVenta(idTabla)
                Case "FAVENTA"
                    Return CESFaVenta(idTabla)
                Case "PEDCOMPRA"
                    Return CESPedCompra(idTabla)
                Case "ALCOMPRACAB"
                    Return CESAlCompra(idTabla)
                Case "FACOMPRA"
                    Return CESFaCompra(idTabla)
                ' GSTCOBRO, GSTPAGO and PRYGESTION end up here.
                Case Else
                    'Si la tabla es diferente a las que tienen estado, continuamos eliminando
                    Return True
            End Select
        Catch ex As Exception
            ' Returning True on error lets eliminarRelacion delete without the check.
            MessageBox.Show(ex.Message, "ComprobarEstadioSuperior", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return True
        End Try

    End Function

    ''' <summary>
    ''' Blocks deleting a quote while any of its lines is referenced by a sales order line. Each
    ''' referencing line is listed as "NumOficial - ID Linea" and the user sees them all at once;
    ''' every CES* function below follows this pattern, and an exception lets deletion go ahead.
    ''' </summary>
    Private Function CESPresupuesto(ByVal idTabla As Integer) As Boolean
        Dim DtLineas As New DataTable
        Dim DtLineasPedVenta As New DataTable
        Try
            DtLineas = NGSql.EjecutarSelect("SELECT * FROM PRELINEA WHERE IDPRESUPUESTO=" & idTabla, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
            If DtLineas.Rows.Count > 0 Then
                Dim AlBerror As String
                Dim Contador As Integer = 0
                For C = 0 To DtLineas.Rows.Count - 1
                    Dim idPreLinea As Integer = DtLineas.Rows(C).Item("idPreLinea")
                    ' The left join brings in the order header's NumOficial for the message.
                    DtLineasPedVenta = NGSql.EjecutarSelect("SELECT * FROM PEDVENTALINEA LEFT OUTER JOIN PEDVENTA ON PEDVENTALINEA.IDPEDVENTA=PEDVENTA.IDPEDVENTA WHERE IDPRELINEA=" & idPreLinea, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
                    If DtLineasPedVenta.Rows.Count > 0 Then
                        For I = 0 To DtLineasPedVenta.Rows.Count - 1
                            ' Contador counts referencing lines, not lines of the quote; for
                            ' example, one quote line used by two orders adds 2.
                            AlBerror = AlBerror & "    - " & DtLineasPedVenta.Rows(I).Item("NumOficial") & " - ID Linea: " & DtLineasPedVenta.Rows(I).Item("idPedVentaLinea") & vbCrLf
                            Contador = Contador + 1
                        Next
                    End If
                Next
                ' Any count above zero blocks deletion; zero lines or zero references both give
                ' True.
                If Contador > 0 Then
                    MessageBox.Show("El Presupuesto seleccionado, tiene alguna línea asociada a el siguiente pedido:" & vbCrLf & vbCrLf & AlBerror & vbCrLf & "Elimine el pedido de venta, para poder eliminar el presupuesto.", "Eliminar - Operación Cancelada", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return False
                Else
                    Return True
                End If
            Else
                Return True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CESPresupuesto", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' Any exception returns True, which lets the deletion continue.
            Return True
        End Try

    End Function
    ''' <summary>
    ''' For each sales order line, counts both sales delivery note lines and purchase order lines
    ''' that reference it; either kind blocks deletion and both appear in one list marked A.V. or
    ''' P.C.
    ''' </summary>
    Private Function CESPedVenta(ByVal idTabla As Integer) As Boolean
        Dim DtLineas As New DataTable
        Dim DtLineasAlVenta As New DataTable
        Try
            DtLineas = NGSql.EjecutarSelect("SELECT * FROM PEDVENTALINEA WHERE IDPEDVENTA=" & idTabla, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
            If DtLineas.Rows.Count > 0 Then
                Dim AlBerror As String
                Dim Contador As Integer = 0
                For C = 0 To DtLineas.Rows.Count - 1
                    Dim idPedVentaLinea As Integer = DtLineas.Rows(C).Item("idPedVentaLinea")
                    ' First downstream kind: sales delivery note lines, joined to their header for
                    ' NumOficial.
                    DtLineasAlVenta = NGSql.EjecutarSelect("SELECT * FROM ALVENTALIN LEFT OUTER JOIN ALVENTA ON ALVENTALIN.IDALVENTA=ALVENTA.IDALVENTA WHERE IDPEDVENTALINEA=" & idPedVentaLinea, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
                    If DtLineasAlVenta.Rows.Count > 0 Then
                        For I = 0 To DtLineasAlVenta.Rows.Count - 1
                            AlBerror = AlBerror & "   A.V.: - " & DtLineasAlVenta.Rows(I).Item("NumOficial") & " - ID Linea: " & DtLineasAlVenta.Rows(I).Item("idAlVentaLin") & vbCrLf
                            Contador = Contador + 1
                        Next
                    End If
                    Dim DtLineasPedCompra As New DataTable
                    ' Second downstream kind, checked for the same order line within the same
                    ' pass.
                    DtLineasPedCompra = NGSql.EjecutarSelect("SELECT * FROM PEDCOMPRALINEA LEFT OUTER JOIN PEDCOMPRA ON PEDCOMPRALINEA.IDPEDCOMPRA=PEDCOMPRA.IDPEDCOMPRA WHERE IDPEDVENTALINEA=" & idPedVentaLinea, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
                    If DtLineasPedCompra.Rows.Count > 0 Then
                        For I = 0 To DtLineasPedCompra.Rows.Count - 1
                            AlBerror = AlBerror & "   P.C.: - " & DtLineasPedCompra.Rows(I).Item("NumOficial") & " - ID Linea: " & DtLineasPedCompra.Rows(I).Item("idPedCompraLinea") & vbCrLf
                            Contador = Contador + 1
                        Next
                    End If
                Next
                ' Zero lines or zero references give True; the message lists both kinds together.
                If Contador > 0 Then
                    MessageBox.Show("El pedido de venta seleccionado, tiene alguna línea asociada a el siguiente albarán de venta / pedido de compra:" & vbCrLf & vbCrLf & AlBerror & vbCrLf & "Elimine el albarán de venta, para poder eliminar el pedido de venta.", "Eliminar - Operación Cancelada", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return False
                Else
                    Return True
                End If
            Else
                Return True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CESPedVenta", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return True
        End Try
    End Function
    ''' <summary>
    ''' Blocks deleting a sales delivery note while any of its lines appears on a sales invoice
    ''' line.
    ''' </summary>
    Private Function CESAlVenta(ByVal idTabla As Integer) As Boolean
        Dim DtLineas As New DataTable
        Dim DtLineasFaVenta As New DataTable
        Try
            DtLineas = NGSql.EjecutarSelect("SELECT * FROM ALVENTALIN WHERE IDALVENTA=" & idTabla, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
            If DtLineas.Rows.Count > 0 Then
                Dim AlBerror As String
                Dim Contador As Integer = 0
                For C = 0 To DtLineas.Rows.Count - 1
                    Dim idAlVentaLinea As Integer = DtLineas.Rows(C).Item("idAlVentaLin")
                    ' The left join brings in the invoice header's NumOficial for the message.
                    DtLineasFaVenta = NGSql.EjecutarSelect("SELECT * FROM FAVENTALIN LEFT OUTER JOIN FAVENTA ON FAVENTALIN.IDFAVENTA=FAVENTA.IDFAVENTA WHERE IDALVENTALIN=" & idAlVentaLinea, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
                    If DtLineasFaVenta.Rows.Count > 0 Then
                        For I = 0 To DtLineasFaVenta.Rows.Count - 1
                            AlBerror = AlBerror & "    - " & DtLineasFaVenta.Rows(I).Item("NumOficial") & " - ID Linea: " & DtLineasFaVenta.Rows(I).Item("idFaVentaLin") & vbCrLf
                            Contador = Contador + 1
                        Next
                    End If
                Next
                If Contador > 0 Then
                    MessageBox.Show("El albarán de venta seleccionado, tiene alguna línea asociada a la siguiente factura:" & vbCrLf & vbCrLf & AlBerror & vbCrLf & "Elimine la factura de venta, para poder eliminar el albarán.", "Eliminar - Operación Cancelada", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return False
                Else
                    Return True
                End If
            Else
                Return True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CESAlVenta", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return True
        End Try
    End Function
    ''' <summary>
    ''' Blocks deleting a sales invoice while any GSTCOBRO row points at its header; the link is
    ''' through the header, not line by line.
    ''' </summary>
    Private Function CESFaVenta(ByVal idTabla As Integer) As Boolean
        Dim DtCobro As New DataTable
        Try
            ' Contador ends equal to the number of payment rows found.
            DtCobro = NGSql.EjecutarSelect("SELECT * FROM GSTCOBRO WHERE IDFAVENTA=" & idTabla, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
            Dim Error1 As String
            Dim Contador As Integer = 0
            If DtCobro.Rows.Count > 0 Then
                For c = 0 To DtCobro.Rows.Count - 1
                    Error1 = Error1 & "    - ID Cobro: " & DtCobro.Rows(c).Item("idGstCobro") & vbCrLf
                    Contador = Contador + 1
                Next
            End If
            ' Zero rows give True, so the invoice can be deleted.
            If Contador > 0 Then
                MessageBox.Show("La factura de venta seleccionada, está asociada al siguiente cobro:" & vbCrLf & vbCrLf & Error1 & vbCrLf & "Elimine el cobro, para poder eliminar la factura.", "Eliminar - Operación Cancelada", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            Else
                Return True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CESFaVenta", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return True
        End Try


    End Function
    ''' <summary>
    ''' Blocks deleting a purchase order while any of its lines appears on a purchase delivery note
    ''' line.
    ''' </summary>
    Private Function CESPedCompra(ByVal idTabla As Integer) As Boolean
        Dim DtLinea As New DataTable
        Dim DtPreLinea As New DataTable
        Try
            DtLinea = NGSql.EjecutarSelect("SELECT * FROM PEDCOMPRALINEA WHERE IDPEDCOMPRA=" & idTabla, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
            If DtLinea.Rows.Count > 0 Then
                Dim Error1 As String
                Dim Contador As Integer = 0
                For c = 0 To DtLinea.Rows.Count - 1
                    Dim idLineaPedido As Integer = DtLinea.Rows(c).Item("idPedCompraLinea")
                    ' The left join brings in the delivery note's NumOficial for the message.
                    DtPreLinea = NGSql.EjecutarSelect("SELECT * FROM ALCOMPRALIN LEFT OUTER JOIN ALCOMPRACAB ON ALCOMPRALIN.IDALCOMPRACAB=ALCOMPRACAB.IDALCOMPRACAB WHERE idPedCompraLinea=" & idLineaPedido, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
                    If DtPreLinea.Rows.Count > 0 Then
                        For I = 0 To DtPreLinea.Rows.Count - 1
                            Error1 = Error1 & "    - " & DtPreLinea.Rows(I).Item("NumOficial") & " - ID Linea: " & DtPreLinea.Rows(I).Item("idAlCompraLin") & vbCrLf
                            Contador = Contador + 1
                        Next
                    End If
                Next
                If Contador > 0 Then
                    MessageBox.Show("El pedido de compra seleccionado, tiene alguna línea asociada al siguiente albarán de compra:" & vbCrLf & vbCrLf & Error1 & vbCrLf & "Elimine el albarán de compra, para poder eliminar el pedido.", "Eliminar - Operación Cancelada", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return False
                Else
                    Return True
                End If
            Else
                Return True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CESPedCompra", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return True
        End Try


    End Function
    ''' <summary>
    ''' Blocks deleting a purchase delivery note while any of its lines appears on a purchase
    ''' invoice line.
    ''' </summary>
    Private Function CESAlCompra(ByVal idTabla As Integer) As Boolean
        Dim DtLinea As New DataTable
        Dim DtPreLinea As New DataTable
        Try
            DtLinea = NGSql.EjecutarSelect("SELECT * FROM ALCOMPRALIN WHERE IDALCOMPRACAB=" & idTabla, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
            If DtLinea.Rows.Count > 0 Then
                Dim Error1 As String
                Dim Contador As Integer = 0
                For c = 0 To DtLinea.Rows.Count - 1
                    Dim idLineaAlbaran As Integer = DtLinea.Rows(c).Item("idAlCompraLin")
                    ' The left join brings in the invoice header's NumOficial for the message.
                    DtPreLinea = NGSql.EjecutarSelect("SELECT * FROM FACOMPRALIN LEFT OUTER JOIN FACOMPRA ON FACOMPRALIN.IDFACOMPRA=FACOMPRA.IDFACOMPRA WHERE idAlCompraLin=" & idLineaAlbaran, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
                    If DtPreLinea.Rows.Count > 0 Then
                        For I = 0 To DtPreLinea.Rows.Count - 1
                            Error1 = Error1 & "    - " & DtPreLinea.Rows(I).Item("NumOficial") & " - ID Linea: " & DtPreLinea.Rows(I).Item("idFaCompraLin") & vbCrLf
                            Contador = Contador + 1
                        Next
                    End If
                Next
                If Contador > 0 Then
                    MessageBox.Show("El albarán de compra seleccionado, tiene alguna línea asociada a la siguiente factura de compra:" & vbCrLf & vbCrLf & Error1 & vbCrLf & "Elimine la factura de compra, para poder eliminar el albarán.", "Eliminar - Operación Cancelada", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return False
                Else
                    Return True
                End If
            Else
                Return True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CESAlCompra", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return True
        End Try


    End Function
    ''' <summary>
    ''' Blocks deleting a purchase invoice while any GSTPAGO row points at its header.
    ''' </summary>
    Private Function CESFaCompra(ByVal idTabla As Integer) As Boolean
        Dim DtPago As New DataTable
        Try
            ' Each matching payment adds one line with its idGstPago to the message.
            DtPago = NGSql.EjecutarSelect("SELECT * FROM GSTPAGO WHERE IDFACOMPRA=" & idTabla, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
            Dim Contador As Integer = 0
            Dim Error1 As String
            If DtPago.Rows.Count > 0 Then
                For c = 0 To DtPago.Rows.Count - 1
                    Error1 = Error1 & "    - ID Pago: " & DtPago.Rows(c).Item("idGstPago") & vbCrLf
                    Contador = Contador + 1
                Next

            End If
            If Contador > 0 Then
                MessageBox.Show("La factura de compra seleccionado, esta asociada al pago:" & vbCrLf & vbCrLf & Error1 & vbCrLf & "Elimine el pago, para poder eliminar la factura.", "Eliminar - Operación Cancelada", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            Else
                Return True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CESFaCompra", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return True
        End Try


    End Function
    ''' <summary>
    ''' Stores pidCfgCampo as a favourite of pidUsuario unless that pair already exists; dtFavoritos
    ''' and the NavBar are not refreshed. The selected-link read below needs a selected link, so
    ''' with none the exception goes to the Catch and nothing is inserted.
    ''' </summary>
    Public Sub añadirItemFavoritos(ByVal pidCfgCampo As Integer, ByVal pidUsuario As Integer)
        Try
            Dim con As New NEGFichas.General
            ' The stored value is pidCfgCampo, not this Tag.
            Dim idCfgCampo As Integer = NavBar.SelectedLink.Item.Tag
            Dim idFavoritos As Integer
            ' The duplicate check queries the database, so calling this twice for the same pair
            ' inserts one row.
            SQL = "SELECT idFavoritos FROM FAVORITOS WHERE idCfgUsuario=" & pidUsuario & " AND IDCFGCAMPO=" & pidCfgCampo
            Dim dtLineaFavorito As DataTable = NGSql.EjecutarSelect(SQL, NEGGeneralAdvGrid.Grid.tipoAcceso.Produccion)

            ' Only when no row exists does it get a new id and insert.
            If dtLineaFavorito.Rows.Count = 0 Then

                'Consulta Seguridad
                idFavoritos = con.CalcularIdMaximo("FAVORITOS", NEGGeneral.General.tipoAcceso.Produccion)
                ' The values are positional: id, user, field. For example, id 42, user 3 and field
                ' 120 give "INSERT INTO FAVORITOS VALUES(42,3,120)", which relies on the table's
                ' column order.
                SQL = "INSERT INTO FAVORITOS VALUES(" & idFavoritos & "," & pidUsuario & "," & pidCfgCampo & ")"
                NGSql.EjecutarSQL(SQL, NEGGeneralAdvGrid.Grid.tipoAcceso.Produccion)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "añadirItemFavoritos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub

    ''' <summary>
    ''' Checks dtFavoritos for pidCfgCampo and, on a match, adds a hidden group named Favoritos, if
    ''' the NavBar has none yet, for
    ''' CargarItems to link into. True needs exactly one matching row; none, or two rows for the
    ''' same field, gives False, and so does an empty table. The RowFilter stays set on the
    ''' DefaultView afterwards.
    ''' </summary>
    Public Function cargarFavoritos(ByVal pidCfgCampo As Integer) As Boolean
        Dim favorito As Boolean = False

        Try
            If dtFavoritos.Rows.Count > 0 Then

                ' For example, field 120 gives the filter "idCfgCampo=120".
                dtFavoritos.DefaultView.RowFilter = "idCfgCampo=" & pidCfgCampo
                If dtFavoritos.DefaultView.Count = 1 Then
                    ' The group is created only on the first match; later favourites reuse it, so
                    ' CargarItems can always find it by name.
                    If NavBar.Groups.Item("Favoritos") Is Nothing Then
                        Dim Grupo As New DevExpress.XtraNavBar.NavBarGroup
                        Grupo.Tag = "-1"
                        Grupo.Name = "Favoritos"
                        Grupo.Caption = "Favoritos"
                        Grupo.Visible = False
                        Grupo.TopVisibleLinkIndex = 0

                        NavBar.Groups.Add(Grupo)
                        NavBar.Groups.Item(Grupo.Name).GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.SmallIconsList
                    End If
                    ' Set only on an exact single match, after making sure the group exists.
                    favorito = True
                End If
            End If
            Return favorito
        Catch ex As Exception
            ' A failure counts as not a favourite, so the item still appears in its own group.
            Return False
        End Try


    End Function
#End Region

#Region "Gestionamos las asociaciones a Proyectos y Clientes"


    ''' <summary>
    ''' Clears project links for a record about to be deleted. For PRYGESTION, every RlPryPre row of
    ''' the project is deleted. For the document tables, each RlPryPre row pointing at one of the
    ''' document's lines has that column set to NULL, and the row is deleted once all seven line
    ''' references are empty. Other table names do nothing.
    ''' </summary>
    Private Sub GestionarAsociacionesAProyecto(ByVal pidTabla As Integer, ByVal pTabla As String)
        Dim NombreColumna As String
        Select Case pTabla.ToUpper.ToString
            Case "PRYGESTION"
                'Borramos directamente todas las relaciones con este proyecto
                Dim dt As New DataTable
                ' Rows are read first and deleted one by one by idRlPryPre.
                dt = NGSql.EjecutarSelect("SELECT * FROM RlPryPre WHERE idPryGestion=" & pidTabla, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)

                If dt.Rows.Count > 0 Then
                    For C = 0 To dt.Rows.Count - 1
                        Dim idRlPryPre As Integer = dt.Rows(C).Item("idRlPryPre")
                        NGSql.EjecutarSQL("DELETE FROM RlPryPre WHERE idRlPryPre=" & idRlPryPre, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
                    Next
                End If

            ' Only these tables have line tables mapped below; GSTCOBRO and GSTPAGO fall through
            ' and do nothing.
            Case "ALVENTA", "ALCOMPRACAB", "FAVENTA", "FACOMPRA", "PEDVENTA", "PEDCOMPRA", "PRESUPUESTO"
                'Eliminamos el ID de la tabla del proyecto
                Dim Dt As New DataTable
                ' Key columns follow the pattern "id" plus the table name; for example, ALVENTA
                ' and 7 give "SELECT * FROM ALVENTA WHERE idALVENTA=7". With no header row,
                ' nothing is changed.
                Dt = NGSql.EjecutarSelect("SELECT * FROM " & pTabla & " WHERE id" & pTabla & "=" & pidTabla, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)

                If Dt.Rows.Count > 0 Then

                    ' Gives the line table name, which is also the suffix of its key and of the
                    ' RlPryPre column. For example, FAVENTA gives FAVENTALin, PEDVENTA gives
                    ' PEDVENTALinea and PRESUPUESTO gives PreLinea.
                    Select Case pTabla.ToUpper.ToString
                        Case "ALVENTA", "FAVENTA", "FACOMPRA"
                            NombreColumna = pTabla & "Lin"
                        Case "ALCOMPRACAB"   'La tabla de detaller es AlCO *NO* AlCC
                            NombreColumna = "AlCompraLin"
                        Case "PEDVENTA", "PEDCOMPRA"
                            NombreColumna = pTabla & "Linea"
                        Case "PRESUPUESTO"
                            NombreColumna = "PreLinea"
                    End Select

                    ' An unassigned NombreColumna compares equal to "" in VB, so nothing runs when
                    ' no line table is mapped.
                    If NombreColumna <> "" Then
                        Dim DtLineas As New DataTable
                        ' The line table must hold the header id under "id" plus pTabla, e.g.
                        ' PreLinea.idPRESUPUESTO.
                        DtLineas = NGSql.EjecutarSelect("SELECT * FROM " & NombreColumna & " WHERE id" & pTabla & "=" & pidTabla, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)

                        Dim IdCabLinea As Integer
                        If DtLineas.Rows.Count > 0 Then

                            For C = 0 To DtLineas.Rows.Count - 1
                                ' Each line's own key is "id" plus the line table name, e.g.
                                ' idAlCompraLin for ALCOMPRACAB.
                                IdCabLinea = DtLineas.Rows(C).Item("id" & NombreColumna)

                                Dim dt1 As New DataTable
                                ' Finds every project link that refers to this particular line.
                                dt1 = NGSql.EjecutarSelect("SELECT * FROM RlPryPre WHERE id" & NombreColumna & "=" & IdCabLinea, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)

                                If dt1.Rows.Count > 0 Then
                                    For I = 0 To dt1.Rows.Count - 1
                                        Dim idRlPryPre As Integer = dt1.Rows(I).Item("idRlPryPre")
                                        ' Only this document's column is cleared. For example, a
                                        ' link with only idAlVentaLin set becomes empty and is
                                        ' deleted, while one that also has idPedVentaLinea set is
                                        ' kept.
                                        NGSql.EjecutarSQL("UPDATE RlPryPre SET id" & NombreColumna & "=NULL WHERE idRlPryPre=" & idRlPryPre, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
                                        Dim dt2 As New DataTable
                                        dt2 = NGSql.EjecutarSelect("SELECT * FROM RlPryPre WHERE idRlPryPre=" & idRlPryPre, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
                                        ' The row is read again after the update so the check sees
                                        ' the NULL just written; DBNull.ToString gives "", so NULL
                                        ' columns count as empty.
                                        If dt2.Rows(0).Item("idPreLinea").ToString = "" AndAlso _
                                        dt2.Rows(0).Item("idPedVentaLinea").ToString = "" AndAlso _
                                        dt2.Rows(0).Item("idAlVentaLin").ToString = "" AndAlso _
                                        dt2.Rows(0).Item("idFaVentaLin").ToString = "" AndAlso _
                                        dt2.Rows(0).Item("idPedCompraLinea").ToString = "" AndAlso _
                                        dt2.Rows(0).Item("idAlCompraLin").ToString = "" AndAlso _
                                        dt2.Rows(0).Item("idFaCompraLin").ToString = "" Then
                                            ' Deleted only when none of the seven line columns
                                            ' still refers to a document.
                                            NGSql.EjecutarSQL("DELETE FROM RlPryPre WHERE idRlPryPre=" & idRlPryPre, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
                                        End If
                                    Next
                                End If

                            Next
                        End If
                    End If
                End If


        End Select


    End Sub


#End Region

End Class
