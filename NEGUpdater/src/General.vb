Imports System
Imports System.Diagnostics
Imports System.IO
Imports System.Windows.Forms
Public Class General
    ''' <summary>
    ''' Folder holding the updater files on the server, read from the UpdateFTP table; it is joined
    ''' directly with file names, so it must end with a separator.
    ''' </summary>
    Dim rutaUpdater As String
    Private ngSQL As New NEGGeneralAdvGrid.SQL
    ''' <summary>
    ''' Latest update number from the UpdateFTP table; it stays 0 until ubicacionUpdater has run, so
    ''' that call must come before the comparison in actualizarSistema.
    ''' </summary>
    Private ultimaUpdateServidor As Integer = 0
    ''' <summary>
    ''' Update number installed locally, parsed from Updates\lastupd.log.
    ''' </summary>
    Private ultimaUpdateLocal As Integer = 0
    Dim fileContents As String
    
    Public Sub New()

    End Sub
    ''' <summary>
    ''' Entry point. It syncs the updater files, compares the local and server update numbers, and
    ''' closes the login form to hand over to PREUpdater.exe when the local copy is behind. Any
    ''' exception is shown in a message box rather than thrown.
    ''' </summary>
    Public Sub actualizarSistema(ByVal pfrmLogin As System.Windows.Forms.Form, ByVal pCommandLineArgs As System.Collections.ObjectModel.ReadOnlyCollection(Of String))
        Try
            ' Skips the whole check while a debugger is attached.
            If System.Diagnostics.Debugger.IsAttached = True Then Exit Sub
            ' Must run first so that lastupd.log exists before it is read below.
            comprobarCarpetas()
            If ubicacionUpdater() = True Then

                fileContents = My.Computer.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & "\Updates\lastupd.log")
                ' Takes the number between the first "[" and the last "]". For "LASTUPD=[0]", "["
                ' is at index 8 and "]" at 10, so Substring(9, 1) gives "0". A file without
                ' brackets makes Substring or CInt throw, which is caught below.
                ultimaUpdateLocal = CInt(fileContents.Substring(fileContents.IndexOf("[") + 1, fileContents.LastIndexOf("]") - fileContents.IndexOf("[") - 1))

                ' No arguments means a normal start. A single argument other than "ACTUALIZADO" is
                ' reported as an error. Two or more arguments skip both branches.
                If pCommandLineArgs.Count = 0 Then
                    actualizarUpdater()
                    ' Launches the updater only when the server number is strictly greater, for
                    ' example local 5 and server 7.
                    If ultimaUpdateLocal < ultimaUpdateServidor Then
                        ComprobarActualizacion(pfrmLogin)
                    End If
                ElseIf pCommandLineArgs.Count = 1 Then
                    If Not pCommandLineArgs(0).ToString.ToUpper = "ACTUALIZADO" Then
                        MessageBox.Show("error actualizacion", "Actualizacion", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "actualizarSistema", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub ComprobarActualizacion(ByVal pfrmLogin As System.Windows.Forms.Form)
        Dim myProcess As New Process()
        Dim carpeta As String
        Dim updater As String

        Try
            myProcess.StartInfo.Arguments = My.Application.Info.DirectoryPath
            myProcess.StartInfo.FileName = (My.Application.Info.DirectoryPath & "\RECURSOS\TMP\PREUpdater.exe")
            myProcess.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
            myProcess.StartInfo.CreateNoWindow = True
            myProcess.StartInfo.RedirectStandardInput = True
            myProcess.StartInfo.RedirectStandardOutput = True
            myProcess.StartInfo.RedirectStandardError = True
            myProcess.StartInfo.UseShellExecute = False

            carpeta = My.Application.Info.DirectoryPath & "\"
            ' Replaces spaces with "#" so that each value has no spaces and the joined argument
            ' string splits into exactly two tokens. For example, "C:\Mis Apps\" becomes
            ' "C:\Mis#Apps\".
            carpeta = carpeta.Replace(" ", "#")

            updater = My.Application.Info.AssemblyName & ".exe"
            updater = updater.Replace(" ", "#")

            ' The login form is closed before the updater starts.
            pfrmLogin.Close()
            Process.Start(myProcess.StartInfo.FileName, carpeta & " " & updater)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ComprobarActualizacion", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Reads the first row of UpdateFTP into the fields and makes sure RECURSOS\TMP holds the
    ''' server's updater files. Returns False if the table is empty or any step throws, which makes
    ''' actualizarSistema skip the update.
    ''' </summary>
    Private Function ubicacionUpdater() As Boolean
        Dim loOK As Boolean = False
        Dim dt As New DataTable
        Dim lnVersionUpdater As Integer
        Dim cambiarUpdater As Boolean = False

        Try
            dt = ngSQL.EjecutarSelect(" SELECT RutaUpdaterServidor, UltimaUpdate, VersionUpdater  FROM UpdateFTP", 0)
            If dt.Rows.Count > 0 Then

                rutaUpdater = dt.Rows(0).Item(0).ToString
                ' CInt throws if the column is DBNull; the exception is caught below and the
                ' function returns False.
                ultimaUpdateServidor = CInt(dt.Rows(0).Item(1))
                lnVersionUpdater = CInt(dt.Rows(0).Item(2))

                loOK = True
                ' First run: copies all three files, PREUpdater.exe, ruta.cfg and the SharpZipLib
                ' DLL, with overwrite on.
                If Not My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\RECURSOS\TMP\PREUpdater.exe") Then

                    My.Computer.FileSystem.CopyFile(rutaUpdater & "PREUpdater.exe", My.Application.Info.DirectoryPath & "\RECURSOS\TMP\PREUpdater.exe", True)
                    My.Computer.FileSystem.CopyFile(rutaUpdater & "ruta.cfg", My.Application.Info.DirectoryPath & "\RECURSOS\TMP\ruta.cfg", True)
                    My.Computer.FileSystem.CopyFile(rutaUpdater & "ICSharpCode.SharpZipLib.dll", My.Application.Info.DirectoryPath & "\RECURSOS\TMP\ICSharpCode.SharpZipLib.dll", True)

                Else

                    Dim myFileVersionInfoServer As FileVersionInfo = FileVersionInfo.GetVersionInfo(rutaUpdater & "PREUpdater.exe")
                    Dim myFileVersionInfoLocal As FileVersionInfo = FileVersionInfo.GetVersionInfo(My.Application.Info.DirectoryPath & "\RECURSOS\TMP\PREUpdater.exe")

                    ' Only the major product version is compared. Server 2.0 against local 1.9
                    ' triggers a replacement; 1.5 against 1.2 does not.
                    If CInt(myFileVersionInfoServer.ProductMajorPart) > CInt(myFileVersionInfoLocal.ProductMajorPart) Then
                        cambiarUpdater = True
                    End If

                    If cambiarUpdater = True Then

                        ' The old copies are deleted before the three files are copied again from
                        ' the server.
                        If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\RECURSOS\TMP\PREUpdater.exe") Then
                            My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\RECURSOS\TMP\PREUpdater.exe")
                        End If
                        If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\RECURSOS\TMP\ruta.cfg") Then
                            My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\RECURSOS\TMP\ruta.cfg")
                        End If
                        If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\RECURSOS\TMP\ICSharpCode.SharpZipLib.dll") Then
                            My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\RECURSOS\TMP\ICSharpCode.SharpZipLib.dll")
                        End If

                        My.Computer.FileSystem.CopyFile(rutaUpdater & "PREUpdater.exe", My.Application.Info.DirectoryPath & "\RECURSOS\TMP\PREUpdater.exe", True)
                        My.Computer.FileSystem.CopyFile(rutaUpdater & "ruta.cfg", My.Application.Info.DirectoryPath & "\RECURSOS\TMP\ruta.cfg", True)
                        My.Computer.FileSystem.CopyFile(rutaUpdater & "ICSharpCode.SharpZipLib.dll", My.Application.Info.DirectoryPath & "\RECURSOS\TMP\ICSharpCode.SharpZipLib.dll", True)

                    End If

                End If

            Else

                MessageBox.Show("No esta definida la configuración para las actualizaciones automáticas, en la tabla de sistema UpdateFTP", "Actualizaciones automáticas", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            End If

            ' Returns True whenever a configuration row was found, whether or not files were
            ' copied.
            Return loOK


        Catch ex As Exception
            MessageBox.Show(ex.Message, "ubicacionUpdater", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function
    Private Sub comprobarCarpetas()
        Try
            If Not My.Computer.FileSystem.DirectoryExists(My.Application.Info.DirectoryPath & "\Updates") Then
                My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath & "\Updates")
            End If
            If Not My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\Updates\lastupd.log") Then
                ' Seeds a new log with update number 0, in the bracket format that
                ' actualizarSistema parses.
                My.Computer.FileSystem.WriteAllText((My.Application.Info.DirectoryPath & "\Updates\lastupd.log"), "LASTUPD=[0]", False)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarCarpetas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub actualizarUpdater()
        Try
            ' If a file named $PREUpdater.exe is present, it replaces PREUpdater.exe by deleting
            ' the current file and renaming the $ file. This runs before the updater can be
            ' launched in the same call.
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\RECURSOS\TMP\$PREUpdater.exe") Then
                My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\RECURSOS\TMP\PREUpdater.exe")
                My.Computer.FileSystem.RenameFile(My.Application.Info.DirectoryPath & "\RECURSOS\TMP\$PREUpdater.exe", "PREUpdater.exe")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "actualizarUpdater", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class
