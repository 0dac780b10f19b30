''' <summary>
''' Creates a treatment (AgeTratamiento) for the patient of the appointment and writes its id and
''' text back into the two treatment boxes of frmCita.
''' </summary>
Public Class frmNuevoTratamiento
    Inherits System.Windows.Forms.Form

    Private idPaciente As Integer
    ''' <summary>
    ''' The frmCita controls that receive the new treatment's id and text when the insert succeeds.
    ''' </summary>
    Private txtidAgetratamiento, txtTratamientoCita As Control
    Private ngFicha As New NEGFichas.General
    Friend WithEvents txtTratamiento As New TextBox
    Friend WithEvents TBtnAceptar As New Button

    Public Sub New(ByVal pidPaciente As Integer, ByVal pPaciente As String, ByVal ptxtidAgetratamiento As Control, ByVal ptxtTratamiento As Control)
        idPaciente = pidPaciente
        txtidAgetratamiento = ptxtidAgetratamiento
        txtTratamientoCita = ptxtTratamiento
        Text = "Nuevo tratamiento de " & pPaciente
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterParent
        ' A fixed height fits the single text row with the button below it.
        ClientSize = New Size(367, 80)
        Controls.Add(New Label With {.Text = "Tratamiento", .Left = 12, .Top = 15, .Width = 90})
        txtTratamiento.SetBounds(105, 12, 250, 20)
        TBtnAceptar.SetBounds(280, 44, 75, 25)
        TBtnAceptar.Text = "Aceptar"
        Controls.AddRange(New Control() {txtTratamiento, TBtnAceptar})
        AcceptButton = TBtnAceptar
    End Sub

    Private Sub TBtnAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click
        If txtTratamiento.Text.Trim = "" Then
            MessageBox.Show("Debe escribir el tratamiento", Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        Try
            ' Computed before the insert so the same value can be both stored and handed back to
            ' the caller's id box.
            Dim id As Integer = ngFicha.CalcularIdMaximo("AgeTratamiento", NEGGeneral.General.tipoAcceso.consulta)
            Dim con As New DATConSQLServer.ConexionSQLSERVER
            con.AgregarParametro("id", id)
            con.AgregarParametro("idPaciente", idPaciente)
            con.AgregarParametro("Tratamiento", txtTratamiento.Text.Trim)
            con.EjecutarSQL("INSERT INTO AgeTratamiento (idAgeTratamiento, idPaciente, Tratamiento) VALUES (@id, @idPaciente, @Tratamiento)")
            ' The Integer id is converted implicitly to text for the box.
            txtidAgetratamiento.Text = id
            txtTratamientoCita.Text = txtTratamiento.Text.Trim
            ' The caller's boxes are written only after the insert succeeds. If it throws, they
            ' keep their previous values and the dialog stays open.
            DialogResult = DialogResult.OK
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnAceptar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
End Class
