''' <summary>
''' Looks up material stock across the sites listed in the local cfgEmpSede table, querying each
''' site's own database through NEGFichas.Remoto. It works in three modes: connect to one chosen
''' site and load a warehouse's stock with a stored procedure; pick one material and gather its
''' stock rows from every site; or, with chkTodo checked, gather every stock row from every site.
''' Both multi-site paths build one DataTable by cloning the first site's result schema and
''' importing each site's rows, which carry the site name in a TIENDA column. NGRemoto is shared and
''' replaced on each connect and on each pass of those loops. Group boxes are enabled and hidden so
''' that the single-site and multi-site modes are not used at the same time.
''' </summary>
Public Class EA_ConsultaStock_T_General
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid

    Dim NGSQL As New NEGGeneralAdvGrid.SQL
    Dim NGFicha As New NEGFichas.General
    Dim NGGeneral As New NEGGeneral.General
    Dim NGGRID As New NEGGeneralAdvGrid.Grid
    ''' <summary>
    ''' Stays Nothing until EstablecerConexionRemota or one of the multi-site loops assigns it.
    ''' </summary>
    Dim NGRemoto As NEGFichas.Remoto

    Private Sub EA_ConsultaStock_T_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The filter panel and the disconnect button stay hidden until a site is connected,
            ' and the site combo is filled from the local cfgEmpSede table.
            tipoPantalla = enumTipoPantalla.tbpNormal
            ControlAlmacen = False
            CargarCombo("idCfgEmpSede", "Nombre", "CfgEmpSede", cmbDestinos)
            GBFiltro.Visible = False
            BtnDesconectar.Visible = False
            CbAjustarSplitTabPage = TipoEspacio.Arriba
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub EA_ConsultaStock_T_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        MenuMdi.krBotonesMDI.Enabled = True
    End Sub

    Private Sub CargarCombo(ByVal pValueMenber As String, ByVal pDisplayMember As String, ByVal pTablaCargar As String, ByVal pcmbCombobox As CLPComboBox.ComboBoxEx)
        Try
            ' ValueMember and DisplayMember are set before DataSource. The table name is pasted
            ' after FROM, so a caller can append a WHERE clause, as the disconnect branch does.
            pcmbCombobox.Text = ""
            pcmbCombobox.ValueMember = pValueMenber
            pcmbCombobox.DisplayMember = pDisplayMember
            pcmbCombobox.DataSource = NGSQL.EjecutarSelect("SELECT * FROM " & pTablaCargar.ToUpper, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarCombo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub EstablecerConexionRemota(ByVal pIP As String, ByVal pBBDDDatos As String, ByVal pBBDDSeguridad As String)
        Try
            NGRemoto = New NEGFichas.Remoto(pIP, pBBDDDatos, pBBDDSeguridad)
            cmbAlmacen.ValueMember = "IDALMACEN"
            cmbAlmacen.DisplayMember = "NOMALMACEN"
            ' Warehouses come from the remote site's ALMACEN table, not from the local one.
            cmbAlmacen.DataSource = NGRemoto.EjecutarSelect("SELECT * FROM ALMACEN", NEGGeneral.General.tipoAcceso.Normal)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EstablecerConexionRemota", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub CargarGridAtravesDeConexionRemota(ByVal pidAlmacen As Integer)
        Try
            ' For warehouse 3 this gives "EXEC PEA_EA_ConsultaStock_T_General 3,'ALMACEN'", so the
            ' procedure name follows the form's Name. The inherited RefrescarGrid reads
            ' NombreProc.
            NombreProc = "EXEC PEA_" & Me.Name & " " & pidAlmacen & ",'ALMACEN'"
            RefrescarGrid()
            GV.BestFitColumns()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarGridAtravesDeConexionRemota", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub cmbAlmacen_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAlmacen.SelectedIndexChanged
        Try
            ' Index 0 is the first column of the selected bound row, which is passed as the
            ' warehouse id. An empty value skips the load.
            If cmbAlmacen.SelectedItem(0).ToString <> "" Then
                CargarGridAtravesDeConexionRemota(cmbAlmacen.SelectedItem(0))
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cmbAlmacen_SelectedIndexChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Conexion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConectar.Click, BtnDesconectar.Click
        Try
            ' Both buttons share this handler, and the button's upper-cased Name picks the branch.
            Select Case DirectCast(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Name.ToUpper
                Case "BTNCONECTAR"
                    ' Columns 5, 3 and 4 of the selected cfgEmpSede row (loaded with SELECT *) are
                    ' passed as IP, data database and security database, so this depends on that
                    ' table's column order.
                    EstablecerConexionRemota(cmbDestinos.SelectedItem(5), cmbDestinos.SelectedItem(3).ToString, cmbDestinos.SelectedItem(4).ToString)
                    GBConexion.Enabled = False
                    BtnDesconectar.Visible = True
                    GBFiltro.Visible = True
                    ' The material filter is disabled and cleared while one site is connected.
                    GBFiltro_Mat.Enabled = False
                    txtmat_0.Text = ""
                    txtmat_1.Text = ""
                Case "BTNDESCONECTAR"
                    GBConexion.Enabled = True
                    BtnDesconectar.Visible = False
                    ' This rebinds cmbAlmacen to local Almacen rows whose id is -1, which replaces
                    ' the remote warehouse list.
                    CargarCombo("idAlmacen", "Descripcion", " Almacen WHERE (IDALMACEN = - 1)", cmbAlmacen)
                    GBFiltro.Visible = False
                    GBFiltro_Mat.Enabled = True
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Conexion_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub BtnBusquedaEspecial_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBusquedaEspecial.Click
        ' The search dialog lists MATERIAL descriptions, keyed by IDMATERIAL.
        Dim BE As New PREHerramientaBuscar.FRMBuscar("DESCRIPCION", "IDMATERIAL", "SELECT IDMATERIAL, DESCRIPCION FROM MATERIAL", "", "", Nothing)
        BE.ShowDialog(Me)
        ' An empty id means nothing was picked, and the previous text is kept.
        If BE.DevolverColID <> "" Then
            txtmat_0.Text = BE.DevolverColID
            txtmat_1.Text = BE.DevolverColDesc
        End If
        ' The grid loads only for a numeric id, because txtmat_0 is placed unquoted in the remote
        ' WHERE clause.
        If IsNumeric(txtmat_0.Text) Then
            cargarGridMat()
        End If
    End Sub
    Private Sub cargarGridMat()
        Dim dtRes As DataTable
        GC.DataSource = ""
        '1- Buscar tabla cfgEmpSede, coger ip y bddd y bddseguridad para cada centro
        '2- conectar con las tiendas y seleccionar stock para el centro
        '3 - juntarlo todo en un datatable 
        Dim dtc As DataTable
        ' One row per site. Item(0) to Item(3) below rely on this column order: IP, BBDDDatos,
        ' BBDDSeguridad, Nombre.
        dtc = NGSQL.EjecutarSelect("SELECT IP, BBDDDatos, BBDDSeguridad, Nombre FROM cfgEmpSede", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
        'dtc tiene todas las tiendas
        Dim strDatos, strIP, strSEG, strNOM As String
        Dim dtunido As New DataTable
        Try
            For i As Integer = 0 To dtc.Rows.Count - 1
                strIP = dtc.Rows(i).Item(0)
                strDatos = dtc.Rows(i).Item(1)
                strSEG = dtc.Rows(i).Item(2)
                strNOM = dtc.Rows(i).Item(3)
                NGRemoto = New NEGFichas.Remoto(strIP, strDatos, strSEG)
                ' The site name becomes a string literal with its quotes doubled, so Sede 'A'
                ' becomes 'Sede ''A'''. The LEFT joins keep stock rows whose warehouse or material
                ' is missing, leaving those columns null.
                dtRes = NGRemoto.EjecutarSelect("SELECT '" & Replace(strNOM, "'", "''") & "' AS TIENDA, Material.Descripcion, Almacen.NomAlmacen, Almacen.Descripcion AS desAlmacen, MatAlmacen.Stock" & _
                " FROM MatAlmacen LEFT OUTER JOIN" & _
                " Almacen ON MatAlmacen.idAlmacen = Almacen.idAlmacen LEFT OUTER JOIN" & _
                " Material ON MatAlmacen.idMaterial = Material.idMaterial" & _
                " WHERE MatAlmacen.idMaterial=" & txtmat_0.Text, NEGGeneral.General.tipoAcceso.Normal)
                ' The schema comes from the first site only. ImportRow then copies later sites'
                ' values into columns with matching names.
                If i = 0 Then
                    dtunido = dtRes.Clone 'para copiar la estructura de dtResul
                End If
                For Each dtr As DataRow In dtRes.Rows
                    dtunido.ImportRow(dtr)
                Next
            Next
        Catch ex As Exception
            ' An error at any site ends the loop, and rows gathered from earlier sites are still
            ' shown.
            MessageBox.Show(ex.Message, "cargarGridMat", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        If dtRes IsNot Nothing Then dtRes.Columns.Clear()
        ' Clearing the view's columns lets the grid rebuild them from dtunido's schema. With no
        ' sites, dtunido is an empty table.
        GV.Columns.Clear()
        GC.DataSource = dtunido
        '4- rellenar el grid con dtunido.
    End Sub

    Private Sub chkTodo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTodo.CheckedChanged
        ' Checking this disables every other filter and gathers all stock from all sites.
        If chkTodo.Checked Then
            GBConexion.Enabled = False
            GBFiltro.Enabled = False
            GBFiltro_Mat.Enabled = False
            txtmat_1.Text = ""
            GC.DataSource = ""
            '1- Buscar tabla cfgEmpSede, coger ip y bddd y bddseguridad para cada centro
            '2- conectar con las tiendas y seleccionar stock para el centro
            '3 - juntarlo todo en un datatable 
            Dim dtc, dtRes As DataTable
            dtc = NGSQL.EjecutarSelect("SELECT IP, BBDDDatos, BBDDSeguridad, Nombre FROM cfgEmpSede", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
            'dtc tiene todas las tiendas
            Dim strDatos, strIP, strSEG, strNOM As String
            Dim dtunido As New DataTable
            Try
                For i As Integer = 0 To dtc.Rows.Count - 1
                    strIP = dtc.Rows(i).Item(0)
                    strDatos = dtc.Rows(i).Item(1)
                    strSEG = dtc.Rows(i).Item(2)
                    strNOM = dtc.Rows(i).Item(3)
                    NGRemoto = New NEGFichas.Remoto(strIP, strDatos, strSEG)
                    ' The query is the same as in cargarGridMat but has no material filter, so it
                    ' returns every MatAlmacen row at each site.
                    dtRes = NGRemoto.EjecutarSelect("SELECT '" & Replace(strNOM, "'", "''") & "' AS TIENDA, Material.Descripcion, Almacen.NomAlmacen, Almacen.Descripcion AS desAlmacen, MatAlmacen.Stock" & _
                    " FROM MatAlmacen LEFT OUTER JOIN" & _
                    " Almacen ON MatAlmacen.idAlmacen = Almacen.idAlmacen LEFT OUTER JOIN" & _
                    " Material ON MatAlmacen.idMaterial = Material.idMaterial ", NEGGeneral.General.tipoAcceso.Normal)
                    If i = 0 Then
                        dtunido = dtRes.Clone 'para copiar la estructura de dtResul
                    End If
                    For Each dtr As DataRow In dtRes.Rows
                        dtunido.ImportRow(dtr)
                    Next
                    dtRes.Columns.Clear()
                Next
            Catch ex As Exception
                ' As in cargarGridMat, one failing site stops the remaining ones, and partial rows
                ' still bind.
                MessageBox.Show(ex.Message, "chkTodo_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try
            GC.DataSource = ""
            GV.Columns.Clear()
            GC.DataSource = dtunido
            '4- rellenar el grid con dtunido.
        Else
            ' Unchecking re-enables the connection box and the material filter only when no site
            ' is connected, which is shown by the disconnect button being hidden. The grid is then
            ' emptied.
            GBConexion.Enabled = Not BtnDesconectar.Visible
            GBFiltro.Enabled = True
            GBFiltro_Mat.Enabled = Not BtnDesconectar.Visible
            GV.Columns.Clear()
            GC.DataSource = ""
        End If
    End Sub
End Class
