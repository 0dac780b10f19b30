' Lists database user tables whose names start with "Tip" and that carry a type-3 extended
' property, shows them as items in a button bar, and loads the chosen table into an editable grid.
' Choosing an item sets tablaRel, fills the shared DataSet and replaces the shared adapter. Grid
' inserts, updates and deletes then send changes back through that same adapter, with a command
' builder creating the SQL. An item must therefore be selected before any grid edit can be saved.
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports NEGFichas
Imports NEGGeneral
Public Class FormTablaTipo
    Dim cadenaSql As String
    Dim objNegFichas As New NEGFichas.General
    Dim objNegGeneral As New NEGGeneral.General
    Dim ds As New DataSet
    ''' <summary>
    ''' Shared between loading and saving: it is replaced on every selection, and the command
    ''' builders attach to whichever adapter is current when an edit happens.
    ''' </summary>
    Dim ADAPTADOR As SqlDataAdapter
    Dim CONEXION As String
    Dim CON As New SqlConnection
    Private tablaTipo As String
    Private alto As Integer
    Private ancho As Integer
    Private posicion As Integer
    ''' <summary>
    ''' Stores the table to preselect and the window size; posicion is set to 92 whatever _posicion
    ''' holds.
    ''' </summary>
    Public Sub New(ByVal tablaAbrir As String, ByVal _ancho As Integer, ByVal _alto As Integer, ByVal _posicion As Integer)

        ' Llamada necesaria para el Diseñador de Windows Forms.
        Try
            InitializeComponent()

            tablaTipo = tablaAbrir
            ancho = _ancho
            alto = _alto
            posicion = 92
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Constructor Con Parametros - " + Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    Public Sub New()

        ' Llamada necesaria para el Diseñador de Windows Forms.
        Try
            InitializeComponent()


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Constructor Sin Parametros - " + Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    Private Sub frmTip_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Joins sysobjects with sysproperties to keep user tables (xtype 'u') that have a non-null
        ' property of type 3 and a name starting with "Tip"; CrearTab turns the result into the
        ' button bar group.
        cadenaSql = " SELECT        sysobjects.name,        sysproperties.[value] " + _
                    "FROM        sysobjects INNER JOIN       sysproperties ON sysobjects.id = sysproperties.id " + _
                    "WHERE        (sysobjects.xtype = 'u') AND        (sysproperties.[value] IS NOT NULL) AND        (sysproperties.type = 3)" + _
                    "and        (sysobjects.name  LIKE 'Tip%')"

        Me.TopMost = False


        Me.bntBarFicha.Groups.AddRange(New Janus.Windows.ButtonBar.ButtonBarGroup() {objNegFichas.CrearTab(cadenaSql)})

        Me.bntBarFicha.Groups.Item(0).Text = "EvdeLia"

        Try
            ' An empty tablaTipo selects the first item; otherwise the item is looked up by that
            ' key. If the lookup throws, the catch retries the key in the second group, and an
            ' error there leaves Load.
            If Not tablaTipo = "" Then
                Me.bntBarFicha.SelectedItem = Me.bntBarFicha.Groups.Item(0).Items.Item(tablaTipo)
            Else
                Me.bntBarFicha.SelectedItem = Me.bntBarFicha.Groups.Item(0).Items.Item(0)
            End If

        Catch ex As Exception
            Me.bntBarFicha.SelectedItem = Me.bntBarFicha.Groups.Item(1).Items.Item(tablaTipo)

        End Try

    End Sub
    Public Sub bntBarFicha_SelectingItem(ByVal sender As System.Object, ByVal e As Janus.Windows.ButtonBar.ItemCancelEventArgs) Handles bntBarFicha.SelectingItem
        ' The item's Tag holds the table name, which every later handler reads through tablaRel.
        tablaRel = e.Item.Tag.ToString()
        ' A width of zero, as left by the parameterless constructor, keeps the designer size and
        ' position.
        If ancho <> 0 Then

            Me.Width = ancho
            Me.Height = alto

            Me.Top = posicion
            Me.Left = 1

        End If
        ' Clear removes rows but keeps the tables, so Fill reloads into a table of the same name.
        ds.Clear()
        Dim Sql As String = "SELECT * FROM " + tablaRel + " "
        CONEXION = objNegFichas.DevolverCadenaConexion()
        Dim SQL2 As String
        ' Brackets the name and doubles any closing bracket, so a]b becomes [a]]b].
        SQL2 = "SELECT * FROM [" + tablaRel.Replace("]", "]]") + "]"
        ADAPTADOR = New SqlDataAdapter(SQL2, CONEXION)
        ' Adding the primary key lets the command builder generate key-based UPDATE and DELETE
        ' commands.
        ADAPTADOR.MissingSchemaAction = MissingSchemaAction.AddWithKey     'ADVIERTE DE QUE EXISTAN CLAVES PRIMARIAS 
        ADAPTADOR.Fill(ds, tablaRel)
        Me.TDBGrid1.DataSource = ds.Tables(tablaRel)
        Try

        Catch ex As Exception
        End Try
    End Sub
    Public Overrides Sub TDBGrid1_RowColChange(ByVal sender As Object, ByVal e As C1.Win.C1TrueDBGrid.RowColChangeEventArgs) Handles TDBGrid1.RowColChange

    End Sub
    Public Overrides Sub TDBGrid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDBGrid1.DoubleClick

    End Sub
    Private Overloads Sub TDBGrid1_AfterInsert(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDBGrid1.AfterInsert
        actualizar()
    End Sub

    ''' <summary>
    ''' Sends only rows in the Deleted state, using the connection string read at the last
    ''' selection.
    ''' </summary>
    Private Sub TDBGrid1_AfterDelete(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDBGrid1.AfterDelete
        Dim tabla As DataTable
        Dim commandBuilder As SqlCommandBuilder

        tabla = ds.Tables(tablaRel)
        commandBuilder = New SqlCommandBuilder(ADAPTADOR)
        Try
            commandBuilder.QuotePrefix = "["
            commandBuilder.QuoteSuffix = "]"
            CON.ConnectionString = CONEXION
            CON.Open()
            ADAPTADOR.Update(tabla.Select(Nothing, Nothing, DataViewRowState.Deleted))
            CON.Close()
        Catch sqlExcept As Exception
            CON.Close()
            MessageBox.Show(sqlExcept.Message)
        End Try
    End Sub

    Private Sub TDBGrid1_AfterUpdate(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDBGrid1.AfterUpdate
        actualizar()
    End Sub

    Private Sub TDBGrid1_BeforeInsert(ByVal sender As Object, ByVal e As C1.Win.C1TrueDBGrid.CancelEventArgs) Handles TDBGrid1.BeforeInsert
    End Sub

    ''' <summary>
    ''' Removes this window's "op"-prefixed registration for the current user before closing.
    ''' </summary>
    Public Overrides Sub TBtnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnCerrar.Click
        objNegFichas.EliminarVentanaAbierta("op" + Me.Name.ToString(), CInt(idUsuario), False)
        Me.Close()
    End Sub

    Public Overrides Sub TBtnAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click
        objNegFichas.EliminarVentanaAbierta("op" + Me.Name.ToString(), CInt(idUsuario), False)
        Me.Close()

    End Sub

    ''' <summary>
    ''' Sends every current row, meaning added, modified and unchanged rows; unchanged rows produce
    ''' no command.
    ''' </summary>
    Public Sub actualizar()

        Dim tabla As DataTable
        Dim commandBuilder As SqlCommandBuilder

        tabla = ds.Tables(tablaRel)
        commandBuilder = New SqlCommandBuilder(ADAPTADOR)
        Try
            commandBuilder.QuotePrefix = "["
            commandBuilder.QuoteSuffix = "]"
            CONEXION = objNegFichas.DevolverCadenaConexion()
            CON.ConnectionString = CONEXION
            CON.Open()
            ADAPTADOR.Update(tabla.Select(Nothing, Nothing, DataViewRowState.CurrentRows))
            ADAPTADOR.AcceptChangesDuringUpdate = True
            CON.Close()

        Catch ex As Exception
            ' The message is shown before CON is closed, so the connection stays open until the
            ' dialog is dismissed.
            MessageBox.Show(ex.Message, "actualizar", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            CON.Close()
        End Try

    End Sub


End Class
