Imports System.Reflection

''' <summary>
''' List screen (X_T_General). The menu sets NombreForm, idConsulta, DtSeguridad, idUsuario and
''' idCfgCampo and calls RefrescarGrid, which shows the rows of the list's saved query: the procedure
''' NombreForm_NombreConsulta of the Consulta row. tipoFormulario ("normal", "financiero", "simple")
''' tells which record form the list opens.
''' </summary>
Public Class frmTabla

    ''' <summary>The record form of this list was opened.</summary>
    Public Event Event_Ficha_Abierta()
    ''' <summary>The record form of this list was closed.</summary>
    Public Event Event_Ficha_Cerrada(ByVal pidCfgCampo As Integer)

    Public tipoFormulario As String = "normal"
    Public NombreForm As String = ""
    Public idConsulta As Integer = -1
    Public idUsuario As Integer
    Public idCfgCampo As Integer

    Protected Conexion As New DATConSQLServer.ConexionSQLSERVER

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Datos"
    ''' <summary>Name of the list: NombreForm, or the form's own name.</summary>
    Protected ReadOnly Property NombreLista() As String
        Get
            If NombreForm IsNot Nothing AndAlso NombreForm <> "" Then Return NombreForm
            Return Me.Name
        End Get
    End Property

    ''' <summary>
    ''' Procedure of the list's query: idConsulta when the menu gave one, otherwise the user's
    ''' predefined query for this list. Empty when there is none.
    ''' </summary>
    Public Function ProcedimientoConsulta() As String
        Dim dt As DataTable
        Try
            If idConsulta > 0 Then
                Conexion.AgregarParametro("idConsulta", idConsulta)
                dt = Conexion.CargarDataTable("SELECT NombreForm + '_' + NombreConsulta FROM Consulta WHERE idConsulta=@idConsulta")
            Else
                Conexion.AgregarParametro("idUsuario", idUsuario)
                Conexion.AgregarParametro("NombreForm", NombreLista)
                dt = Conexion.CargarDataTable("SELECT NombreForm + '_' + NombreConsulta FROM Consulta WHERE idUsuario=@idUsuario AND NombreForm=@NombreForm AND Predefinida=1")
            End If
        Finally
            Conexion.Parametros.Clear()
        End Try
        If dt.Rows.Count = 0 Then Return ""
        Return dt.Rows(0)(0).ToString
    End Function

    ''' <summary>Rows of the list's query (data database).</summary>
    Protected Function CargarDatosConsulta() As DataTable
        Dim proc As String = ProcedimientoConsulta()
        If proc = "" Then Return Nothing
        Return Conexion.CargarDataTable(proc, DATConSQLServer.ConexionSQLSERVER.tipoConsulta.storeProcedure, DATConSQLServer.ConexionSQLSERVER.tipoAcceso.Normal)
    End Function

    ''' <summary>Fills the grid from the list's query.</summary>
    Public Overridable Sub RefrescarGrid()
        Try
            Dim dt As DataTable = CargarDatosConsulta()
            If dt Is Nothing Then Exit Sub
            dtTabla = dt
            TDBGrid.DataSource = dt
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RefrescarGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>Called by the record form when it saves or closes.</summary>
    Public Sub RefrescarGridDesdeFicha()
        RefrescarGrid()
    End Sub

    ''' <summary>Key column of the list: "id" + the name before the first underscore.</summary>
    Protected ReadOnly Property ColumnaId() As String
        Get
            Dim nombre As String = Me.Name
            If nombre = "" Then nombre = NombreLista
            Dim pos As Integer = nombre.IndexOf("_"c)
            If pos > 0 Then nombre = nombre.Substring(0, pos)
            Return "id" & nombre
        End Get
    End Property

    ''' <summary>Id of the current row (the key column, or else the first one); -1 with no row.</summary>
    Public Overridable Function DevolveridTablaSeleccionada() As Integer
        Try
            Dim dt As DataTable = TablaMostrada
            If dt Is Nothing OrElse dt.Rows.Count = 0 Then Return -1
            Dim valor As Object
            If dt.Columns.Contains(ColumnaId) Then
                valor = TDBGrid.Columns(dt.Columns(ColumnaId).Ordinal).Value
            Else
                valor = TDBGrid.Columns(0).Value
            End If
            If valor Is Nothing OrElse IsDBNull(valor) Then Return -1
            Return CInt(valor)
        Catch ex As Exception
            Return -1
        End Try
    End Function
#End Region

#Region "Ficha"
    ''' <summary>"NUEVO" (the main window's Nuevo) opens the record form on a new record; otherwise the selected one.</summary>
    Public Property estadoFicha As String = ""

    ''' <summary>
    ''' Opens this list's record form (X_F_... for the list X_T_...) on the record idTabla, as a
    ''' sibling MDI child. Raises Event_Ficha_Abierta, and Event_Ficha_Cerrada when it closes.
    ''' </summary>
    Protected Sub AbrirFicha(ByVal idTabla As Integer)
        Try
            If Not ComprobarPermiso() Then Exit Sub
            Dim tipo As Type = TipoFicha()
            If tipo Is Nothing Then
                MessageBox.Show("No existe la ficha " & NombreFicha(), "Abrir ficha", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            Dim ficha As Object = Activator.CreateInstance(tipo)
            ' 0 = modificar, 1 = nuevo in the three ficha bases.
            ficha.estadoPrincipal = If(estadoFicha.ToUpper = "NUEVO", 1, 0)
            estadoFicha = ""
            ficha.idTabla = idTabla
            ficha.MdiParent = Me.MdiParent
            ficha.Dock = DockStyle.Fill
            ficha.CargaFormulario(DtSeguridad, idUsuario)
            AddHandler CType(ficha, Form).FormClosed, AddressOf Ficha_FormClosed
            ficha.Show()
            RaiseEvent Event_Ficha_Abierta()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Abrir ficha", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Ficha_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs)
        RaiseEvent Event_Ficha_Cerrada(idCfgCampo)
        RefrescarGrid()
    End Sub

    ''' <summary>The user may open the record form when the list's "op" row allows it.</summary>
    Private Function ComprobarPermiso() As Boolean
        If DtSeguridad Is Nothing OrElse DtSeguridad.Columns.Count = 0 OrElse Not DtSeguridad.Columns.Contains("NombreInterno") Then Return True
        Return DtSeguridad.Select("NombreInterno='op" & Replace(Me.Name, "'", "''") & "'").Length > 0
    End Function

    Protected Function NombreFicha() As String
        Dim pos As Integer = Me.Name.IndexOf("_"c)
        If pos < 0 Then Return Me.Name
        Return Me.Name.Substring(0, pos) & "_F_" & Me.Name.Substring(Math.Min(pos + 3, Me.Name.Length))
    End Function

    ''' <summary>The record form class: in this list's assembly, the program, or any loaded assembly.</summary>
    Private Function TipoFicha() As Type
        Dim nombre As String = NombreFicha()
        Dim ensamblados As New List(Of Assembly)
        ensamblados.Add(Me.GetType.Assembly)
        If Assembly.GetEntryAssembly() IsNot Nothing Then ensamblados.Add(Assembly.GetEntryAssembly())
        ensamblados.AddRange(AppDomain.CurrentDomain.GetAssemblies())
        For Each ens As Assembly In ensamblados
            Try
                For Each t As Type In ens.GetTypes()
                    If String.Compare(t.Name, nombre, True) = 0 AndAlso GetType(Form).IsAssignableFrom(t) Then Return t
                Next
            Catch ex As ReflectionTypeLoadException
            End Try
        Next
        Return Nothing
    End Function
#End Region

#Region "Botones"
    Private Sub btnActualizar_ClickBase(ByVal sender As Object, ByVal e As EventArgs) Handles btnActualizar.Click
        RefrescarGrid()
    End Sub

    ''' <summary>The list's reports (CfgInforme of idCfgCampo): Name = NombreInterno, Text =
    ''' NombreExterno, Tag = RutaInforme. The subclass prints the one clicked.</summary>
    Private Sub btnImprimir_ClickBase(ByVal sender As Object, ByVal e As EventArgs) Handles btnImprimir.Click
        Try
            CmBtnImprimir.Items.Clear()
            Conexion.AgregarParametro("idCfgCampo", idCfgCampo)
            Dim dt As DataTable
            Try
                dt = Conexion.CargarDataTable("SELECT NombreInterno, NombreExterno, RutaInforme FROM CfgInforme WHERE idCfgCampo=@idCfgCampo")
            Finally
                Conexion.Parametros.Clear()
            End Try
            For Each fila As DataRow In dt.Rows
                Dim item As ToolStripItem = CmBtnImprimir.Items.Add(fila("NombreExterno").ToString)
                item.Name = fila("NombreInterno").ToString
                item.Tag = fila("RutaInforme").ToString
            Next
            mnuImprimir.Visible = Not mnuImprimir.Visible
            mnuHerramientas.Visible = False
            If CmBtnImprimir.Items.Count > 0 Then CmBtnImprimir.Show(btnImprimir, New Point(0, btnImprimir.Height))
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Imprimir", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub btnBusqueda_ClickBase(ByVal sender As Object, ByVal e As EventArgs) Handles btnBusqueda.Click
        MostrarBusqueda()
    End Sub

    ''' <summary>Shows or hides the filter row of the grid.</summary>
    Protected Overridable Sub MostrarBusqueda()
        TDBGrid.FilterBar = Not TDBGrid.FilterBar
    End Sub

    Private Sub btnHerramientas_ClickBase(ByVal sender As Object, ByVal e As EventArgs) Handles btnHerramientas.Click
        mnuHerramientas.Visible = Not mnuHerramientas.Visible
        mnuImprimir.Visible = False
    End Sub

    Private Sub btnImpGrid_ClickBase(ByVal sender As Object, ByVal e As EventArgs) Handles btnImpGrid.Click
        ImprimirTabla()
    End Sub

    Private Sub btnPdf_ClickBase(ByVal sender As Object, ByVal e As EventArgs) Handles btnPdf.Click
        ImprimirTabla()
    End Sub

    Private Sub btnExcel_ClickBase(ByVal sender As Object, ByVal e As EventArgs) Handles btnExcel.Click
        Exportar("xls", "Excel (*.xls)|*.xls")
    End Sub

    Private Sub btnWord_ClickBase(ByVal sender As Object, ByVal e As EventArgs) Handles btnWord.Click
        Exportar("doc", "Word (*.doc)|*.doc")
    End Sub

    ''' <summary>The rows the grid shows.</summary>
    Protected Overridable ReadOnly Property TablaMostrada() As DataTable
        Get
            If TypeOf TDBGrid.DataSource Is DataTable Then Return CType(TDBGrid.DataSource, DataTable)
            Return dtTabla
        End Get
    End Property

    ''' <summary>Saves the rows shown as tab-separated text, which Excel and Word open as a table.</summary>
    Private Sub Exportar(ByVal extension As String, ByVal filtro As String)
        Dim dt As DataTable = TablaMostrada
        If dt Is Nothing Then Exit Sub
        Using dlg As New SaveFileDialog
            dlg.Filter = filtro
            dlg.FileName = NombreLista & "." & extension
            If dlg.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            Using w As New IO.StreamWriter(dlg.FileName, False, System.Text.Encoding.Unicode)
                w.WriteLine(String.Join(vbTab, (From c As DataColumn In dt.Columns Select c.ColumnName).ToArray))
                For Each v As DataRowView In dt.DefaultView
                    w.WriteLine(String.Join(vbTab, (From o In v.Row.ItemArray Select If(IsDBNull(o), "", o.ToString.Replace(vbTab, " ").Replace(vbCrLf, " "))).ToArray))
                Next
            End Using
        End Using
    End Sub

    ''' <summary>Print preview of the rows shown, one line per row.</summary>
    Private Sub ImprimirTabla()
        Dim dt As DataTable = TablaMostrada
        If dt Is Nothing Then Exit Sub
        Dim lineas As New List(Of String)
        lineas.Add(String.Join("  |  ", (From c As DataColumn In dt.Columns Select c.ColumnName).ToArray))
        For Each v As DataRowView In dt.DefaultView
            lineas.Add(String.Join("  |  ", (From o In v.Row.ItemArray Select If(IsDBNull(o), "", o.ToString)).ToArray))
        Next
        Dim siguiente As Integer = 0
        Using doc As New Drawing.Printing.PrintDocument, fuente As New Font("Tahoma", 8)
            doc.DocumentName = NombreLista
            AddHandler doc.PrintPage, Sub(s As Object, ev As Drawing.Printing.PrintPageEventArgs)
                                          Dim y As Single = ev.MarginBounds.Top
                                          While siguiente < lineas.Count AndAlso y + fuente.Height <= ev.MarginBounds.Bottom
                                              ev.Graphics.DrawString(lineas(siguiente), fuente, Brushes.Black, ev.MarginBounds.Left, y)
                                              y += fuente.Height
                                              siguiente += 1
                                          End While
                                          ev.HasMorePages = siguiente < lineas.Count
                                          If Not ev.HasMorePages Then siguiente = 0
                                      End Sub
            Using vista As New PrintPreviewDialog
                vista.Document = doc
                vista.ShowDialog(Me)
            End Using
        End Using
    End Sub
#End Region

End Class
