''' <summary>
''' Creates, from the appointment form, the billing entity (EntFacturable) or the patient (Paciente,
''' linked to its entity in RLENTPAC) that the search does not find yet. The new record is then
''' chosen with the search buttons of frmCita.
''' </summary>
Public Class frmNuevoReg
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Chooses between the two layouts and the two insert paths. ENTIDADFACTURABLE shows one field
    ''' and writes one EntFacturable row. PACIENTE shows three fields and writes a Paciente row plus
    ''' its RlEntPac link.
    ''' </summary>
    Public Enum enumTipoRegistro
        ENTIDADFACTURABLE
        PACIENTE
    End Enum

    Private tipo As enumTipoRegistro
    ''' <summary>
    ''' Kept as text and converted with CInt only on the patient path, so for a patient it must hold
    ''' an integer.
    ''' </summary>
    Private idEntFacturable As String
    Private ngFicha As New NEGFichas.General
    ' Razón social for an entity; name and surnames for a patient.
    Private campos() As TextBox = {New TextBox, New TextBox, New TextBox}
    Friend WithEvents TBtnAceptar As New Button

    Public Sub New(ByVal ptipo As enumTipoRegistro, Optional ByVal pidEntFacturable As String = "", Optional ByVal pEntFacturable As String = "")
        tipo = ptipo
        idEntFacturable = pidEntFacturable
        ' The label count sets the number of rows: 1 for an entity, 3 for a patient.
        Dim etiquetas() As String = If(tipo = enumTipoRegistro.PACIENTE, New String() {"Nombre", "Apellido 1", "Apellido 2"}, New String() {"Razón social"})
        Text = If(tipo = enumTipoRegistro.PACIENTE, "Nuevo paciente de " & pEntFacturable, "Nueva entidad facturable")
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterParent
        For i As Integer = 0 To etiquetas.Length - 1
            ' Row i sits 28 pixels below the previous one, for example row 2 at Top 15 + 2*28 =
            ' 71.
            Controls.Add(New Label With {.Text = etiquetas(i), .Left = 12, .Top = 15 + i * 28, .Width = 90})
            campos(i).SetBounds(105, 12 + i * 28, 250, 20)
            Controls.Add(campos(i))
        Next
        ' The button goes below the last row. For a patient that is 12 + 3*28 = 96, giving a
        ' client height of 96 + 25 + 12 = 133. For an entity it is 40, giving a height of 77.
        TBtnAceptar.SetBounds(280, 12 + etiquetas.Length * 28, 75, 25)
        TBtnAceptar.Text = "Aceptar"
        Controls.Add(TBtnAceptar)
        AcceptButton = TBtnAceptar
        ClientSize = New Size(367, TBtnAceptar.Bottom + 12)
    End Sub

    Private Sub TBtnAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click
        If campos(0).Text.Trim = "" Then
            ' Controls(0) is the first label added, so the message names "Nombre" or "Razón
            ' social".
            MessageBox.Show("Debe rellenar " & Controls(0).Text, Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        Try
            Dim con As New DATConSQLServer.ConexionSQLSERVER
            If tipo = enumTipoRegistro.ENTIDADFACTURABLE Then
                con.AgregarParametro("id", ngFicha.CalcularIdMaximo("EntFacturable", NEGGeneral.General.tipoAcceso.consulta))
                con.AgregarParametro("RazonSocial", campos(0).Text.Trim)
                con.EjecutarSQL("INSERT INTO EntFacturable (idEntFacturable, RazonSocial) VALUES (@id, @RazonSocial)")
            Else
                Dim idPaciente As Integer = ngFicha.CalcularIdMaximo("Paciente", NEGGeneral.General.tipoAcceso.consulta)
                con.AgregarParametro("id", idPaciente)
                con.AgregarParametro("Nombre", campos(0).Text.Trim)
                con.AgregarParametro("Apellido1", campos(1).Text.Trim)
                con.AgregarParametro("Apellido2", campos(2).Text.Trim)
                con.EjecutarSQL("INSERT INTO Paciente (idPaciente, Nombre, Apellido1, Apellido2) VALUES (@id, @Nombre, @Apellido1, @Apellido2)")
                ' The link row ties the patient id computed above to the entity id received in the
                ' constructor.
                con.AgregarParametro("id", ngFicha.CalcularIdMaximo("RlEntPac", NEGGeneral.General.tipoAcceso.consulta))
                con.AgregarParametro("idEntFacturable", CInt(idEntFacturable))
                con.AgregarParametro("idPaciente", idPaciente)
                con.EjecutarSQL("INSERT INTO RlEntPac (idRlEntPac, idEntFacturable, idPaciente) VALUES (@id, @idEntFacturable, @idPaciente)")
            End If
            ' Set only after every insert has run without an exception. On failure the message
            ' shows and the dialog stays open.
            DialogResult = DialogResult.OK
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnAceptar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
End Class
