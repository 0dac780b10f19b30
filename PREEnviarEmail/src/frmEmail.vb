Imports tipoAcceso = NEGGeneral.General.tipoAcceso

''' <summary>
''' Asks for the address when the receiver has no e-mail contact (idTipContacto 3). The address is
''' stored in the document's temporary recipients table, which PREEnviarEmail reads as the To list,
''' and, if the user agrees, as the receiver's contact: CliContacto for VENTAS, ProContacto for COMPRAS.
''' </summary>
Public Class frmEmail
    Inherits System.Windows.Forms.Form

    Private idReceptor As Integer
    ''' <summary>
    ''' Name of the temporary recipients table. The Aceptar handler creates it on first use with two
    ''' columns: id&lt;TablaTMP&gt; and Email.
    ''' </summary>
    Private TablaTMP As String
    ''' <summary>
    ''' Only the exact value "COMPRAS" selects ProContacto and proveedor. Any other value, including
    ''' an empty one, selects CliContacto and cliente.
    ''' </summary>
    Private Origen As String
    Friend WithEvents txtEmail As New TextBox
    Friend WithEvents TBtnAceptar As New Button
    Friend WithEvents TBtnCerrar As New Button
    Dim negficha As New NEGFichas.General

    Public Sub New(ByVal pidReceptor As Integer, ByVal pTablaTMP As String, ByVal pOrigen As String)
        idReceptor = pidReceptor
        TablaTMP = pTablaTMP
        Origen = pOrigen
        Text = "Email"
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterScreen
        ClientSize = New Size(360, 80)
        txtEmail.SetBounds(12, 12, 336, 20)
        TBtnAceptar.SetBounds(192, 44, 75, 25)
        TBtnAceptar.Text = "Aceptar"
        TBtnCerrar.SetBounds(273, 44, 75, 25)
        TBtnCerrar.Text = "Cerrar"
        ' Cerrar closes the modal dialog through its DialogResult without a handler. Aceptar has
        ' none, so the dialog stays open until the handler below sets DialogResult.
        TBtnCerrar.DialogResult = DialogResult.Cancel
        Controls.AddRange(New Control() {txtEmail, TBtnAceptar, TBtnCerrar})
        AcceptButton = TBtnAceptar
        CancelButton = TBtnCerrar
    End Sub

    Private Sub TBtnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click
        ' Name 1-64 characters and domain 1-255, as the other address dialogs of the program.
        Dim partes() As String = txtEmail.Text.Trim.Split("@"c)
        If partes.Length <> 2 OrElse partes(0) = "" OrElse partes(0).Length > 64 OrElse partes(1) = "" OrElse partes(1).Length > 255 Then
            MessageBox.Show("El Email introducido no es valido", "Email", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        Try
            Dim Email As String = txtEmail.Text.Trim
            Dim con As New DATConSQLServer.ConexionSQLSERVER
            con.AgregarParametro("nombre", TablaTMP)
            ' sysobjects is looked up by exact name. The table is created only when no row comes
            ' back, so later addresses go into the same table.
            If con.CargarDataTable("SELECT * FROM dbo.sysobjects where name = @nombre", , tipoAcceso.SQLServer).Rows.Count < 1 Then
                negficha.EjecutarSelect("CREATE TABLE [dbo].[" & TablaTMP & "] ([id" & TablaTMP & "] [int] NOT NULL , [Email] [nvarchar] (350) NULL ) ON [PRIMARY]", tipoAcceso.SQLServer)
            End If
            ' Each call to Guardar takes its id from negficha.CalcularIdMaximo for the table it
            ' writes, so the temporary table and the contact table get their ids separately.
            Guardar("INSERT INTO " & TablaTMP & " VALUES(@id, @Email)", TablaTMP, Email)
            Dim Tabla As String = If(Origen = "COMPRAS", "ProContacto", "CliContacto")
            Dim Receptor As String = If(Origen = "COMPRAS", "proveedor", "cliente")
            If MessageBox.Show("¿Desea asignar este email al " & Receptor & "?", "Email", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then
                ' With Tabla "ProContacto" and Receptor "proveedor", the columns are idProContacto
                ' and idproveedor. The address goes into Opcion.
                Guardar("INSERT INTO " & Tabla & " (id" & Tabla & ", id" & Receptor & ", idTipContacto, Opcion) VALUES (@id, @idReceptor, 3, @Email)", Tabla, Email)
            End If
            ' OK is reported only when every insert ran without an exception. If the contact
            ' insert fails, the temporary row is already written, and the dialog stays open
            ' showing the message.
            DialogResult = DialogResult.OK
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnAceptar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Guardar opens a new connection for each call and adds all three parameters every time. Each
    ''' SQL text uses only the ones it names.
    ''' </summary>
    Private Sub Guardar(ByVal cadenaSQL As String, ByVal Tabla As String, ByVal Email As String)
        Dim con As New DATConSQLServer.ConexionSQLSERVER
        con.AgregarParametro("id", negficha.CalcularIdMaximo(Tabla, tipoAcceso.SQLServer))
        con.AgregarParametro("idReceptor", idReceptor)
        con.AgregarParametro("Email", Email)
        con.EjecutarSQL(cadenaSQL, DATConSQLServer.ConexionSQLSERVER.tipoAcceso.D)
    End Sub
End Class
