''' <summary>
''' Base of the "execute action" screens (EA_*_T_General). The subclass sets NombreProc (normally
''' "EXEC PEA_" &amp; Me.Name) and calls RefrescarGrid; the rows come into GC/GV with a Seleccion
''' check column. The items that the subclass adds to CmBtnEjecutarProceso are its actions: choosing
''' one collects the checked rows into dtFilasSeleccionadas and calls EjecutarProceso(item name).
''' </summary>
Public Class frmEjecutarAccionAdvGrid

    ''' <summary>
    ''' Space the tab strip takes above the grid. Only stored: the subclass designers size JTab
    ''' themselves.
    ''' </summary>
    Public Enum TipoEspacio
        Normal = 0
        Defecto = 0
        None = 0
        Ninguno = 0
        SinEspacio = 0
        Pequeño = 1
        MinimoEspacio = 1
        Barra = 1
        Margen = 1
        Medio = 2
        Mitad = 2
        Dos = 2
        Grande = 3
        Tres = 3
        GrandeArriba = 4
        Arriba = 4
        Superior = 4
        GridSuperior = 4
        Abajo = 5
        PantallaCompleta = 6
        Completo = 6
        Todo = 6
        PestañaCompleta = 6
        PestañaCabecera = 7
        EspacioTab = 7
        TamañoJTab = 7
        AjustarPestana = 7
        AjustarSplitTabPage_si = 7
        SpliterCentral = 8
        EspacioAlHermanoMenor = 9
        Almacen = 10
        Ventas = 11
        Generico = 12
        CajasFijasNoBloqueadas = 13
        EspacioMesaTrabajo = 14
        TabPage = 15
        AjustarSegunTlb = 16
    End Enum

    ''' <summary>
    ''' Kind of screen, as the subclasses name it in Load. Only stored.
    ''' </summary>
    Public Enum enumTipoPantalla
        Normal = 0
        General = 0
        T_General = 0
        NoEspecificado = 0
        Formundefined = 0
        Transaccion = 1
        Procesar = 1
        EjecutarAccion = 1
        GeneracionMultiple = 1
        Tabla = 2
        Grid = 2
        AdvGrid = 2
        Lista = 2
        tbpNormal = 2
        Listados = 3
        ventana = 4
        Novisible = 4
        pequena = 4
        GrandeMediano = 4
        Gestion = 5
        sinAccionesAvanzadas = 5
        InicioFinFichas = 5
        pantallaSinRegTraba = 5
        todos = 6
        Ver_Todos = 6
        NoSoloLineasConAlmacen = 7
        AlmacenNormal = 7
        TipoProcedimiento = 8
        Ventas = 9
        tptVentas = 9
        VentasxAlmacen_x_Fecha = 9
    End Enum

    ''' <summary>Column of the grid that marks a row as chosen.</summary>
    Public Const ColumnaSeleccion As String = "Seleccion"

    Public NombreForm As String = ""
    Public idUsuario As Integer
    Public idCfgCampo As Integer
    ''' <summary>Text that loads the grid, e.g. "EXEC PEA_" &amp; Me.Name &amp; " 0,'TODOS'".</summary>
    Public NombreProc As String = ""
    Public tipoPantalla As enumTipoPantalla = enumTipoPantalla.Normal
    ''' <summary>When True a ticked row goes through metodoButtonCheck_CheckedChanged, else through
    ''' metodoButtonCheck_CheckedChangedSinAlmacen.</summary>
    Public ControlAlmacen As Boolean
    Public CbAjustarSplitTabPage As TipoEspacio = TipoEspacio.Normal

    Protected Conexion As New DATConSQLServer.ConexionSQLSERVER
    Private ButtonEditAlmacen As New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Grid"
    ''' <summary>
    ''' Runs NombreProc on the data database and shows the result. A Seleccion column is added
    ''' when the procedure brings none.
    ''' </summary>
    Public Overridable Sub RefrescarGrid()
        Try
            If NombreProc Is Nothing OrElse NombreProc.Trim = "" Then Exit Sub
            Dim dt As DataTable = Conexion.CargarDataTable(TextoEjecutable(NombreProc), DATConSQLServer.ConexionSQLSERVER.tipoConsulta.Texto, DATConSQLServer.ConexionSQLSERVER.tipoAcceso.Normal)
            If Not dt.Columns.Contains(ColumnaSeleccion) Then
                Dim col As DataColumn = dt.Columns.Add(ColumnaSeleccion, GetType(Boolean))
                col.SetOrdinal(0)
            End If
            For Each fila As DataRow In dt.Rows
                If IsDBNull(fila(ColumnaSeleccion)) Then fila(ColumnaSeleccion) = False
            Next
            dt.AcceptChanges()
            MostrarDatos(dt)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RefrescarGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>Binds the loaded rows to the grid.</summary>
    Protected Overridable Sub MostrarDatos(ByVal dt As DataTable)
        GC.DataSource = dt
    End Sub

    ''' <summary>Reloads the grid after a process and forgets the rows chosen for it.</summary>
    Public Sub RefrescarDatos()
        dtFilasSeleccionadas.Clear()
        RefrescarGrid()
    End Sub

    ''' <summary>
    ''' A procedure call written without EXEC ("PEA_X '01/01/2010','ZZ'") is sent with it.
    ''' </summary>
    Public Shared Function TextoEjecutable(ByVal texto As String) As String
        Dim t As String = texto.Trim
        Dim primera As String = t.Split(New Char() {" "c, vbTab(0), vbCr(0), vbLf(0), "("c}, 2)(0).ToUpper
        Select Case primera
            Case "SELECT", "EXEC", "EXECUTE", "WITH", "IF", "DECLARE", "SET", "INSERT", "UPDATE", "DELETE", "CREATE", "DROP", "ALTER", "BEGIN", ""
                Return t
            Case Else
                Return "EXEC " & t
        End Select
    End Function

    ''' <summary>The table the grid shows.</summary>
    Protected Overridable ReadOnly Property TablaGrid() As DataTable
        Get
            If TypeOf GC.DataSource Is DataTable Then Return CType(GC.DataSource, DataTable)
            If TypeOf GC.DataSource Is DataView Then Return CType(GC.DataSource, DataView).Table
            Return Nothing
        End Get
    End Property

    ''' <summary>Writes the cell being edited into the grid's table.</summary>
    Protected Overridable Sub ConfirmarEdicion()
        GV.PostEditor()
        GV.UpdateCurrentRow()
    End Sub

    ''' <summary>Ticks or clears every row the grid shows.</summary>
    Protected Sub MarcarFilas(ByVal valor As Boolean)
        Dim dt As DataTable = TablaGrid
        If dt Is Nothing OrElse Not dt.Columns.Contains(ColumnaSeleccion) Then Exit Sub
        ConfirmarEdicion()
        For Each vista As DataRowView In dt.DefaultView
            vista.Row(ColumnaSeleccion) = valor
        Next
    End Sub

    ''' <summary>Copies the ticked rows into dtFilasSeleccionadas (same columns as the grid).</summary>
    Protected Sub CargarFilasSeleccionadas()
        dtFilasSeleccionadas.Reset()
        Dim dt As DataTable = TablaGrid
        If dt Is Nothing Then Exit Sub
        ConfirmarEdicion()
        For Each col As DataColumn In dt.Columns
            dtFilasSeleccionadas.Columns.Add(col.ColumnName, col.DataType)
        Next
        If Not dt.Columns.Contains(ColumnaSeleccion) Then Exit Sub
        For Each fila As DataRow In dt.Rows
            If fila.RowState <> DataRowState.Deleted AndAlso Not IsDBNull(fila(ColumnaSeleccion)) AndAlso CBool(fila(ColumnaSeleccion)) Then
                dtFilasSeleccionadas.Rows.Add(fila.ItemArray)
            End If
        Next
    End Sub
#End Region

#Region "Overridables"
    ''' <summary>
    ''' Runs the action named Caso. The base collects the ticked rows into dtFilasSeleccionadas; the
    ''' subclass then does the work on them.
    ''' </summary>
    Public Overridable Sub EjecutarProceso(ByVal Caso As String)
        Try
            CmBtnEjecutarProceso.Close()
            CargarFilasSeleccionadas()
            EjecutarProcedimientoAccion(Caso)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EjecutarProceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The action's own procedure, PEA_&lt;form&gt;_&lt;Caso&gt;, where the data database holds one: run once per
    ''' ticked row, given the row's columns that its parameters name. Screens without one do the work themselves.
    ''' </summary>
    Protected Sub EjecutarProcedimientoAccion(ByVal Caso As String)
        Dim proc As String = "PEA_" & Me.Name & "_" & Caso
        Dim dt As DataTable
        Conexion.AgregarParametro("proc", proc)
        Try
            dt = Conexion.CargarDataTable("SELECT text FROM syscomments WHERE id = OBJECT_ID(@proc)")
        Finally
            Conexion.Parametros.Clear()
        End Try
        If dt.Rows.Count = 0 Then Exit Sub
        Dim cabecera As String = System.Text.RegularExpressions.Regex.Split(dt.Rows(0)(0).ToString, "\sAS\s", System.Text.RegularExpressions.RegexOptions.IgnoreCase)(0)
        For Each fila As DataRow In dtFilasSeleccionadas.Rows
            For Each m As System.Text.RegularExpressions.Match In System.Text.RegularExpressions.Regex.Matches(cabecera, "@(\w+)")
                If dtFilasSeleccionadas.Columns.Contains(m.Groups(1).Value) Then Conexion.AgregarParametro(m.Groups(1).Value, fila(m.Groups(1).Value))
            Next
            Try
                Conexion.EjecutarProcedimientoAlmacenado(proc)
            Finally
                Conexion.Parametros.Clear()
            End Try
        Next
    End Sub

    ''' <summary>Button of a ButtonEdit cell; the subclasses that add one handle it.</summary>
    Public Overridable Sub ButtonEdit_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    ''' <summary>
    ''' Puts a button in the NomAlmacen cells (the warehouse of the row); pressing it calls
    ''' ButtonEdit_ButtonClick. Call it after the grid is loaded.
    ''' </summary>
    Public Sub crearBoton()
        RemoveHandler ButtonEditAlmacen.ButtonClick, AddressOf ButtonEdit_ButtonClick
        AddHandler ButtonEditAlmacen.ButtonClick, AddressOf ButtonEdit_ButtonClick
        ButtonEditAlmacen.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        If GV.Columns("NomAlmacen") IsNot Nothing Then
            GV.Columns("NomAlmacen").ColumnEdit = ButtonEditAlmacen
            GV.Columns("NomAlmacen").ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
        End If
    End Sub

    ''' <summary>Leaves only the subclass's own buttons on the toolbar.</summary>
    Protected Sub OcultarBotonesGrid()
        btnEjecutarProceso.Visible = False
        btnMarcarTodos.Visible = False
        btnDesMarcarTodos.Visible = False
        btnVerSeleccionados.Visible = False
        btnVerTodos.Visible = False
        btnHerramientas.Visible = False
        btnImprimir.Visible = False
    End Sub

    ''' <summary>Called after a row's Seleccion changed.</summary>
    Public Overridable Sub metodoButtonCheck_CheckedChanged()
    End Sub

    ''' <summary>Row pFila's Seleccion became pValorCol, with ControlAlmacen on.</summary>
    Public Overridable Sub metodoButtonCheck_CheckedChanged(ByVal pFila As Integer, ByVal pValorCol As Boolean)
    End Sub

    ''' <summary>Row pFila's Seleccion became pValorCol, with ControlAlmacen off.</summary>
    Public Overridable Sub metodoButtonCheck_CheckedChangedSinAlmacen(ByVal pFila As Integer, ByVal pValorCol As Boolean)
    End Sub
#End Region

#Region "Eventos"
    Private Sub GV_CellValueChangedBase(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GV.CellValueChanged
        Try
            If e.Column Is Nothing OrElse String.Compare(e.Column.FieldName, ColumnaSeleccion, True) <> 0 Then Exit Sub
            Dim valor As Boolean = Not IsDBNull(e.Value) AndAlso e.Value IsNot Nothing AndAlso CBool(e.Value)
            If ControlAlmacen Then
                metodoButtonCheck_CheckedChanged(e.RowHandle, valor)
            Else
                metodoButtonCheck_CheckedChangedSinAlmacen(e.RowHandle, valor)
            End If
            metodoButtonCheck_CheckedChanged()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Seleccion", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub btnEjecutarProceso_ClickBase(ByVal sender As Object, ByVal e As EventArgs) Handles btnEjecutarProceso.Click
        CmBtnEjecutarProceso.Show(btnEjecutarProceso, New Point(0, btnEjecutarProceso.Height))
    End Sub

    Private Sub CmBtnEjecutarProceso_ItemClickedBase(ByVal sender As Object, ByVal e As ToolStripItemClickedEventArgs) Handles CmBtnEjecutarProceso.ItemClicked
        CmBtnEjecutarProceso.Close()
        CargarFilasSeleccionadas()
        EjecutarProceso(e.ClickedItem.Name)
    End Sub

    Private Sub btnMarcarTodos_ClickBase(ByVal sender As Object, ByVal e As EventArgs) Handles btnMarcarTodos.Click
        MarcarFilas(True)
    End Sub

    Private Sub btnDesMarcarTodos_ClickBase(ByVal sender As Object, ByVal e As EventArgs) Handles btnDesMarcarTodos.Click
        MarcarFilas(False)
    End Sub

    Private Sub btnVerSeleccionados_ClickBase(ByVal sender As Object, ByVal e As EventArgs) Handles btnVerSeleccionados.Click
        Dim dt As DataTable = TablaGrid
        If dt Is Nothing OrElse Not dt.Columns.Contains(ColumnaSeleccion) Then Exit Sub
        ConfirmarEdicion()
        dt.DefaultView.RowFilter = "[" & ColumnaSeleccion & "] = True"
    End Sub

    Private Sub btnVerTodos_ClickBase(ByVal sender As Object, ByVal e As EventArgs) Handles btnVerTodos.Click
        Dim dt As DataTable = TablaGrid
        If dt Is Nothing Then Exit Sub
        dt.DefaultView.RowFilter = ""
    End Sub

    ''' <summary>
    ''' When the screen has filled no print menu of its own (its CmBtnImprimir, the button's strip, is still empty),
    ''' Imprimir offers the screen's reports (CfgInforme of idCfgCampo): Name = NombreInterno, Text = NombreExterno,
    ''' Tag = RutaInforme; the subclass prints the one clicked.
    ''' </summary>
    Private Sub btnImprimir_ClickBase(ByVal sender As Object, ByVal e As EventArgs) Handles btnImprimir.Click
        If btnImprimir.ContextMenuStrip IsNot Nothing AndAlso btnImprimir.ContextMenuStrip.Items.Count > 0 Then
            btnImprimir.ContextMenuStrip.Show(btnImprimir, New Point(0, btnImprimir.Height))
            Exit Sub
        End If
        Try
            If CmBtnImprimir.Items.Count = 0 Then
                Dim con As New DATConSQLServer.ConexionSQLSERVER
                con.AgregarParametro("idCfgCampo", idCfgCampo)
                For Each fila As DataRow In con.CargarDataTable("SELECT NombreInterno, NombreExterno, RutaInforme FROM CfgInforme WHERE idCfgCampo=@idCfgCampo", DATConSQLServer.ConexionSQLSERVER.tipoConsulta.Texto, DATConSQLServer.ConexionSQLSERVER.tipoAcceso.Normal).Rows
                    Dim item As ToolStripItem = CmBtnImprimir.Items.Add(fila("NombreExterno").ToString)
                    item.Name = fila("NombreInterno").ToString
                    item.Tag = fila("RutaInforme").ToString
                Next
            End If
            If CmBtnImprimir.Items.Count > 0 Then CmBtnImprimir.Show(btnImprimir, New Point(0, btnImprimir.Height))
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Imprimir", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub btnHerramientas_ClickBase(ByVal sender As Object, ByVal e As EventArgs) Handles btnHerramientas.Click
        If btnHerramientas.ContextMenuStrip IsNot Nothing Then
            btnHerramientas.ContextMenuStrip.Show(btnHerramientas, New Point(0, btnHerramientas.Height))
        End If
    End Sub
#End Region

#Region "Errores"
    ''' <summary>
    ''' Lists the messages that a process collected (first column of each row) before it stops.
    ''' </summary>
    Public Class FrmCamposVacios
        Inherits Form

        Friend WithEvents GridErrores As DataGridView
        Friend WithEvents btnAceptar As Button

        Public Sub New(ByVal dtErrores As DataTable)
            Me.Text = "Errores encontrados"
            Me.StartPosition = FormStartPosition.CenterParent
            Me.Size = New Size(620, 360)
            Me.MinimizeBox = False
            Me.MaximizeBox = False
            GridErrores = New DataGridView
            GridErrores.Dock = DockStyle.Fill
            GridErrores.ReadOnly = True
            GridErrores.AllowUserToAddRows = False
            GridErrores.AllowUserToDeleteRows = False
            GridErrores.RowHeadersVisible = False
            GridErrores.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            GridErrores.DataSource = dtErrores
            btnAceptar = New Button
            btnAceptar.Text = "Aceptar"
            btnAceptar.Dock = DockStyle.Bottom
            btnAceptar.DialogResult = DialogResult.OK
            Me.AcceptButton = btnAceptar
            Me.Controls.Add(GridErrores)
            Me.Controls.Add(btnAceptar)
        End Sub

        Private Sub btnAceptar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAceptar.Click
            Me.Close()
        End Sub
    End Class
#End Region

End Class
