' Stand-in for PREUpdater.exe, the updater program that NEGUpdater copies from the update share
' (UpdateFTP.RutaUpdaterServidor) into <appdir>\RECURSOS\TMP\ and launches as
'   PREUpdater.exe <appdir>\ <program>.exe        (spaces written as "#")
' It reads the share from ruta.cfg beside it (first line: the folder, bare or between [ and ]), waits for
' the program to let go of its files, copies every file of the share that is newer than the program's
' copy (sub-folders too, so Updates\lastupd.log on the share carries the new LASTUPD number), leaves its
' own files (PREUpdater.exe, ruta.cfg, ICSharpCode.SharpZipLib.dll: NEGUpdater refreshes those) and restarts
' the program with the argument ACTUALIZADO.
Module Actualizador

    Private ReadOnly PropiosDelActualizador As String() = {"PREUPDATER.EXE", "$PREUPDATER.EXE", "RUTA.CFG", "ICSHARPCODE.SHARPZIPLIB.DLL"}

    Function Main(ByVal args As String()) As Integer
        Try
            If args.Length < 2 Then
                Console.Error.WriteLine("Uso: PREUpdater <carpeta del programa>\ <programa>.exe")
                Return 1
            End If
            Dim carpeta As String = Ruta(args(0))
            Dim programa As String = args(1).Replace("#", " ")
            Dim servidor As String = LeerRutaServidor(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ruta.cfg"))
            If Not Directory.Exists(servidor) Then
                Console.Error.WriteLine("No existe la carpeta de actualizaciones: " & servidor)
                Return 2
            End If
            Dim copiados As Integer = CopiarNuevos(servidor, carpeta)
            Console.WriteLine(copiados & " ficheros actualizados en " & carpeta)
            Process.Start(New ProcessStartInfo(Path.Combine(carpeta, programa), "ACTUALIZADO") With {.UseShellExecute = False, .WorkingDirectory = carpeta})
            Return 0
        Catch ex As Exception
            Console.Error.WriteLine(ex.Message)
            Return 3
        End Try
    End Function

    ''' <summary>A path as the program writes it ("#" for spaces, "\" separators) in this system's form.</summary>
    Private Function Ruta(ByVal texto As String) As String
        Return texto.Replace("#", " ").Replace("\"c, Path.DirectorySeparatorChar).TrimEnd(Path.DirectorySeparatorChar)
    End Function

    Private Function LeerRutaServidor(ByVal fichero As String) As String
        Dim linea As String = File.ReadAllLines(fichero).FirstOrDefault(Function(l) l.Trim <> "")
        If linea Is Nothing Then Throw New InvalidDataException("ruta.cfg no indica la carpeta de actualizaciones")
        If linea.Contains("[") AndAlso linea.LastIndexOf("]") > linea.IndexOf("[") Then
            linea = linea.Substring(linea.IndexOf("[") + 1, linea.LastIndexOf("]") - linea.IndexOf("[") - 1)
        End If
        Return Ruta(linea.Trim)
    End Function

    ''' <summary>Copies each file of origen newer than its copy under destino; returns how many.</summary>
    Private Function CopiarNuevos(ByVal origen As String, ByVal destino As String) As Integer
        Dim copiados As Integer = 0
        For Each fichero As String In Directory.GetFiles(origen, "*", SearchOption.AllDirectories)
            Dim relativo As String = fichero.Substring(origen.Length).TrimStart(Path.DirectorySeparatorChar)
            If PropiosDelActualizador.Contains(Path.GetFileName(relativo).ToUpperInvariant) Then Continue For
            Dim copia As String = Path.Combine(destino, relativo)
            ' Times are compared to the second: file systems keep them with different precision.
            If File.Exists(copia) AndAlso File.GetLastWriteTimeUtc(copia).AddSeconds(1) > File.GetLastWriteTimeUtc(fichero) Then Continue For
            Directory.CreateDirectory(Path.GetDirectoryName(copia))
            Copiar(fichero, copia)
            copiados += 1
        Next
        Return copiados
    End Function

    ''' <summary>The program is still closing when this starts: a locked file is retried for a while.</summary>
    Private Sub Copiar(ByVal fichero As String, ByVal copia As String)
        For intento As Integer = 1 To 20
            Try
                File.Copy(fichero, copia, True)
                File.SetLastWriteTimeUtc(copia, File.GetLastWriteTimeUtc(fichero))
                Exit Sub
            Catch ex As IOException When intento < 20
                Threading.Thread.Sleep(500)
            End Try
        Next
    End Sub

End Module
