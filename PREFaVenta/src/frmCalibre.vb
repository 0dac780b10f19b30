' Edits the MtrTalla rows of one MtrGrupoTalla group in a grid. On load it binds the first
' MtrTalla row and fills the group id and name from it. The search button lets the user pick
' another group and rebinds the grid to that group's rows. The group id text box is shared state:
' load and search set it, and new rows copy it. Each validated row is written back through
' ngSQL.EjecutarSelect as an UPDATE or an INSERT.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Public Class frmCalibre


    'estas son nuestras clases principales 
    Dim ngSQL As New NEGGeneralAdvGrid.SQL
    Dim negficha As New NEGFichas.General


    ''' <summary>
    ''' Any error from InitializeComponent is shown in a message box instead of being thrown, so the
    ''' form can still open with only part of it built.
    ''' </summary>
    Public Sub New()


        ' Llamada necesaria para el diseñador.
        Try
            InitializeComponent()
            ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "Constructor FrmCalibre", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub BtnBuscarTipoTalla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarTipoTalla.Click
        Dim titulo As String = "Buscar Tipo Calibre / Talla"
        Try
            ' The search dialog lists mtrGrupoTalla. FilaADevolver stays Nothing when no row is
            ' chosen, and then the form is left as it was.
            Dim busq As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Predeterminada, "mtrGrupoTalla", titulo, "mtrGrupoTalla")
            busq.ShowDialog(Me)
            If Not IsNothing(busq.FilaADevolver) Then
                ' Column 0 of the returned row is used as the group id and column 1 as its
                ' description.
                txtIdMtrGrupoTalla.Text = busq.FilaADevolver(0).ToString
                txtDesMtrGrupoTalla.Text = busq.FilaADevolver(1).ToString
                ' CInt on the id text throws for non-numeric text, and the catch below reports it.
                Dim objDatos As New DataTable()
              
                'aqui va la consulta 
                objDatos = ngSQL.EjecutarSelect("SELECT * FROM MtrTalla WHERE idMtrGrupoTalla=" & CInt(txtIdMtrGrupoTalla.Text), )
                GC.DataSource = objDatos
                GV.BestFitColumns()
                ' The key columns are hidden but stay in the data source, because InitNewRow fills
                ' them and ValidateRow reads them.
                GV.Columns("idMtrTalla").Visible = False
                GV.Columns("idMtrGrupoTalla").Visible = False

            End If
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "BtnBuscarTipoTalla_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub frmCalibre_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim objDatos As New DataTable()
        Try
            ' TOP 1 means the grid starts with a single row, not the whole group.
            objDatos = ngSQL.EjecutarSelect("SELECT TOP 1 * FROM MtrTalla ", )
            ' With an empty table the grid stays unbound and both text boxes stay empty.
            If objDatos.Rows.Count > 0 Then
                GC.DataSource = objDatos
                GV.BestFitColumns()
                GV.Columns("idMtrTalla").Visible = False
                GV.Columns("idMtrGrupoTalla").Visible = False
                txtIdMtrGrupoTalla.Text = objDatos.Rows(0)("idMtrGrupoTalla")
                Dim MtrGrupoTalla As New DataTable()
                MtrGrupoTalla = ngSQL.EjecutarSelect("SELECT * FROM MtrGrupoTalla WHERE idMtrGrupoTalla=" & CInt(txtIdMtrGrupoTalla.Text), )
                ' Rows(0) needs a matching group row. If there is none, the exception goes to the
                ' catch.
                txtDesMtrGrupoTalla.Text = MtrGrupoTalla.Rows(0)("Nombre")

            End If
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "frmCalibre_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub GV_InitNewRow(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles GV.InitNewRow
        Dim idMtrTalla As Integer
        Try
            ' The id from negficha.CalcularIdMaximo becomes the new row's key. ValidateRow later
            ' uses that key to choose INSERT.
            idMtrTalla = negficha.CalcularIdMaximo("MtrTalla")
            sender.SetRowCellValue(sender.FocusedRowHandle, "idMtrTalla", idMtrTalla)
            ' The group id comes from the text box, so a new row joins whichever group is shown at
            ' that moment.
            sender.SetRowCellValue(sender.FocusedRowHandle, "idMtrGrupoTalla", txtIdMtrGrupoTalla.Text)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "GV_InitNewRow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub TBtnEntrada_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnEntrada.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves the focused row as soon as the grid accepts it. A row whose idMtrTalla already exists
    ''' is updated; any other row is inserted. Errors are shown in a message box and the row stays invalid.
    ''' </summary>
    Private Sub GV_ValidateRow(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles GV.ValidateRow
        'aqui se valida el metodo de agragar
        Try
            ' sender is typed as Object, so FocusedRowHandle is resolved late, at run time.
            Dim idMtrTalla As Integer = GV.GetRowCellValue(sender.FocusedRowHandle, "idMtrTalla")
            Dim idMtrGrupoTalla As Integer = GV.GetRowCellValue(sender.FocusedRowHandle, "idMtrGrupoTalla")
            Dim Nombre As String = GV.GetRowCellValue(sender.FocusedRowHandle, "Nombre").ToString
            Dim Abreviatura As String = GV.GetRowCellValue(sender.FocusedRowHandle, "Abreviatura").ToString
            Dim Orden As Integer = GV.GetRowCellValue(sender.FocusedRowHandle, "Orden")

            Dim objDatos As New DataTable()
            ' The lookup by key decides the branch: a found row means UPDATE, no row means INSERT.
            objDatos = ngSQL.EjecutarSelect("SELECT * FROM MtrTalla WHERE idMtrTalla=" & idMtrTalla, )
            If objDatos.Rows.Count > 0 Then
                ' Single quotes are doubled before being embedded, e.g. O'Neil becomes 'O''Neil'.
                ' The INSERT lists its values by position, so they must follow the table's column
                ' order: id, group, Nombre, Abreviatura, Orden.
                ngSQL.EjecutarSelect("UPDATE MtrTalla SET idMtrGrupoTalla=" & idMtrGrupoTalla & ", Nombre='" & Replace(Nombre, "'", "''") & "', Abreviatura='" & Replace(Abreviatura, "'", "''") & "', Orden=" & Orden & " WHERE idMtrTalla=" & idMtrTalla, )
            Else
                'aqui insertamos 
                ngSQL.EjecutarSelect("INSERT INTO MtrTalla VALUES (" & idMtrTalla & ", " & idMtrGrupoTalla & ", '" & Replace(Nombre, "'", "''") & "', '" & Replace(Abreviatura, "'", "''") & "', " & Orden & ")")
            End If


        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "GV_ValidateRow", MessageBoxButtons.OK, MessageBoxIcon.Information)
            e.Valid = False
        End Try
    End Sub
End Class
