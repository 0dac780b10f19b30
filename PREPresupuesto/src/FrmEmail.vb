' Collects an email address from two text boxes, name and domain, for the client whose id is
' passed to the constructor. On accept, ComprobacionEmail checks the input, and the joined address
' is stored in the Email field. GuardarEmail then adds it to CliContacto if the user agrees.
' guardarEmailTMP writes the address to TMPEmailPre either way, creating that table first when
' sysobjects has no row for it, and the form closes. Errors in each step are shown in a message
' box rather than raised.
Imports System.Data
Imports System.Data.SqlClient
Imports NEGGeneralAdvGrid
Imports NEGFichas
Namespace PREPresupuesto
Public Class frmEmail
    Dim ngsql As New SQL
    Dim NegFicha As New NEGFichas.General
    Private Email As String
    Private idCliente As Integer
    ''' <summary>
    ''' Errors from InitializeComponent are shown, not thrown, so idCliente stays 0 if the form
    ''' fails to build.
    ''' </summary>
    Public Sub New(ByVal pidCliente As Integer)
        Try
            InitializeComponent()
            idCliente = pidCliente
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Constructor - FrmEmail", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub TBtnAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click
        Try
            Dim b As Boolean = ComprobacionEmail()
            If b Then
                ' Email must be set here because GuardarEmail reads the field, not a parameter.
                Email = txtNombreEmail.Text + "@" + txtDominioEmail.Text
                If MessageBox.Show("¿Desea asignar este email al cliente ?", "Email", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then
                    GuardarEmail()
                End If

                ' Runs whether or not the user chose Yes, so the temporary table gets the address
                ' in both cases.
                guardarEmailTMP(Email)
                Me.Close()
            Else
                MessageBox.Show("El Email introducido no es válido por alguna de las siguientes razones:" + vbCrLf + " · El nombre o el dominio del email esta vacio." + vbCrLf + " · El nombre supera los 64 caracteres." + vbCrLf + " · El dominio supera los 255 caracteres.")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnAceptar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    ''' <summary>
    ''' Returns False on the first failed rule. For example, a 65-character name or an empty domain
    ''' fails, while a 64-character name with domain "x" passes. Neither part is checked for an "@"
    ''' or other characters.
    ''' </summary>
    Private Function ComprobacionEmail()
        Try
            If txtNombreEmail.Text = "" Then
                Return False
            End If
            If txtNombreEmail.TextLength > 64 Then
                Return False
            End If
            If txtDominioEmail.Text = "" Then
                Return False
            End If
            If txtDominioEmail.TextLength > 255 Then
                Return False
            End If

            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ComprobacionEmail", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function
    Private Sub GuardarEmail()
        Try
            Dim id As Integer = NegFicha.CalcularIdMaximo("CliContacto", 0)
            ngsql.EjecutarSQL("INSERT INTO CliContacto (idCliContacto, idCliente, idTipContacto, Opcion) VALUES (" & id & ", " & idCliente & ", 3, '" & Email.Replace("'", "''") & "')", 0)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "GuardarEmail", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    Private Sub guardarEmailTMP(ByVal Email As String)
        Dim dt As New DataTable
        Try
            ' A zero-row result from sysobjects means the table does not exist yet.
            dt = ngsql.EjecutarSelect("SELECT * FROM dbo.sysobjects where name = 'TMPEmailPre' ", 0)
            If dt.Rows.Count < 1 Then
                ngsql.EjecutarSelect("CREATE TABLE [dbo].[TMPEmailPre] ([idTMPEmailPre] [int] NOT NULL , [Email] [nvarchar] (350) NULL ) ON [PRIMARY]", 0)
            End If
            Dim id As Integer
            id = NegFicha.CalcularIdMaximo("TMPEmailPre", 0)
            ngsql.EjecutarSQL("INSERT INTO TMPEmailPre VALUES(" & id & ", '" & Email.Replace("'", "''") & "')", 0)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "guardarEmail", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub TBtnCerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnCerrar.Click
        Me.Close()
    End Sub
End Class
End Namespace
