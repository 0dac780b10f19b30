' Reads three lines from gest_bd.cfg in the application's folder into private fields at
' construction and exposes them through read-only properties.
Option Strict On
Option Explicit On 

Imports System.IO
Imports System.Windows.Forms

Public Class ConexionCFG

    Private Servidor As String
    Private BaseDatos As String
    Private BaseDatosSeg As String

    Public ReadOnly Property _Servidor() As String
        Get
            Return Servidor
        End Get
    End Property

    Public ReadOnly Property _BaseDatos() As String
        Get
            Return BaseDatos
        End Get
    End Property

    Public ReadOnly Property _BaseDatosSeg() As String
        Get
            Return BaseDatosSeg
        End Get
    End Property

    'Al crear el objeto ConexionConfig , se asignan a los miembros Servidor, BaseDatos ... con 
    'los datos cargados de la aplicación.
    Public Sub DevolverDatosFichero()

        Dim strPath As String

        strPath = My.Application.Info.DirectoryPath.ToString + "\gest_bd.cfg"
        ' The reader is opened outside the Try, so a missing file throws to the caller instead of
        ' showing the message.
        Dim sr As New StreamReader(strPath)

        Try
            ' Line order is fixed: server, database, then BaseDatosSeg; a shorter file leaves the
            ' later fields Nothing.
            Servidor = sr.ReadLine
            BaseDatos = sr.ReadLine
            BaseDatosSeg = sr.ReadLine
            sr.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "DevolverDatosFichero", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Public Sub New()
        ' Each new instance rereads the file.
        DevolverDatosFichero()
    End Sub
End Class
