''' <summary>
''' Search dialog on the DevExpress grid. It shows the rows of a table, a procedure or a query; the
''' row the user accepts (double-click, Enter or Aceptar) is left in FilaADevolver, which stays
''' Nothing when the dialog is cancelled.
''' </summary>
Public Class frmBuscar

    ''' <summary>
    ''' How the second argument of the constructor is read. Tabla: a table name, read whole.
    ''' Procedimiento: a procedure call such as "PBuscar_cliente 0, 'GENERAL'". Consulta: a query.
    ''' The other names are the callers' spellings of these three.
    ''' </summary>
    Public Enum TipoCarga
        Tabla = 0
        Predeterminada = 0
        CargaConFiltro = 0
        ConsultaSQL = 0
        Entidad = 0
        LibreConWhere = 0
        Nuevo = 0
        Procedimiento = 1
        StoreProcedure = 1
        StoredProcedure = 1
        Store = 1
        CargaSP = 1
        SPDevuelveDataTable = 1
        TipoProcedimientoGenerico = 1
        consulta = 1
        desdeConsulta = 1
        Define_SQL = 1
        TCConsulta = 1
        TCGrid = 1
        asignado = 1
        AsignarDatos = 1
        Automaticamente = 1
        BusquedaAG = 1
        CargaManual = 1
        CargaNombres = 1
        cargarGrid = 1
        FiltrandoEnBo = 1
        frmBuscarExec = 1
        SinTablas = 1
        SinTags = 1
        TotalmenteEnMemoria = 1
        SQL = 2
        SQLDirecto = 2
        sqlSinVistas = 2
        cadena_consulta = 2
        CargaDinamica = 2
        CargaEnModoLista = 2
        CargaNormal = 2
        CargaTodos = 2
        ConSQL = 2
        Dataset = 2
        DataTable = 2
        Directo = 2
        PalabraClave = 2
        paraSeleccionarUnaFila = 2
        txQuery = 2
    End Enum

    Private ReadOnly mTipo As TipoCarga
    Private ReadOnly mTexto As String
    Private mFila As DataRow

    ''' <summary>Table the caller searches for (its own name for the search).</summary>
    Public ReadOnly Tabla As String

    ''' <summary>The values of the @names that the statement uses, sent as parameters.</summary>
    Public ReadOnly Parametros As New Dictionary(Of String, Object)

    ''' <param name="pTipo">How pTexto is read.</param>
    ''' <param name="pTexto">Table name, procedure call or query.</param>
    ''' <param name="pTitulo">Caption of the dialog.</param>
    ''' <param name="pTabla">Table the caller searches for.</param>
    Public Sub New(ByVal pTipo As TipoCarga, ByVal pTexto As String, ByVal pTitulo As String, ByVal pTabla As String)
        InitializeComponent()
        mTipo = pTipo
        mTexto = pTexto
        Tabla = pTabla
        Me.Text = pTitulo
    End Sub

    ''' <summary>The accepted row; Nothing when the dialog was cancelled.</summary>
    Public ReadOnly Property FilaADevolver() As DataRow
        Get
            Return mFila
        End Get
    End Property

    ''' <summary>Statement sent to the data database for this search.</summary>
    Public Function SentenciaCarga() As String
        Dim t As String = mTexto.Trim
        If mTipo = TipoCarga.Tabla Then Return "SELECT * FROM " & t
        Dim primera As String = t.Split(New Char() {" "c, vbTab(0), vbCr(0), vbLf(0), "("c}, 2)(0).ToUpper
        Select Case primera
            Case "SELECT", "EXEC", "EXECUTE", "WITH", "IF", "DECLARE", "SET", ""
                Return t
            Case Else
                Return "EXEC " & t
        End Select
    End Function

    Private Sub frmBuscar_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            Dim con As New DATConSQLServer.ConexionSQLSERVER
            For Each p As KeyValuePair(Of String, Object) In Parametros
                con.AgregarParametro(p.Key, p.Value)
            Next
            Dim dt As DataTable = con.CargarDataTable(SentenciaCarga(), DATConSQLServer.ConexionSQLSERVER.tipoConsulta.Texto, DATConSQLServer.ConexionSQLSERVER.tipoAcceso.Normal)
            GC.DataSource = dt.DefaultView
            GV.BestFitColumns()
            LbResultados.Text = dt.Rows.Count & " registros"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Buscar", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>Keeps the rows in which some column contains the typed text.</summary>
    Private Sub txtFiltro_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtFiltro.TextChanged
        Dim dt As DataTable = TryCast(GC.DataSource, DataView)?.Table
        If dt Is Nothing Then Exit Sub
        Dim texto As String = txtFiltro.Text.Replace("'", "''").Replace("[", "[[]").Replace("%", "[%]").Replace("*", "[*]")
        If texto = "" Then
            dt.DefaultView.RowFilter = ""
        Else
            dt.DefaultView.RowFilter = String.Join(" OR ", (From c As DataColumn In dt.Columns Select "CONVERT([" & c.ColumnName & "], 'System.String') LIKE '%" & texto & "%'").ToArray)
        End If
        LbResultados.Text = dt.DefaultView.Count & " registros"
    End Sub

    ''' <summary>Takes the focused row and closes the dialog.</summary>
    Public Sub Aceptar()
        If GV.FocusedRowHandle < 0 Then Exit Sub
        mFila = GV.GetDataRow(GV.FocusedRowHandle)
        If mFila Is Nothing Then Exit Sub
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAceptar.Click
        Aceptar()
    End Sub

    Private Sub GC_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles GC.DoubleClick
        Aceptar()
    End Sub

    Private Sub GC_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles GC.KeyDown
        If e.KeyCode = Keys.Enter Then Aceptar()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancelar.Click
        mFila = Nothing
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

End Class
