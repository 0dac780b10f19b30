' Stand-in for Outlook's Application (and ApplicationClass), MailItem and Attachments, without
' Outlook or COM: a mail item keeps To, Subject, Body/HTMLBody and its attachments, and Display
' writes it as a .eml message (MIME, openable by any mail program) to the "Outbox" folder beside the
' program, where the user picks it up.
Namespace Microsoft.Office.Interop.Outlook

    Public Enum OlItemType
        olMailItem = 0
    End Enum

    Public Enum OlBodyFormat
        olFormatPlain = 1
        olFormatHTML = 2
    End Enum

    Public Class Application

        ''' <summary>Only mail items are made.</summary>
        Public Function CreateItem(ByVal ItemType As OlItemType) As Object
            ' Outlook makes other item kinds for the other OlItemType values; this stub throws
            ' NotSupportedException for any but olMailItem.
            If ItemType <> OlItemType.olMailItem Then Throw New NotSupportedException("Solo se pueden crear mensajes de correo.")
            Return New MailItem
        End Function

    End Class

    Public Class ApplicationClass
        Inherits Application
    End Class

    Public Class MailItem

        Private ReadOnly m_Attachments As New Attachments

        Public Property [To] As String = ""
        Public Property Subject As String = ""
        ''' <summary>
        ''' Outlook keeps Body and HTMLBody as two views of one text, each changing the other; here
        ''' they are stored apart and Mensaje sends only the one BodyFormat selects.
        ''' </summary>
        Public Property Body As String = ""
        Private m_HTMLBody As String = ""

        ''' <summary>Setting an HTML body makes the message an HTML one.</summary>
        Public Property HTMLBody As String
            Get
                Return m_HTMLBody
            End Get
            Set(ByVal value As String)
                m_HTMLBody = value
                BodyFormat = OlBodyFormat.olFormatHTML
            End Set
        End Property
        Public Property BodyFormat As OlBodyFormat = OlBodyFormat.olFormatPlain

        Public ReadOnly Property Attachments As Attachments
            Get
                Return m_Attachments
            End Get
        End Property

        ''' <summary>Writes the message to &lt;program folder&gt;/Outbox and returns; the file name is the time it was made.</summary>
        Public Sub Display(Optional ByVal Modal As Object = Nothing)
            ' Modal is ignored: Outlook would open a window for the message, blocking when Modal
            ' is True, and would write no file.
            Dim carpeta As String = IO.Path.Combine(CarpetaPrograma(), "Outbox")
            IO.Directory.CreateDirectory(carpeta)
            Dim nombre As String = DateTime.Now.ToString("yyyyMMdd-HHmmss-fff")
            Dim ruta As String = IO.Path.Combine(carpeta, nombre & ".eml")
            Dim n As Integer = 1
            While IO.File.Exists(ruta)
                ruta = IO.Path.Combine(carpeta, nombre & "-" & n & ".eml")
                n += 1
            End While
            IO.File.WriteAllText(ruta, Mensaje(), Text.Encoding.ASCII)
        End Sub

        ''' <summary>The message in MIME form: the body as HTML or plain text, each attachment in base64.</summary>
        Friend Function Mensaje() As String
            Dim limite As String = "=_parte_" & Guid.NewGuid().ToString("N")
            Dim sb As New Text.StringBuilder
            sb.Append("X-Unsent: 1" & vbCrLf)
            sb.Append("To: " & Cabecera(Me.To) & vbCrLf)
            sb.Append("Subject: " & Cabecera(Subject) & vbCrLf)
            sb.Append("Date: " & DateTime.Now.ToString("ddd, dd MMM yyyy HH:mm:ss ", Globalization.CultureInfo.InvariantCulture) & DateTime.Now.ToString("zzz").Replace(":", "") & vbCrLf)
            sb.Append("MIME-Version: 1.0" & vbCrLf)
            sb.Append("Content-Type: multipart/mixed; boundary=""" & limite & """" & vbCrLf & vbCrLf)
            Dim esHtml As Boolean = BodyFormat = OlBodyFormat.olFormatHTML
            sb.Append("--" & limite & vbCrLf)
            sb.Append("Content-Type: " & If(esHtml, "text/html", "text/plain") & "; charset=utf-8" & vbCrLf)
            sb.Append("Content-Transfer-Encoding: base64" & vbCrLf & vbCrLf)
            sb.Append(Base64(Text.Encoding.UTF8.GetBytes(If(esHtml, HTMLBody, Body))) & vbCrLf)
            For Each adjunto As Attachment In m_Attachments
                sb.Append("--" & limite & vbCrLf)
                sb.Append("Content-Type: application/octet-stream; " & Parametro("name", adjunto.FileName) & vbCrLf)
                sb.Append("Content-Disposition: attachment; " & Parametro("filename", adjunto.FileName) & vbCrLf)
                sb.Append("Content-Transfer-Encoding: base64" & vbCrLf & vbCrLf)
                sb.Append(Base64(adjunto.Contenido) & vbCrLf)
            Next
            sb.Append("--" & limite & "--" & vbCrLf)
            Return sb.ToString()
        End Function

        Private Shared Function Cabecera(ByVal texto As String) As String
            texto = If(texto, "")
            If texto.All(Function(c) AscW(c) >= 32 AndAlso AscW(c) < 127) Then Return texto
            Return "=?utf-8?B?" & Convert.ToBase64String(Text.Encoding.UTF8.GetBytes(texto)) & "?="
        End Function

        ''' <summary>A header parameter; a name with other than plain ASCII goes in RFC 2231 form.</summary>
        Private Shared Function Parametro(ByVal nombre As String, ByVal valor As String) As String
            If valor.All(Function(c) AscW(c) >= 32 AndAlso AscW(c) < 127 AndAlso c <> """"c) Then Return nombre & "=""" & valor & """"
            Return nombre & "*=utf-8''" & Uri.EscapeDataString(valor)
        End Function

        Private Shared Function Base64(ByVal datos As Byte()) As String
            Return Convert.ToBase64String(datos, Base64FormattingOptions.InsertLineBreaks)
        End Function

    End Class

    Public Class Attachments
        Implements IEnumerable(Of Attachment)

        Private ReadOnly m_Lista As New List(Of Attachment)

        ''' <summary>Attaches a copy of the file as it is now; the file must exist.</summary>
        Public Function Add(ByVal Source As Object, Optional ByVal Type As Object = Nothing, Optional ByVal Position As Object = Nothing,
                            Optional ByVal DisplayName As Object = Nothing) As Attachment
            ' Type, Position and DisplayName are ignored, so the attachment keeps the file's own
            ' name where Outlook would show DisplayName.
            Dim ruta As String = RutaLocal(CStr(Source))
            If Not IO.File.Exists(ruta) Then Throw New IO.FileNotFoundException("No se encuentra el archivo adjunto '" & CStr(Source) & "'.", CStr(Source))
            Dim nombre As String = CStr(Source).Replace("\"c, "/"c)
            Dim a As New Attachment(IO.Path.GetFileName(nombre), IO.File.ReadAllBytes(ruta))
            m_Lista.Add(a)
            Return a
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return m_Lista.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator(Of Attachment) Implements IEnumerable(Of Attachment).GetEnumerator
            Return m_Lista.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As Collections.IEnumerator Implements Collections.IEnumerable.GetEnumerator
            Return m_Lista.GetEnumerator()
        End Function

    End Class

    Public Class Attachment

        Friend ReadOnly Contenido As Byte()

        Friend Sub New(ByVal nombre As String, ByVal datos As Byte())
            FileName = nombre
            Contenido = datos
        End Sub

        Public ReadOnly Property FileName As String

    End Class

End Namespace
