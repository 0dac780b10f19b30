''' <summary>
''' Looks up stock held in other sites' databases, where the sites are the rows of the local
''' CFGEMPSEDE table, and shows it in one grid. Three paths fill the grid: connecting to one chosen
''' site and picking a warehouse runs a stored procedure on that site; picking an article from the
''' local catalogue queries every site for that article; checking the "all" box queries every site
''' for all stock. Each path builds a new connection in the shared NGRemoto before it queries. The
''' two multi-site paths add each site's rows to one table, whose columns come from the first site's
''' result. Every handler catches its own exceptions and shows them in a message box.
''' </summary>
Public Class EA_ConsultaStock_T_General
    Dim NGSQL As New NEGGeneralAdvGrid.SQL
    Dim NGFicha As New NEGFichas.General
    Dim NGGeneral As New NEGGeneral.General
    Dim NGGRID As New NEGGeneralAdvGrid.Grid
    ''' <summary>
    ''' Every remote query path reassigns this field, so it holds the connection to the site queried
    ''' most recently. No path reuses an earlier connection.
    ''' </summary>
    Dim NGRemoto As NEGFichas.Remoto

    Public Sub New()
        ' Llamada necesaria para el diseñador.
        Try
            InitializeComponent()
        Catch ex As Exception
            ' A failure in designer setup is shown in a message box rather than thrown, so the
            ' form is still constructed.
            MessageBox.Show(ex.Message, "CONSTRUCTOR", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub EA_ConsultaStock_T_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            tipoPantalla = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.enumTipoPantalla.GrandeMediano

            ControlAlmacen = False
            ' The destinations combo is bound to the local site table. The connect and grid paths
            ' later read their connection values from the selected row by column position.
            CargarCombo("idCfgEmpSede", "Nombre", "CfgEmpSede", cmbDestinos)


            ' The filters and the disconnect button stay hidden until a site is connected.
            Me.GBFiltro.Visible = False
            BtnDesconectar.Visible = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Name & " - load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub CargarCombo(ByVal pValueMenber As String, ByVal pDisplayMember As String, ByVal pTablaCargar As String, ByVal pcmbCombobox As CLPComboBox.ComboBoxEx)
        Try
            pcmbCombobox.Text = ""
            pcmbCombobox.ValueMember = pValueMenber
            pcmbCombobox.DisplayMember = pDisplayMember
            ' The table argument is upper-cased and appended after FROM, so a caller can also pass
            ' a WHERE clause. For example, the disconnect path's " Almacen WHERE (IDALMACEN = -
            ' 1)" becomes "SELECT * FROM  ALMACEN WHERE (IDALMACEN = - 1)".
            pcmbCombobox.DataSource = NGSQL.EjecutarSelect("SELECT * FROM " & pTablaCargar.ToUpper, NEGGeneralAdvGrid.Grid.tipoAcceso.ConId)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarCombo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub EstablecerConexionRemota(ByVal pIP As String, ByVal pBBDDDatos As String, ByVal pBBDDSeguridad As String)
        Try
            NGRemoto = New NEGFichas.Remoto(pIP, pBBDDDatos, pBBDDSeguridad)
            cmbAlmacen.ValueMember = "IDALMACEN"
            cmbAlmacen.DisplayMember = "NOMALMACEN"
            ' Binding the remote warehouse list can raise SelectedIndexChanged, which then loads
            ' the grid for whichever warehouse becomes selected.
            cmbAlmacen.DataSource = NGRemoto.EjecutarSelect("SELECT * FROM ALMACEN", NEGGeneral.General.tipoAcceso.ConId)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EstablecerConexionRemota", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub CargarGridAtravesDeConexionRemota(ByVal pidAlmacen As Integer)
        Try
            ' The connection is rebuilt from the destination row that is selected now, not taken
            ' from NGRemoto, so the grid follows the destination combo.
            NGRemoto = New NEGFichas.Remoto(cmbDestinos.SelectedItem(5), cmbDestinos.SelectedItem(3).ToString, cmbDestinos.SelectedItem(4).ToString)
            ' The procedure name comes from the form's Name. With warehouse 3 and the name
            ' EA_ConsultaStock_T_General, the command is "EXEC PEA_EA_ConsultaStock_T_General
            ' 3,'ALMACEN'".
            GC.DataSource = NGRemoto.EjecutarSelect("EXEC PEA_" & Me.Name & " " & pidAlmacen & ",'ALMACEN'", NEGGeneral.General.tipoAcceso.ConId)
            GV.BestFitColumns()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarGridAtravesDeConexionRemota", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub cmbAlmacen_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAlmacen.SelectedIndexChanged
        Try
            ' The first column of the selected warehouse row is used as the id, and an empty value
            ' skips the grid load.
            If cmbAlmacen.SelectedItem(0).ToString <> "" Then
                CargarGridAtravesDeConexionRemota(cmbAlmacen.SelectedItem(0))
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cmbAlmacen_SelectedIndexChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Conexion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConectar.Click, BtnDesconectar.Click
        Try
            ' One handler serves both buttons and tells them apart by the upper-cased control
            ' name, so renaming either button stops its branch from running.
            Select Case CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Name.ToUpper
                Case "BTNCONECTAR"
                    ' Columns 5, 3 and 4 of the selected destination row are passed as the IP, the
                    ' data database and the security database, in the same order the grid path
                    ' uses.
                    Me.EstablecerConexionRemota(cmbDestinos.SelectedItem(5), cmbDestinos.SelectedItem(3).ToString, cmbDestinos.SelectedItem(4).ToString)
                    ' While a site is connected, the connection group is locked and the article
                    ' filter is disabled. That filter queries every site, not the connected one.
                    Me.GBConexion.Enabled = False
                    Me.BtnDesconectar.Visible = True
                    Me.GBFiltro.Visible = True
                    Me.GBFiltro_Mat.Enabled = False
                    Me.txtmat_0.Text = ""
                    Me.txtmat_1.Text = ""
                Case "BTNDESCONECTAR"
                    Me.GBConexion.Enabled = True
                    Me.BtnDesconectar.Visible = False
                    ' Disconnecting binds the warehouse combo to the local ALMACEN rows with id
                    ' -1, which empties it unless such a row exists. It also switches the combo's
                    ' value and display members to idAlmacen and Descripcion.
                    Me.CargarCombo("idAlmacen", "Descripcion", " Almacen WHERE (IDALMACEN = - 1)", cmbAlmacen)
                    Me.GBFiltro.Visible = False
                    Me.GBFiltro_Mat.Enabled = True
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Conexion_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    Private Sub BtnBusquedaEspecial_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBusquedaEspecial.Click
        Try
            Dim BUSCARFRM As New PREHerramientaBuscar.FRMBuscar("DESCRIPCION", "IDMATERIAL", _
                         "SELECT IDMATERIAL, DESCRIPCION FROM MATERIAL", "", "", Nothing)
            BUSCARFRM.ShowDialog(Me)

            ' An empty returned id means nothing was picked. The text boxes then keep their
            ' earlier values, and the multi-site search below still runs with them.
            If BUSCARFRM.DevolverColID <> "" Then
                txtmat_0.Text = BUSCARFRM.DevolverColID
                txtmat_1.Text = BUSCARFRM.DevolverColDesc
            End If
            cargarGridMat()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBusquedaEspecial_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    Private Sub cargarGridMat()
        Try
            ' The grid is emptied first, so a failure partway through leaves it empty rather than
            ' showing the previous result.
            Me.GC.DataSource = ""
            Dim DTConsultadoConexion As DataTable = NGSQL.EjecutarSelect("SELECT IP, BBDDDatos, BBDDSeguridad, Nombre FROM cfgEmpSede", NEGGeneralAdvGrid.Grid.tipoAcceso.ConId)
            Dim DTResultado As DataTable
            Dim sBasedeDatoBack As String
            Dim sBasedeSeguridadBack As String
            Dim DTMaterial As DataTable
            Dim DTRemoto As DataTable
            Dim sIP As String
            Dim sAlmacen As String

            Dim iIDMatenial As Integer

            Dim DTSalidaAcumlado As New DataTable
            For i As Integer = 0 To DTConsultadoConexion.Rows.Count - 1

                ' Columns are read by position, in the order of the SELECT: IP, data database,
                ' security database and site name.
                sIP = DTConsultadoConexion.Rows(i).Item(0)
                sBasedeDatoBack = DTConsultadoConexion.Rows(i).Item(1)
                sBasedeSeguridadBack = DTConsultadoConexion.Rows(i).Item(2)
                sAlmacen = DTConsultadoConexion.Rows(i).Item(3)
                ' The id is reset for each site, so a site where the barcode is not found is
                ' queried with id 0.
                iIDMatenial = 0

                'la ficha remota tiene como objetivo realizar una consulta a la base de datos back de los locales
                'de la empresa en cuestión así podermos establecer los parámetros adecuados de consulta
                NGRemoto = New NEGFichas.Remoto(sIP, sBasedeDatoBack, sBasedeSeguridadBack)


                ' Ids are not assumed equal across databases. The local id is turned into a
                ' barcode, and the barcode is looked up in each location's database.
                ' An empty box (the search closed with nothing picked) looks up id 0, which finds nothing.
                DTMaterial = NGSQL.EjecutarSelect("SELECT CODIGOBARRA FROM MATERIAL WHERE IDMATERIAL=" & CLng(Val(Me.txtmat_0.Text)), NEGGeneralAdvGrid.Grid.tipoAcceso.ConId)
                ' For example, local article 57 whose barcode matches IDMATERIAL 1203 at a site
                ' makes that site's stock query filter on 1203. The site name becomes a literal
                ' TIENDA column with its quotes doubled, so a name such as O'Neil stays valid SQL.
                If DTMaterial.Rows.Count > 0 Then
                    DTRemoto = NGRemoto.EjecutarSelect("SELECT IDMATERIAL FROM MATERIAL WHERE CODIGOBARRA='" & DTMaterial.Rows(0).Item("CODIGOBARRA").ToString.Replace("'", "''") & "'", NEGGeneral.General.tipoAcceso.ConId)
                    If DTRemoto.Rows.Count > 0 Then
                        iIDMatenial = DTRemoto.Rows(0).Item("IDMATERIAL")
                    End If
                End If
                'consulta rutinaria
                DTResultado = NGRemoto.EjecutarSelect("SELECT '" & sAlmacen.Replace("'", "''") & "' AS TIENDA, Material.Descripcion, Almacen.NomAlmacen, Almacen.Descripcion AS desAlmacen, MatAlmacen.Stock FROM " & _
                                                "MatAlmacen LEFT OUTER JOIN " & _
                                                "Almacen ON MatAlmacen.idAlmacen = Almacen.idAlmacen LEFT OUTER JOIN " & _
                                                "Material ON MatAlmacen.idMaterial = Material.idMaterial WHERE MatAlmacen.idMaterial=" & iIDMatenial, NEGGeneral.General.tipoAcceso.ConId)

                ' The first site's result sets the combined table's columns, and the rows of every
                ' site, the first included, are imported into that schema.
                If i = 0 Then
                    DTSalidaAcumlado = DTResultado.Clone
                End If

                For Each dr As DataRow In DTResultado.Rows
                    DTSalidaAcumlado.ImportRow(dr)
                Next
            Next
            ' When there are no sites, the loop never runs, DTResultado stays Nothing, and the
            ' grid is bound to an empty table with no columns.
            If DTResultado IsNot Nothing Then DTResultado.Columns.Clear()

            ' The view's columns are cleared before binding, so the view rebuilds them from the
            ' new table.
            Me.GV.Columns.Clear()
            GC.DataSource = DTSalidaAcumlado

        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarGridMat", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub chkTodo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTodo.CheckedChanged
        Try

            ' "All stock" excludes every other filter. Unchecking re-enables them, except the
            ' connection and article groups while a site is connected, and leaves the grid empty.
            If chkTodo.Checked Then
                Me.GBConexion.Enabled = False
                Me.GBFiltro.Enabled = False
                Me.GBFiltro_Mat.Enabled = False
                Me.txtmat_1.Text = ""
                Me.GC.DataSource = ""


                ' This is the same per-site pass as the article search but without a WHERE clause,
                ' so every MatAlmacen row of each site is listed under that site's name.
                Dim DTConsultadoConexion As DataTable = NGSQL.EjecutarSelect("SELECT IP, BBDDDatos, BBDDSeguridad, Nombre FROM cfgEmpSede", NEGGeneralAdvGrid.Grid.tipoAcceso.ConId)
                Dim DTResultado As DataTable
                Dim sBasedeDatoBack As String
                Dim sBasedeSeguridadBack As String

                Dim DTSalidaAcumlado As New DataTable

                For i As Integer = 0 To DTConsultadoConexion.Rows.Count - 1

                    Dim sIP As String = DTConsultadoConexion.Rows(i).Item(0)
                    sBasedeDatoBack = DTConsultadoConexion.Rows(i).Item(1)
                    sBasedeSeguridadBack = DTConsultadoConexion.Rows(i).Item(2)
                    Dim sAlmacen As String = DTConsultadoConexion.Rows(i).Item(3)

                    'la ficha remota tiene como objetivo realizar una consulta a la base de datos back de los locales
                    'de la empresa en cuestión así podermos establecer los parámetros adecuados de consulta
                    NGRemoto = New NEGFichas.Remoto(sIP, sBasedeDatoBack, sBasedeSeguridadBack)
                    'consulta rutinaria
                    DTResultado = NGRemoto.EjecutarSelect("SELECT '" & sAlmacen.Replace("'", "''") & "' AS TIENDA, Material.Descripcion, Almacen.NomAlmacen, Almacen.Descripcion AS desAlmacen, MatAlmacen.Stock FROM " & _
                                                    "MatAlmacen LEFT OUTER JOIN " & _
                                                    "Almacen ON MatAlmacen.idAlmacen = Almacen.idAlmacen LEFT OUTER JOIN " & _
                                                    "Material ON MatAlmacen.idMaterial = Material.idMaterial ", NEGGeneral.General.tipoAcceso.ConId)
                    If i = 0 Then
                        DTSalidaAcumlado = DTResultado.Clone
                    End If

                    For Each dr As DataRow In DTResultado.Rows
                        DTSalidaAcumlado.ImportRow(dr)
                    Next

                    ' The columns are cleared only after the rows have been imported. Clearing
                    ' them earlier would leave nothing to copy.
                    DTResultado.Columns.Clear()

                Next
                Me.GC.DataSource = ""
                Me.GV.Columns.Clear()
                Me.GC.DataSource = DTSalidaAcumlado
            Else
                ' A visible disconnect button marks an open site connection, so the connection and
                ' article groups stay locked while a site is connected.
                Me.GBConexion.Enabled = Not Me.BtnDesconectar.Visible
                Me.GBFiltro.Enabled = True
                Me.GBFiltro_Mat.Enabled = Not Me.BtnDesconectar.Visible
                Me.GV.Columns.Clear()
                Me.GC.DataSource = ""
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "chkTodo_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub EA_ConsultaStock_T_General_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F1 Then
            ' F1 opens the compiled help file at the given topic.
            Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "2661")
        End If
    End Sub

End Class
