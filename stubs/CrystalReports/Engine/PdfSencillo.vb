' Part of the Crystal Reports stand-in: writes lines of text as a plain PDF (A4, Courier), the
' simplest file a PDF reader opens.
Friend Module PdfSencillo

    Private Const LineasPorPagina As Integer = 64
    Private Const Ancho As Integer = 120

    ''' <summary>
    ''' Unlike the PDF export of Crystal Reports, which renders the report's design, this writes
    ''' only the given lines as plain Courier text on A4 pages, 64 lines a page and at most 120
    ''' characters a line, with longer lines carried onto the next line.
    ''' </summary>
    Friend Sub Escribir(ByVal ruta As String, ByVal lineas As List(Of String))
        ' Long lines are cut into pieces that fit the page width.
        Dim partes As New List(Of String)
        For Each l As String In lineas
            Dim resto As String = If(l, "")
            Do
                partes.Add(resto.Substring(0, Math.Min(Ancho, resto.Length)))
                resto = resto.Substring(Math.Min(Ancho, resto.Length))
            Loop While resto.Length > 0
        Next
        Dim paginas As New List(Of List(Of String))
        For i As Integer = 0 To Math.Max(0, partes.Count - 1) Step LineasPorPagina
            paginas.Add(partes.Skip(i).Take(LineasPorPagina).ToList())
        Next

        Dim latin1 As Text.Encoding = Text.Encoding.GetEncoding("iso-8859-1")
        Dim objetos As New List(Of Byte())
        ' 1 catalog, 2 pages, 3 font, then a page object and its content for each page.
        objetos.Add(latin1.GetBytes("<< /Type /Catalog /Pages 2 0 R >>"))
        Dim hijos As String = String.Join(" ", Enumerable.Range(0, paginas.Count).Select(Function(p) (4 + 2 * p).ToString() & " 0 R"))
        objetos.Add(latin1.GetBytes("<< /Type /Pages /Kids [" & hijos & "] /Count " & paginas.Count & " >>"))
        objetos.Add(latin1.GetBytes("<< /Type /Font /Subtype /Type1 /BaseFont /Courier /Encoding /WinAnsiEncoding >>"))
        For p As Integer = 0 To paginas.Count - 1
            objetos.Add(latin1.GetBytes("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (5 + 2 * p) & " 0 R >>"))
            Dim sb As New Text.StringBuilder("BT /F1 8 Tf 10 TL 36 806 Td" & vbLf)
            For Each l As String In paginas(p)
                sb.Append("(" & l.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)") & ") Tj T*" & vbLf)
            Next
            sb.Append("ET")
            Dim contenido As Byte() = latin1.GetBytes(sb.ToString())
            objetos.Add(latin1.GetBytes("<< /Length " & contenido.Length & " >>" & vbLf & "stream" & vbLf).Concat(contenido).Concat(latin1.GetBytes(vbLf & "endstream")).ToArray())
        Next

        Using f As New IO.FileStream(ruta, IO.FileMode.Create, IO.FileAccess.Write)
            Dim posiciones As New List(Of Long)
            Dim escribirTexto = Sub(t As String)
                                    Dim b As Byte() = latin1.GetBytes(t)
                                    f.Write(b, 0, b.Length)
                                End Sub
            escribirTexto("%PDF-1.4" & vbLf)
            For i As Integer = 0 To objetos.Count - 1
                posiciones.Add(f.Position)
                escribirTexto((i + 1) & " 0 obj" & vbLf)
                f.Write(objetos(i), 0, objetos(i).Length)
                escribirTexto(vbLf & "endobj" & vbLf)
            Next
            Dim inicioXref As Long = f.Position
            escribirTexto("xref" & vbLf & "0 " & (objetos.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
            For Each pos As Long In posiciones
                escribirTexto(pos.ToString("0000000000") & " 00000 n " & vbLf)
            Next
            escribirTexto("trailer" & vbLf & "<< /Size " & (objetos.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & inicioXref & vbLf & "%%EOF" & vbLf)
        End Using
    End Sub

End Module
