''' <summary>
''' Links every line of one parent record to a project chosen by the user, by writing one RLPryPre
''' row per line. The constructor fixes which parent record and tables are involved, and the search
''' button fills the project text boxes. Accept then runs comprobarLineas before asociarLineas.
''' ErrStr is shared by all three: it is cleared on each accept, the check appends its findings to
''' it, and the insert step sets it on failure. The insert step deletes any rows it already wrote if
''' an exception occurs.
''' </summary>
Public Class frmAllToPry

#Region "Declaraciones"
    Private negficha As New NEGFichas.General
    Private idTablaP As Integer
    ''' <summary>
    ''' These table names are concatenated into SQL: the line table TablaL must have columns "id"
    ''' &amp; TablaL and "id" &amp; TablaP.
    ''' </summary>
    Private TablaP, TablaL As String
    Private ErrStr As String
#End Region


#Region "Constructor"

    ''' <summary>
    ''' An exception here is only shown, so the form can still open with these fields unset.
    ''' </summary>
    Public Sub New(ByVal pidTablaP As Integer, ByVal pTablaP As String, ByVal pTablaL As String)
        Try
            ' La llamada a InitializeComponent() es necesaria para el Diseñador de Windows Forms.
            InitializeComponent()
            idTablaP = pidTablaP
            TablaP = pTablaP
            TablaL = pTablaL
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "Constructor - frmAllToPry", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

#Region "Metodos Privados"

    Private Sub BtnBuscarPry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarPry.Click
        Try
            ' Only columns 0, 1 and 2 of the returned row are used; if nothing is returned the
            ' text boxes keep their previous values.
            Dim frm As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.TCConsulta, "PBuscar_prygestion 0, ''", "Seleccione Proyecto / Obra", "PryGestion")
            frm.ShowDialog(Me)
            If Not IsNothing(frm.FilaADevolver) Then
                txtIdPry.Text = frm.FilaADevolver(0).ToString
                txtNOPry.Text = frm.FilaADevolver(1).ToString
                txtDesPry.Text = frm.FilaADevolver(2).ToString
            End If
            frm.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "BtnBuscarPry_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub TBtnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnCerrar.Click
        Close()
    End Sub

    Private Sub TBtnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click
        Try
            ErrStr = ""
            ' Only emptiness is checked here; non-numeric text fails later in asociarLineas, where
            ' the exception sets ErrStr and the form stays open.
            If Not txtIdPry.Text = "" Then
                Dim res As Boolean = comprobarLineas()
                If res Then
                    asociarLineas()
                    ' The form closes only if every insert succeeded; asociarLineas shows its own
                    ' errors and leaves text in ErrStr when it fails.
                    If ErrStr = "" Then Close()
                Else
                    MessageBox.Show("Se han encontrado las siguientes incidencias: " & vbCrLf & vbCrLf & ErrStr, "Operación Cancelada", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
            Else
                MessageBox.Show("No ha seleccionado un Proyecto / Obra al que asignar las líneas.", "Operación Cancelada", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "TBtnAceptar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when the parent has at least one line and none of its lines already has an
    ''' RLPryPre row. It scans every line rather than stopping at the first hit, so with three lines
    ''' of which two are linked, ErrStr gets two messages. On an exception it returns False,
    ''' possibly with ErrStr still empty.
    ''' </summary>
    Private Function comprobarLineas()
        Dim dt As New DataTable
        Dim res As Boolean = True
        Dim idLinea As Integer
        Dim dtL, dtL2 As DataTable
        Try
            dt = negficha.EjecutarSelect("SELECT * FROM " & TablaL & " WHERE id" & TablaP & "=" & idTablaP, NEGGeneral.General.tipoAcceso.Select_)
            If dt.Rows.Count > 0 Then
                For i = 0 To dt.Rows.Count - 1
                    idLinea = dt.Rows(i).Item("id" & TablaL)
                    dtL = New DataTable
                    dtL = negficha.EjecutarSelect("SELECT * FROM RLPryPre WHERE id" & TablaL & "=" & idLinea, NEGGeneral.General.tipoAcceso.Select_)
                    If dtL.Rows.Count > 0 Then
                        ErrStr &= "La línea " & idLinea & " esta asociada a un proyecto / obra anteriormente." & vbCrLf
                        res = False
                    End If
                Next
            Else
                ErrStr &= "No existen líneas." & vbCrLf
                res = False
            End If
            Return res
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "comprobarLineas", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Re-reads the same lines as comprobarLineas and inserts one RLPryPre row per line for the
    ''' chosen project.
    ''' </summary>
    Private Sub asociarLineas()
        Dim dt As New DataTable
        Dim idPY As Integer
        Dim tPrev As Double
        Dim insertados As New System.Collections.Generic.List(Of Integer)
        Try
            ' The empty-text branch cannot be reached from TBtnAceptar_Click, which checks the
            ' text first; otherwise the text is converted implicitly to Integer.
            If txtIdPry.Text = "" Then idPY = -1 Else idPY = txtIdPry.Text
            dt = negficha.EjecutarSelect("SELECT * FROM " & TablaL & " WHERE id" & TablaP & "=" & idTablaP, NEGGeneral.General.tipoAcceso.Select_)
            For i = 0 To dt.Rows.Count - 1
                ' The new key is requested again on every pass, after the previous insert, so each
                ' row gets its own value.
                Dim idmax As Integer = negficha.CalcularIdMaximo("RlPryPre", NEGGeneral.General.tipoAcceso.Select_)
                Dim idLinea As Integer = dt.Rows(i).Item("id" & TablaL)
                ' A null Cantidad is stored as 0.
                If Not IsDBNull(dt.Rows(i).Item("Cantidad")) Then tPrev = dt.Rows(i).Item("Cantidad") Else tPrev = 0
                negficha.EjecutarSQL("INSERT INTO RLPryPre (idRlPryPre, idPryGestion, id" & TablaL & ", Cantidad) " & _
                                     "VALUES(" & idmax & ", " & idPY & ", " & idLinea & ", " & negficha.FormatoSql(CStr(tPrev)) & ") ", _
                                     NEGGeneral.General.tipoAcceso.Select_)
                ' The keys are recorded so the catch block can delete exactly the rows this call
                ' inserted.
                insertados.Add(idmax)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "asociarLineas", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' A non-empty ErrStr keeps the caller from closing the form.
            ErrStr = ex.Message
            For Each idIns As Integer In insertados
                negficha.EjecutarSQL("DELETE FROM RLPryPre WHERE idRlPryPre=" & idIns, NEGGeneral.General.tipoAcceso.Select_)
            Next
        End Try
    End Sub

#End Region
End Class
