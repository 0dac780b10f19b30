''' <summary>
''' Search dialog on the TrueDBGrid, in three ways of calling it:
''' - (colID, colDesc, sql [, opcional1, opcional2, datos]): shows the rows of sql, or of datos when
'''   given; the accepted row is read back through DevolverColID, DevolverColDesc, DevolverColOpcional1
'''   and DevolverColOpcional2 ("" when cancelled).
''' - (sql, entidad, contenedor, tablaRel [, datos]): the accepted row is written into the text boxes
'''   of contenedor whose CbBuscarEntidad is entidad, each at its column CbBuscarPosicion.
''' - (entidad, contenedor, tablaRel, dtSeguridad, idUsuario [, esFichaEstandar], idTabla, datos): as
'''   above, with the rows of the procedure PBuscar_&lt;entidad&gt; (@opcional = idTabla, @caso = tablaRel).
''' </summary>
Public Class FRMBuscar

    Private ReadOnly mColID As String = ""
    Private ReadOnly mColDesc As String = ""
    Private ReadOnly mColOpcional1 As String = ""
    Private ReadOnly mColOpcional2 As String = ""
    Private ReadOnly mSQL As String = ""
    Private ReadOnly mEntidad As String = ""
    Private ReadOnly mContenedor As Control
    Private ReadOnly mTablaRel As String = ""
    Private ReadOnly mEsFichaEstandar As Boolean = True
    Private ReadOnly mIdTabla As Integer
    Private mDatos As DataTable

    Private mDevolverColID As String = ""
    Private mDevolverColDesc As String = ""
    Private mDevolverColOpcional1 As String = ""
    Private mDevolverColOpcional2 As String = ""

    Public ReadOnly dtSeguridad As DataTable
    Public ReadOnly idUsuario As Integer

    ''' <summary>Picker: the caller reads the chosen row through the DevolverCol* properties.</summary>
    Public Sub New(ByVal colID As String, ByVal colDesc As String, ByVal sql As String, Optional ByVal colOpcional1 As String = "", Optional ByVal colOpcional2 As String = "", Optional ByVal datos As DataTable = Nothing)
        InitializeComponent()
        mColID = colID
        mColDesc = colDesc
        mSQL = sql
        mColOpcional1 = colOpcional1
        mColOpcional2 = colOpcional2
        mDatos = datos
    End Sub

    ''' <summary>Fills the boxes of contenedor that search entidad with the rows of sql.</summary>
    Public Sub New(ByVal sql As String, ByVal entidad As String, ByVal contenedor As Control, ByVal tablaRel As String, Optional ByVal datos As DataTable = Nothing)
        InitializeComponent()
        mSQL = sql
        mEntidad = entidad
        mContenedor = contenedor
        mTablaRel = tablaRel
        mDatos = datos
    End Sub

    ''' <summary>Fills the boxes of contenedor that search entidad with the rows of PBuscar_entidad.</summary>
    Public Sub New(ByVal entidad As String, ByVal contenedor As Control, ByVal tablaRel As String, ByVal pdtSeguridad As DataTable, ByVal pidUsuario As Integer, Optional ByVal idTabla As Integer = 0, Optional ByVal datos As DataTable = Nothing)
        Me.New(entidad, contenedor, tablaRel, pdtSeguridad, pidUsuario, EnPanel1(contenedor, entidad), idTabla, datos)
    End Sub

    ' Without the flag: the panel of a SplitContainer that holds the entity's boxes, Panel1 in the record forms,
    ' Panel2 in the financial documents' header.
    Private Shared Function EnPanel1(ByVal contenedor As Control, ByVal entidad As String) As Boolean
        Dim sc As SplitContainer = TryCast(contenedor, SplitContainer)
        If sc Is Nothing Then Return True
        Return Not sc.Panel2.Controls.OfType(Of CLPTextBox.TextBoxEx)().Any(Function(t) t.CbBuscarEntidad = entidad) OrElse
            sc.Panel1.Controls.OfType(Of CLPTextBox.TextBoxEx)().Any(Function(t) t.CbBuscarEntidad = entidad)
    End Function

    ''' <param name="esFichaEstandar">For a SplitContainer: True fills its Panel1, False its Panel2.</param>
    Public Sub New(ByVal entidad As String, ByVal contenedor As Control, ByVal tablaRel As String, ByVal pdtSeguridad As DataTable, ByVal pidUsuario As Integer, ByVal esFichaEstandar As Boolean, ByVal idTabla As Integer, Optional ByVal datos As DataTable = Nothing)
        InitializeComponent()
        mEntidad = entidad
        mContenedor = contenedor
        mTablaRel = tablaRel
        dtSeguridad = pdtSeguridad
        idUsuario = pidUsuario
        mEsFichaEstandar = esFichaEstandar
        mIdTabla = idTabla
        mDatos = datos
    End Sub

#Region "Resultado"
    Public ReadOnly Property DevolverColID() As String
        Get
            Return mDevolverColID
        End Get
    End Property

    Public ReadOnly Property DevolverColDesc() As String
        Get
            Return mDevolverColDesc
        End Get
    End Property

    Public ReadOnly Property DevolverColOpcional1() As String
        Get
            Return mDevolverColOpcional1
        End Get
    End Property

    Public ReadOnly Property DevolverColOpcional2() As String
        Get
            Return mDevolverColOpcional2
        End Get
    End Property

    ''' <summary>The rows the dialog shows.</summary>
    Public ReadOnly Property Datos() As DataTable
        Get
            Return mDatos
        End Get
    End Property
#End Region

#Region "Carga"
    ''' <summary>Loads the rows (unless the caller gave them) into the grid.</summary>
    Public Sub CargarDatos()
        If mDatos Is Nothing Then
            If mSQL <> "" Then
                Dim con As New DATConSQLServer.ConexionSQLSERVER
                mDatos = con.CargarDataTable(TextoEjecutable(mSQL), DATConSQLServer.ConexionSQLSERVER.tipoConsulta.Texto, DATConSQLServer.ConexionSQLSERVER.tipoAcceso.Normal)
            ElseIf mEntidad <> "" Then
                Dim neg As New NEGFichas.General
                mDatos = neg.EjecutarProcedimientoAlmacenado("PBuscar_" & mEntidad, mIdTabla, mTablaRel, NEGGeneral.General.tipoAcceso.D)
            End If
        End If
        TDBGrid.DataSource = mDatos
        If mDatos IsNot Nothing Then LbResultados.Text = mDatos.Rows.Count & " registros"
    End Sub

    ''' <summary>A procedure call written without EXEC is sent with it.</summary>
    Private Shared Function TextoEjecutable(ByVal texto As String) As String
        Dim t As String = texto.Trim
        Dim primera As String = t.Split(New Char() {" "c, vbTab(0), vbCr(0), vbLf(0), "("c}, 2)(0).ToUpper
        Select Case primera
            Case "SELECT", "EXEC", "EXECUTE", "WITH", "IF", "DECLARE", "SET"
                Return t
            Case Else
                Return "EXEC " & t
        End Select
    End Function

    Private Sub FRMBuscar_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            CargarDatos()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Buscar", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

#Region "Aceptar"
    ''' <summary>Value of the grid's current row in the column named nombre ("TABLA.COLUMNA" allowed).</summary>
    Private Function ValorColumna(ByVal nombre As String) As String
        If nombre Is Nothing Then Return ""
        nombre = nombre.Trim
        If nombre.Contains(".") Then nombre = nombre.Substring(nombre.LastIndexOf("."c) + 1)
        If nombre = "" OrElse Not mDatos.Columns.Contains(nombre) Then Return ""
        Dim valor As Object = TDBGrid.Columns(mDatos.Columns(nombre).Ordinal).Value
        If valor Is Nothing OrElse IsDBNull(valor) Then Return ""
        Return valor.ToString
    End Function

    ''' <summary>Takes the grid's current row and closes the dialog.</summary>
    Public Sub Aceptar()
        If mDatos Is Nothing OrElse mDatos.Rows.Count = 0 Then Exit Sub
        If mContenedor IsNot Nothing Then
            Dim neg As New NEGFichas.General
            neg.EditarRelacion(mContenedor, mDatos, TDBGrid, mTablaRel, mEntidad, mEsFichaEstandar)
        Else
            mDevolverColID = ValorColumna(mColID)
            mDevolverColDesc = ValorColumna(mColDesc)
            mDevolverColOpcional1 = ValorColumna(mColOpcional1)
            mDevolverColOpcional2 = ValorColumna(mColOpcional2)
        End If
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAceptar.Click
        Aceptar()
    End Sub

    Private Sub TDBGrid_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TDBGrid.DoubleClick
        Aceptar()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancelar.Click
        mDevolverColID = ""
        mDevolverColDesc = ""
        mDevolverColOpcional1 = ""
        mDevolverColOpcional2 = ""
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

End Class
