''' <summary>
''' Saved queries of a list. The queries of the list NombreForm are its procedures
''' NombreForm_&lt;NombreConsulta&gt;; the one the user accepts becomes his predefined Consulta row for
''' the list (created the first time), which is what the list loads.
''' </summary>
Public Class PREConsultasAdvGrid

    ''' <summary>
    ''' The list's name works in two ways: it is the prefix of its procedures, and it is the
    ''' NombreForm key of its Consulta rows.
    ''' </summary>
    Private ReadOnly mNombreForm As String
    Private ReadOnly mIdUsuario As Integer
    ''' <summary>
    ''' This starts as the id the caller passed in, and ElegirConsulta replaces it. Load uses it to
    ''' preselect a query; a value of 0 or less means the user's predefined row is chosen instead.
    ''' </summary>
    Private mIdConsulta As Integer
    ''' <summary>
    ''' Every query uses this one connection. Parameters pile up on it, so each call clears them in
    ''' a Finally block; otherwise the next statement would carry stale parameters.
    ''' </summary>
    Private ReadOnly Conexion As New DATConSQLServer.ConexionSQLSERVER

    ''' <summary>True when opened from an open list to change its query.</summary>
    Public ReadOnly Modificar As Boolean
    Public ReadOnly TablaTemporal As String
    ''' <summary>Grid of the list the query is for.</summary>
    Public ReadOnly GridLista As DevExpress.XtraGrid.GridControl

    Public Sub New(ByVal pNombreForm As String, ByVal pModificar As Boolean, ByVal pIdUsuario As Integer, ByVal pTablaTemporal As String, ByVal pGrid As DevExpress.XtraGrid.GridControl, ByVal pIdConsulta As Integer)
        InitializeComponent()
        mNombreForm = pNombreForm
        Modificar = pModificar
        mIdUsuario = pIdUsuario
        TablaTemporal = pTablaTemporal
        GridLista = pGrid
        mIdConsulta = pIdConsulta
        Me.Text = "Consultas de " & pNombreForm
    End Sub

    ''' <summary>The accepted query (idConsulta); the one given when nothing was accepted.</summary>
    Public ReadOnly Property idConsulta() As Integer
        Get
            Return mIdConsulta
        End Get
    End Property

    ''' <summary>Names of the list's queries: its procedures NombreForm_X, and the user's Consulta rows.</summary>
    Public Function ConsultasDisponibles() As List(Of String)
        Dim nombres As New List(Of String)
        Dim prefijo As String = mNombreForm & "_"
        Try
            ' The trailing % makes LIKE return every procedure whose name begins with the prefix.
            ' For example, the list Clientes matches Clientes_Activos.
            Conexion.AgregarParametro("prefijo", prefijo & "%")
            Dim dt As DataTable = Conexion.CargarDataTable("SELECT name FROM sysobjects WHERE type='P' AND name LIKE @prefijo ORDER BY name")
            For Each fila As DataRow In dt.Rows
                Dim nombre As String = fila(0).ToString
                ' In LIKE, _ matches any single character, so ClientesXActivos would also come
                ' back; this ordinal check drops it. The length check drops a procedure named only
                ' Clientes_. The Substring keeps the query name, so Clientes_Activos gives
                ' Activos.
                If nombre.StartsWith(prefijo, StringComparison.OrdinalIgnoreCase) AndAlso nombre.Length > prefijo.Length Then
                    nombres.Add(nombre.Substring(prefijo.Length))
                End If
            Next
        Finally
            Conexion.Parametros.Clear()
        End Try
        ' The user's saved query names are appended after the procedure names. A name that differs
        ' only in case from one already listed is skipped, so no name appears twice.
        For Each fila As DataRow In ConsultasUsuario().Rows
            Dim nombre As String = fila("NombreConsulta").ToString
            If Not nombres.Exists(Function(n) String.Compare(n, nombre, True) = 0) Then nombres.Add(nombre)
        Next
        Return nombres
    End Function

    Private Function ConsultasUsuario() As DataTable
        Try
            Conexion.AgregarParametro("idUsuario", mIdUsuario)
            Conexion.AgregarParametro("NombreForm", mNombreForm)
            Return Conexion.CargarDataTable("SELECT idConsulta, NombreConsulta, Predefinida FROM Consulta WHERE idUsuario=@idUsuario AND NombreForm=@NombreForm")
        Finally
            Conexion.Parametros.Clear()
        End Try
    End Function

    ''' <summary>
    ''' Makes nombreConsulta the user's predefined query of the list (creating its Consulta row) and
    ''' returns its idConsulta.
    ''' </summary>
    Public Function ElegirConsulta(ByVal nombreConsulta As String) As Integer
        ' -1 marks a name for which the user has no Consulta row yet.
        Dim id As Integer = -1
        For Each fila As DataRow In ConsultasUsuario().Rows
            If String.Compare(fila("NombreConsulta").ToString, nombreConsulta, True) = 0 Then id = CInt(fila("idConsulta"))
        Next
        Try
            If id < 0 Then
                ' The new id is the highest existing id plus one. On an empty table, ISNULL turns
                ' the null MAX into 0, so the first id is 1.
                id = CInt(Conexion.CargarDataTable("SELECT ISNULL(MAX(idConsulta), 0) + 1 FROM Consulta").Rows(0)(0))
                Conexion.AgregarParametro("idConsulta", id)
                Conexion.AgregarParametro("idUsuario", mIdUsuario)
                Conexion.AgregarParametro("NombreForm", mNombreForm)
                Conexion.AgregarParametro("NombreConsulta", nombreConsulta)
                Conexion.EjecutarSQL("INSERT INTO Consulta (idConsulta, idUsuario, NombreForm, NombreConsulta, Predefinida) VALUES (@idConsulta, @idUsuario, @NombreForm, @NombreConsulta, 0)")
                ' The parameters are cleared here because the UPDATE below adds idConsulta,
                ' idUsuario and NombreForm again.
                Conexion.Parametros.Clear()
            End If
            Conexion.AgregarParametro("idConsulta", id)
            Conexion.AgregarParametro("idUsuario", mIdUsuario)
            Conexion.AgregarParametro("NombreForm", mNombreForm)
            ' One statement sets Predefinida to 1 on the chosen row and to 0 on every other row of
            ' this user and list. That leaves exactly one predefined query for the list.
            Conexion.EjecutarSQL("UPDATE Consulta SET Predefinida = CASE WHEN idConsulta=@idConsulta THEN 1 ELSE 0 END WHERE idUsuario=@idUsuario AND NombreForm=@NombreForm")
        Finally
            Conexion.Parametros.Clear()
        End Try
        mIdConsulta = id
        Return id
    End Function

    Private Sub PREConsultasAdvGrid_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            lstConsultas.Items.Clear()
            For Each nombre As String In ConsultasDisponibles()
                lstConsultas.Items.Add(nombre)
            Next
            For Each fila As DataRow In ConsultasUsuario().Rows
                ' A row is preselected when it has the id that was passed in. When no id was
                ' given, the predefined row is used, and a null Predefinida counts as not
                ' predefined. If several rows match, the last one wins.
                If CInt(fila("idConsulta")) = mIdConsulta OrElse (mIdConsulta <= 0 AndAlso Not IsDBNull(fila("Predefinida")) AndAlso CBool(fila("Predefinida"))) Then
                    lstConsultas.SelectedItem = lstConsultas.Items.Cast(Of String).FirstOrDefault(Function(n) String.Compare(n, fila("NombreConsulta").ToString, True) = 0)
                End If
            Next
            ' If nothing could be preselected, the first name is selected so Aceptar has a choice.
            If lstConsultas.SelectedIndex < 0 AndAlso lstConsultas.Items.Count > 0 Then lstConsultas.SelectedIndex = 0
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consultas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAceptar.Click, lstConsultas.DoubleClick
        If lstConsultas.SelectedItem Is Nothing Then Exit Sub
        Try
            ' If ElegirConsulta throws, the error is shown and the dialog stays open with its
            ' result unchanged.
            ElegirConsulta(lstConsultas.SelectedItem.ToString)
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consultas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancelar.Click
        ' Cancelling leaves mIdConsulta as it was, so idConsulta still returns the id that was
        ' passed in.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

End Class
