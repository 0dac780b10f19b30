' Collects an email address typed as a name part and a domain part, checks their lengths, and on
' acceptance joins them with "@". The Caso string given to the constructor decides where the
' address can be stored permanently: it updates or inserts a type-3 contact row for a salesperson,
' or inserts one for a client, and only after the user confirms. Whether or not the user confirms,
' the address is then added to the TMPEmailPV table, which is created on first use, and the form
' closes. Each method shows its own exceptions in a message box and does not pass them on.
Imports NEGGeneralAdvGrid
Imports NEGFichas
Public Class frmEmail

    ''' <summary>
    ''' The first constructor sets only idComercial and the second sets only idCliente, so the other
    ''' stays 0; the Caso passed in must match the constructor that was used.
    ''' </summary>
    Dim idComercial, idCliente As Integer
    ''' <summary>
    ''' Caso chooses the branch in GuardarEmail: "ACTUALIZACION", "INSERCION" or "CLIENTE". Any
    ''' other value stores nothing permanently, but the temporary insert still runs.
    ''' </summary>
    Dim Comercial, Caso As String
    Dim ngsql As New SQL
    Dim NegFicha As New General
    ''' <summary>
    ''' Built in TBtnAceptar_Click and read by GuardarEmail, so GuardarEmail must run only after
    ''' this value is set.
    ''' </summary>
    Dim Email As String
    Dim idPedVenta As Integer

    ''' <summary>
    ''' Constructor llamado para la asignación del email de un comercial.
    ''' </summary>
    ''' <param name="pidComercial">Id del comercial</param>
    ''' <param name="pComercial">Nombre del comercial</param>
    ''' <param name="pCaso">Caso : Inserción o actualización</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal pidComercial As Integer, ByVal pComercial As String, ByVal pCaso As String, ByVal pIdPedVenta As Integer)
        Try
            InitializeComponent()
            idComercial = pidComercial
            Comercial = pComercial
            Caso = pCaso
            idPedVenta = pIdPedVenta
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Constructor frmEmail", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Constructor llamado desde la lista de contactos del cliente
    ''' </summary>
    ''' <param name="pidCliente">Id del cliente</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal pidCliente As Integer, ByVal pCaso As String)
        InitializeComponent()
        idCliente = pidCliente
        Caso = pCaso
    End Sub

    Private Sub TBtnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click
        Try
            ' If validation fails, nothing is written and the form stays open so the user can
            ' correct the fields.
            Dim validado As Boolean = ComprobacionEmail()
            If validado Then

                Email = txtNombreEmail.Text & "@" & txtDominioEmail.Text
                'LLamada a la asignacion del email y a la inserción en la tabla temporal.
                If Caso = "CLIENTE" Then

                    ' Answering No skips only the permanent contact record; the address still goes
                    ' to the temporary table and the form closes.
                    If MessageBox.Show("¿Desea asignar este email al cliente ?", "Email", _
                                               MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                        GuardarEmail()
                    End If
                    Me.guardarEmailTMP(Email)
                    Me.Close()

                Else
                    ' Every Caso other than "CLIENTE" comes here, and the question names the
                    ' salesperson passed to the first constructor.
                    If MessageBox.Show("¿Desea asignar este email al comercial " & Comercial & "?", "Email", _
                                               MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                        GuardarEmail()
                    End If

                    Me.guardarEmailTMP(Email)
                    Me.Close()

                End If
            Else
                MessageBox.Show("El Email introducido no es valido por alguna de las sguientes razones:" & vbNewLine & " · El nombre o el dominio del email este vacio." & vbNewLine & " · El nombre supere los 64 caracteres." & vbNewLine & " · El dominio supere los 255 caracteres.")
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnAceptar_Click", _
                         MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Returns False at the first rule that fails: empty name, name over 64 characters, empty
    ''' domain, or domain over 255 characters. A 65-character name fails even when the domain is
    ''' valid. With no As clause, the Boolean comes back as Object.
    ''' </summary>
    Private Function ComprobacionEmail()
        Try
            Dim Validado As Boolean

            If txtNombreEmail.Text = "" Then
                Validado = False
                Return Validado
            ElseIf txtNombreEmail.TextLength > 64 Then
                Validado = False
                Return Validado
            End If

            If txtDominioEmail.Text = "" Then
                Validado = False
                Return Validado
            ElseIf txtDominioEmail.TextLength > 255 Then
                Validado = False
                Return Validado
            End If

            Validado = True
            Return Validado

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ComprobacionEmail", _
                         MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' If an exception occurs, it is treated as invalid, so the caller also shows the
            ' invalid-email message.
            ComprobacionEmail = False
        End Try
    End Function

    ''' <summary>
    ''' Sirve para la inserción o la actualización del email de un comercial
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GuardarEmail()
        Try
            Select Case Caso
                Case "ACTUALIZACION"
                    Dim dt As DataTable
                    Dim idContacto As Integer
                    dt = New DataTable
                    ' Only the first contact row of type 3 for the salesperson is updated. If
                    ' there is no such row, Rows.Item(0) throws and the catch block below reports
                    ' it.
                    dt = ngsql.EjecutarSelect("SELECT * FROM PerContacto WHERE idPersonal=" & idComercial & " AND idTipContacto=3", NEGGeneralAdvGrid.Grid.tipoAcceso.SqlServer)
                    idContacto = dt.Rows.Item(0).Item("idPerContacto")
                    ngsql.EjecutarSQL("UPDATE PerContacto SET " & _
                                    "Opcion='" & Replace(Email, "'", "''") & "' WHERE idPerContacto=" & idContacto, NEGGeneralAdvGrid.Grid.tipoAcceso.SqlServer)
                Case "INSERCION"
                    Dim idPerContacto As Integer
                    ' The new key is taken from NegFicha.CalcularIdMaximo for PerContacto just
                    ' before the insert.
                    idPerContacto = NegFicha.CalcularIdMaximo("PerContacto", NEGGeneral.General.tipoAcceso.SqlServer)
                    ngsql.EjecutarSQL("INSERT INTO PerContacto ( idPerContacto, idPersonal, idTipContacto, Opcion) VALUES (  " & _
                                     idPerContacto & ",  " & idComercial & ", 3, '" & Replace(Email, "'", "''") & "') ", NEGGeneralAdvGrid.Grid.tipoAcceso.SqlServer)
                Case "CLIENTE"
                    Dim idCliContacto As Integer
                    idCliContacto = NegFicha.CalcularIdMaximo("CliContacto", NEGGeneral.General.tipoAcceso.SqlServer)
                    ngsql.EjecutarSQL("INSERT INTO CliContacto (idCliContacto, idCliente, idTipContacto, Opcion) VALUES (" & _
                                      idCliContacto & ", " & idCliente & ", 3, '" & Replace(Email, "'", "''") & "')", NEGGeneralAdvGrid.Grid.tipoAcceso.SqlServer)
            End Select


        Catch ex As Exception
            MessageBox.Show(ex.Message, "GuardarEmail", _
                          MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Inserta el email en la tabla temporal.
    ''' </summary>
    ''' <param name="Email">Email introducido</param>
    ''' <remarks></remarks>
    Private Sub guardarEmailTMP(ByVal Email As String)
        Try
            Dim dt As New DataTable
            ' If no sysobjects row has this name, the table does not exist yet and is created
            ' before the first insert.
            dt = ngsql.EjecutarSelect("SELECT * FROM dbo.sysobjects where name = 'TMPEmailPV' ", NEGGeneralAdvGrid.Grid.tipoAcceso.SqlServer)
            If dt.Rows.Count < 1 Then
                ' The Email column holds 350 characters, which covers the longest address
                ' validation allows: 64 + 1 + 255 = 320.
                ngsql.EjecutarSelect("CREATE TABLE [dbo].[TMPEmailPV] (" & _
                              "[idTMPEmailPV] [int] NOT NULL , " & _
                              "[Email] [nvarchar] (350) NULL " & _
                              ") ON [PRIMARY]", NEGGeneralAdvGrid.Grid.tipoAcceso.SqlServer)
            End If
            Dim idTMPEmailPV As Integer = NegFicha.CalcularIdMaximo("TMPEmailPV", NEGGeneral.General.tipoAcceso.SqlServer)
            ' The INSERT has no column list, so it depends on the order in the CREATE TABLE above:
            ' the key first, then Email.
            ngsql.EjecutarSQL("INSERT INTO TMPEmailPV VALUES(" & idTMPEmailPV & ", '" & Replace(Email, "'", "''") & "')", NEGGeneralAdvGrid.Grid.tipoAcceso.SqlServer)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "guardarEmail", _
                          MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Closing with this button writes nothing to either table.
    ''' </summary>
    Private Sub TBtnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnCerrar.Click
        Me.Close()
    End Sub
End Class
