' Shared by the Office and Crystal Reports stand-ins (linked into each): turns the Windows paths the
' program builds (backslashes, any letter case, e.g. "<program folder>\RECURSOS\RPT\X.RPT") into the
' path of the file or folder on this machine.
Friend Module RutasStandIn

    Friend Function RutaLocal(ByVal ruta As String) As String
        If String.IsNullOrEmpty(ruta) OrElse IO.Path.DirectorySeparatorChar = "\"c Then Return ruta
        Dim r As String = ruta.Replace("\"c, "/"c)
        If IO.File.Exists(r) OrElse IO.Directory.Exists(r) Then Return r
        ' Each part of the path is looked up without regard to case, as Windows does.
        Dim actual As String = If(r.StartsWith("/"), "/", "")
        For Each parte As String In r.Split("/"c)
            If parte = "" Then Continue For
            Dim carpeta As String = If(actual = "", ".", actual)
            Dim siguiente As String = If(actual = "", parte, IO.Path.Combine(actual, parte))
            If Not IO.File.Exists(siguiente) AndAlso Not IO.Directory.Exists(siguiente) AndAlso IO.Directory.Exists(carpeta) Then
                For Each entrada As String In IO.Directory.GetFileSystemEntries(carpeta)
                    If String.Equals(IO.Path.GetFileName(entrada), parte, StringComparison.OrdinalIgnoreCase) Then
                        siguiente = If(actual = "", IO.Path.GetFileName(entrada), IO.Path.Combine(actual, IO.Path.GetFileName(entrada)))
                        Exit For
                    End If
                Next
            End If
            actual = siguiente
        Next
        Return actual
    End Function

    ''' <summary>The folder the program runs from (where the EXE is).</summary>
    Friend Function CarpetaPrograma() As String
        Return AppDomain.CurrentDomain.BaseDirectory
    End Function

End Module
