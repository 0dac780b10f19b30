' Shows a fixed set of database tables in a button bar and lets the user edit the chosen table's
' rows in a grid, saving the changes back to SQL Server. On load the bar is filled from a catalog
' query. Picking an item sets tablaRel, builds a new data adapter and fills the matching DataSet
' table that TDBGrid1 is bound to. Grid inserts, grid updates and the accept action save added and
' changed rows through actualizar, while grid deletes save only rows in the Deleted state. The
' adapter and connection string are shared fields that are set when a table is picked.
Imports NEGFichas
Imports C1.Win.C1TrueDBGrid
Imports NEGGeneral
Imports PREFormFicha.FuncionesFichas

Public Class CalidadPersonal

    Inherits PREFormFicha.FormFicha
#Region "Decalaraciones"
    Dim negfichas As New NEGFichas.General
    Dim neggeneral As New NEGGeneral.General
    Dim ds As New DataSet
    Dim ADAPTADOR As SqlClient.SqlDataAdapter
    Dim CON As New SqlClient.SqlConnection
    Dim cadenaSql As String
    Dim CONEXION As String
    Private tablaTipo As String
    Private alto, ancho, posicion As Integer
#End Region

#Region "Constructores"
    ''' <summary>
    ''' Keeps the size and position values for later: they are applied only when a table item is
    ''' selected, not here.
    ''' </summary>
    Public Sub New(ByVal tablaAbrir As String, ByVal _ancho As Integer, ByVal _alto As Integer, ByVal _posicion As Integer)

        Me.tablaTipo = tablaAbrir
        Me.ancho = _ancho
        Me.alto = _alto
        Me.posicion = _posicion
        ' Llamada necesaria para el diseñador.
        Me.InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub
    ''' <summary>
    ''' Leaves ancho at zero, so selecting a table does not resize the form.
    ''' </summary>
    Public Sub New()
        Me.InitializeComponent()
    End Sub
#End Region

#Region "Procedimientos"


    Private Sub CargarTablasCalidadPersonal()
        Try
            ''Tablas Que se permiten modificar
            Me.bntBarFicha.Groups.AddRange(New Janus.Windows.ButtonBar.ButtonBarGroup() {Me.negfichas.CrearTab(" SELECT         sysobjects.name,       sysobjects.name AS Value " & _
                    " FROM         sysobjects INNER JOIN " & _
                    "       sysproperties ON sysobjects.id = sysproperties.id " & _
                    " WHERE        (sysobjects.xtype = 'u') AND        (sysproperties.[value] IS NOT NULL) AND        (sysproperties.type = 4) AND" & _
                    "         (sysobjects.name in (" & _
                    "                      'Persimplicado', " & _
                    "                    'PersonalPlanificado', " & _
                    "                    'PersonalReal', " & _
                    "                    'PersonCreacion', " & _
                    "                    'PersonModificacion', " & _
                    "                    'PersResponsable', " & _
                    "                    'PersRespSeg', " & _
                    "                    'Prsexterno', " & _
                    "                    'Prsinterno')) " & _
                    " GROUP BY sysobjects.name ")})
            ' Titles the first group, which the code takes to be the group that was just added.
            Me.bntBarFicha.Groups.Item(0).Text = "Personal Calidad"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarTablasCalidadPersonal", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Sub actualizar()
        Dim tablaPres As DataTable = Me.ds.Tables.Item(Me.tablaRel)
        ' The command builder creates insert, update and delete commands from the adapter's
        ' SELECT. It needs the key columns that AddWithKey loads.
        Dim cb As New SqlClient.SqlCommandBuilder(ADAPTADOR)
        Try
            cb.QuotePrefix = "["
            cb.QuoteSuffix = "]"
            Me.CONEXION = Me.negfichas.DevolverCadenaConexion()
            Me.CON.ConnectionString = CONEXION
            Me.CON.Open()
            ' CurrentRows takes added, modified and unchanged rows. Update skips the unchanged
            ' ones, and deleted rows are left out, so deletions go through TDBGrid1_AfterDelete.
            Me.ADAPTADOR.Update(tablaPres.Select(Nothing, Nothing, DataViewRowState.CurrentRows))
            ADAPTADOR.AcceptChangesDuringUpdate = True
            Me.CON.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "actualizar", MessageBoxButtons.OK, MessageBoxIcon.Error)
            CON.Close()
        End Try
    End Sub

#End Region

#Region "Load Form"
    Private Sub CalidadPersonal_T_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.TDBGridBTN.Visible = False
            Me.bntBarFicha.Visible = True
            Me.bntBarFicha.Dock = DockStyle.Fill
            Call CargarTablasCalidadPersonal()
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Name.ToUpper, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

#Region "Barra de botones"

    Public Sub bntBarFicha_SelectingItem(ByVal sender As Object, ByVal e As Janus.Windows.ButtonBar.ItemCancelEventArgs) Handles bntBarFicha.SelectingItem
        ' The item's Tag holds the table name, which every later save depends on.
        Me.tablaRel = e.Item.Tag.ToString
        ' A zero width means the parameterless constructor was used, so the form keeps its size.
        If Me.ancho <> 0 Then
            Me.Width = Me.ancho
            Me.Height = Me.alto
            Me.Top = 57
        End If

        ' Clear removes rows from every table already in the DataSet but keeps those tables. Fill
        ' then reloads only the selected one.
        ds.Clear()
        Dim cadenaSql As String

        '<---  CreaDataAdapter        

        CONEXION = Me.negfichas.DevolverCadenaConexion()
        ' Any closing bracket in the name is doubled before quoting. For example, Pers]X becomes
        ' [Pers]]X].
        cadenaSql = "SELECT * FROM [" & tablaRel.Replace("]", "]]") & "]"
        ADAPTADOR = New SqlClient.SqlDataAdapter(cadenaSql, CONEXION)
        ' AddWithKey brings in the primary key, which the command builder needs to write updates
        ' and deletes.
        ADAPTADOR.MissingSchemaAction = MissingSchemaAction.AddWithKey
        ADAPTADOR.Fill(ds, tablaRel)
        Me.TDBGrid1.DataSource = Me.ds.Tables(tablaRel)
    End Sub

#End Region

#Region "Cuadricula"

    ''' <summary>
    ''' Empty override, so the inherited implementation is not called.
    ''' </summary>
    Public Overrides Sub TDBGrid1_RowColChange(ByVal sender As Object, ByVal e As C1.Win.C1TrueDBGrid.RowColChangeEventArgs) Handles TDBGrid1.RowColChange

    End Sub

    ''' <summary>
    ''' Empty override, so double-clicking a row does nothing on this form.
    ''' </summary>
    Public Overrides Sub TDBGrid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDBGrid1.DoubleClick
    End Sub

    ''' <summary>
    ''' Each inserted grid row is saved at once.
    ''' </summary>
    Private Sub TDBGrid1_AfterInsert(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDBGrid1.AfterInsert
        actualizar()
    End Sub

    Private Sub TDBGrid1_AfterDelete(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDBGrid1.AfterDelete
        Dim tablaPres As DataTable = Me.ds.Tables.Item(Me.tablaRel)
        Dim cb As New SqlClient.SqlCommandBuilder(ADAPTADOR)
        Try
            cb.QuotePrefix = "["
            cb.QuoteSuffix = "]"
            CON.ConnectionString = CONEXION
            CON.Open()
            ' Any exception from Update is shown here after the connection is closed.
            ADAPTADOR.Update(tablaPres.Select(Nothing, Nothing, DataViewRowState.Deleted))
            CON.Close()
        Catch excepcion As Exception
            CON.Close()
            MessageBox.Show(excepcion.Message)

        End Try
    End Sub

    Private Sub TDBGrid1_AfterUpdate(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDBGrid1.AfterUpdate
        actualizar()
    End Sub
#End Region

#Region "Botones Principales"

    ''' <summary>La ficha no tiene cabecera: Guardar graba la cuadrícula de la tabla elegida.</summary>
    Public Overrides Sub MetodoBotonAceptar()
        ' Skips saving when no table has been selected yet, because the adapter is still Nothing.
        If ADAPTADOR IsNot Nothing Then actualizar()
    End Sub

    Public Overrides Sub TBtnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnCerrar.Click

        Dim puntTapada As Boolean = False
        ' Removes the open-window record keyed by "op" plus the form name. For a form named
        ' CalidadPersonal the key is "opCalidadPersonal". The accept button does the same before
        ' closing.
        negfichas.EliminarVentanaAbierta("op" & Me.Name.ToString, idUsuario, puntTapada)
        Me.Close()
    End Sub

    Public Overrides Sub TBtnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click
        Dim puntTapada As Boolean = False
        negfichas.EliminarVentanaAbierta("op" & Me.Name.ToString, idUsuario, puntTapada)
        Me.Close()
    End Sub

    Private Sub CalidadPersonal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            ' F1 opens the help file at a relative path on a fixed topic ID.
            Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "3101")
        End If
    End Sub
#End Region

End Class
