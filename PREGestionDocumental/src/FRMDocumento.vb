''' <summary>
''' "Mis documentos" of the main window (EvdeLia's MenuMdi and PREMenuMDI's MenuMDI load it from DLLEXTERNAS, with the user's
''' id): the documents the program has written beside it (RECURSOS\DOC, XLS and PDF: letters, exported lists,
''' prints), newest first; a double click or Abrir opens the chosen one with the program the system has for it.
''' </summary>
Public Class FRMDocumento
    Inherits Form

    Public Shared ReadOnly Carpetas As String() = {"DOC", "XLS", "PDF"}

    Public ReadOnly idUsuario As Integer
    Public ReadOnly lstDocumentos As New ListView With {.Dock = DockStyle.Fill, .View = View.Details, .FullRowSelect = True, .MultiSelect = False}
    Private WithEvents btnAbrir As New Button With {.Text = "Abrir", .Dock = DockStyle.Right}
    Private WithEvents btnActualizar As New Button With {.Text = "Actualizar", .Dock = DockStyle.Right}

    Public Sub New(ByVal pidUsuario As Integer)
        Me.New()
        idUsuario = pidUsuario
    End Sub

    Public Sub New()
        Name = "FRMDocumento"
        Text = "Mis Documentos"
        lstDocumentos.Columns.Add("Documento", 360)
        lstDocumentos.Columns.Add("Carpeta", 80)
        lstDocumentos.Columns.Add("Fecha", 140)
        Dim barra As New Panel With {.Dock = DockStyle.Bottom, .Height = 30}
        barra.Controls.Add(btnActualizar)
        barra.Controls.Add(btnAbrir)
        Controls.Add(lstDocumentos)
        Controls.Add(barra)
        AddHandler lstDocumentos.DoubleClick, AddressOf btnAbrir_Click
    End Sub

    ''' <summary>The documents' full paths, newest first.</summary>
    Public Function Documentos() As List(Of String)
        Dim lista As New List(Of String)
        For Each carpeta As String In Carpetas
            Dim ruta As String = Path.Combine(Application.StartupPath, "RECURSOS", carpeta)
            If Directory.Exists(ruta) Then lista.AddRange(Directory.GetFiles(ruta))
        Next
        Return lista.OrderByDescending(Function(f) File.GetLastWriteTime(f)).ToList()
    End Function

    Public Sub CargarDocumentos()
        lstDocumentos.Items.Clear()
        For Each fichero As String In Documentos()
            Dim item As New ListViewItem(New String() {Path.GetFileName(fichero), Path.GetFileName(Path.GetDirectoryName(fichero)), File.GetLastWriteTime(fichero).ToString("g")})
            item.Tag = fichero
            lstDocumentos.Items.Add(item)
        Next
    End Sub

    Private Sub FRMDocumento_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        CargarDocumentos()
    End Sub

    Private Sub btnActualizar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnActualizar.Click
        CargarDocumentos()
    End Sub

    Private Sub btnAbrir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAbrir.Click
        If lstDocumentos.SelectedItems.Count = 0 Then
            MessageBox.Show("Seleccione un documento.", "Mis Documentos", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Try
            Process.Start(CStr(lstDocumentos.SelectedItems(0).Tag))
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Mis Documentos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
End Class
