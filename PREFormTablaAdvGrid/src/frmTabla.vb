''' <summary>
''' List screen on the DevExpress grid: the rows of the list's saved query go into GC/GV. The menu
''' creates it by name (a part's subclass, or this class itself for a stock list). Double-click opens
''' the record form unless the subclass handles GC.DoubleClick itself.
''' </summary>
Public Class frmTabla
    Inherits PREFormTabla.frmTabla

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' A subclass that overrides GC_DoubleClick hooks it with its own Handles clause.
        If Me.GetType.GetMethod("GC_DoubleClick").DeclaringType Is GetType(frmTabla) Then
            AddHandler GC.DoubleClick, AddressOf GC_DoubleClick
        End If
    End Sub

    ''' <summary>Fills GC from the list's query.</summary>
    Public Overrides Sub RefrescarGrid()
        Try
            Dim dt As DataTable = CargarDatosConsulta()
            If dt Is Nothing Then Exit Sub
            dtTabla = dt
            GC.DataSource = dt
            GV.BestFitColumns()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RefrescarGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>Id of the focused row (key column "id" + entity, or else the first column); -1 with none.</summary>
    Public Overrides Function DevolveridTablaSeleccionada() As Integer
        Try
            If GV.FocusedRowHandle < 0 Then Return -1
            Dim fila As DataRow = GV.GetDataRow(GV.FocusedRowHandle)
            If fila Is Nothing Then Return -1
            Dim valor As Object
            If fila.Table.Columns.Contains(ColumnaId) Then
                valor = fila(ColumnaId)
            Else
                valor = fila(0)
            End If
            If IsDBNull(valor) Then Return -1
            Return CInt(valor)
        Catch ex As Exception
            Return -1
        End Try
    End Function

    ''' <summary>Double-click on a row: opens its record form.</summary>
    Public Overridable Sub GC_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
        Dim id As Integer = DevolveridTablaSeleccionada()
        If id >= 0 OrElse estadoFicha.ToUpper = "NUEVO" Then AbrirFicha(id)
    End Sub

    ''' <summary>
    ''' The main window's Nuevo on a list whose own GC_DoubleClick opens the focused row whatever estadoFicha says:
    ''' its record form on a new record, as the other lists open it through this class's GC_DoubleClick.
    ''' </summary>
    Public Sub AbrirFichaNueva()
        estadoFicha = "NUEVO"
        AbrirFicha(-1)
    End Sub

    Protected Overrides ReadOnly Property TablaMostrada() As DataTable
        Get
            If TypeOf GC.DataSource Is DataTable Then Return CType(GC.DataSource, DataTable)
            Return dtTabla
        End Get
    End Property

    Protected Overrides Sub MostrarBusqueda()
        GV.OptionsView.ShowAutoFilterRow = Not GV.OptionsView.ShowAutoFilterRow
    End Sub

End Class
