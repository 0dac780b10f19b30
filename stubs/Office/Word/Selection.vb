' Stand-in for Word's Selection and Find: a stretch of the active document's text. GoTo a bookmark
' selects the place where its name is written; TypeText replaces the selection; Find.Execute finds
' the next occurrence, or replaces one or all of them, from the selection to the end of the document
' (Wrap wdFindContinue goes on from its start; with no one to ask, wdFindAsk stops at the end).
Namespace Microsoft.Office.Interop.Word

    Public Class Selection

        Private ReadOnly m_App As Application
        Private ReadOnly m_Find As Find
        Friend Inicio As Integer
        Friend Fin As Integer

        Friend Sub New(ByVal app As Application)
            m_App = app
            m_Find = New Find(Me)
        End Sub

        Friend ReadOnly Property Documento As Document
            Get
                Return m_App.ActiveDocument
            End Get
        End Property

        Friend Sub Colocar(ByVal desde As Integer, ByVal hasta As Integer)
            Inicio = desde
            Fin = hasta
        End Sub

        Public ReadOnly Property Find As Find
            Get
                Return m_Find
            End Get
        End Property

        ''' <summary>
        ''' Word's Selection.Text can also be set to replace the selected text; here it is read-only
        ''' and only TypeText does that.
        ''' </summary>
        Public ReadOnly Property Text As String
            Get
                Return Documento.Texto.Substring(Inicio, Fin - Inicio)
            End Get
        End Property

        ''' <summary>Only bookmarks (What -1) are reached: the selection becomes the bookmark's name in the text.</summary>
        Public Function [GoTo](Optional ByVal What As Object = Nothing, Optional ByVal Which As Object = Nothing,
                               Optional ByVal Count As Object = Nothing, Optional ByVal Name As Object = Nothing) As Selection
            ' Word's GoTo also reaches pages, lines, sections and other items; this stub throws
            ' NotSupportedException for anything but a bookmark.
            If What Is Nothing OrElse CInt(What) <> WdGoToItem.wdGoToBookmark Then Throw New NotSupportedException("Solo se admite ir a un marcador.")
            Dim marcador As String = CStr(Name)
            Dim pos As Integer = If(String.IsNullOrEmpty(marcador), -1, Documento.Texto.IndexOf(marcador, StringComparison.Ordinal))
            If pos < 0 Then Throw New System.Runtime.InteropServices.COMException("El marcador '" & marcador & "' no existe.")
            Colocar(pos, pos + marcador.Length)
            Return Me
        End Function

        Public Sub TypeText(ByVal Text As Object)
            Dim t As String = Convert.ToString(Text)
            Dim doc As Document = Documento
            doc.Texto = doc.Texto.Substring(0, Inicio) & t & doc.Texto.Substring(Fin)
            Colocar(Inicio + t.Length, Inicio + t.Length)
        End Sub

    End Class

    Public Class Find

        Private ReadOnly m_Sel As Selection
        Private ReadOnly m_Replacement As New Replacement

        Friend Sub New(ByVal sel As Selection)
            m_Sel = sel
        End Sub

        Public Property Text As String = ""
        ''' <summary>
        ''' Forward, Format and the Match options other than MatchCase are stored but Execute never
        ''' reads them, nor its matching arguments: Word would search backward when Forward is False
        ''' and honour whole-word, wildcard, sounds-like and word-form matching.
        ''' </summary>
        Public Property Forward As Boolean = True
        Public Property Wrap As WdFindWrap
        Public Property Format As Boolean
        Public Property MatchCase As Boolean
        Public Property MatchWholeWord As Boolean
        Public Property MatchWildcards As Boolean
        Public Property MatchSoundsLike As Boolean
        Public Property MatchAllWordForms As Boolean

        Public ReadOnly Property Replacement As Replacement
            Get
                Return m_Replacement
            End Get
        End Property

        Public Sub ClearFormatting()
            Format = False
        End Sub

        ''' <summary>Finds Text (or FindText) after the selection; Replace wdReplaceOne/wdReplaceAll puts Replacement.Text (or ReplaceWith) in its place. True when something was found.</summary>
        Public Function Execute(Optional ByVal FindText As Object = Nothing, Optional ByVal MatchCase As Object = Nothing,
                                Optional ByVal MatchWholeWord As Object = Nothing, Optional ByVal MatchWildcards As Object = Nothing,
                                Optional ByVal MatchSoundsLike As Object = Nothing, Optional ByVal MatchAllWordForms As Object = Nothing,
                                Optional ByVal Forward As Object = Nothing, Optional ByVal Wrap As Object = Nothing,
                                Optional ByVal Format As Object = Nothing, Optional ByVal ReplaceWith As Object = Nothing,
                                Optional ByVal Replace As Object = Nothing) As Boolean
            Dim buscado As String = If(FindText Is Nothing, Me.Text, CStr(FindText))
            Dim nuevo As String = If(ReplaceWith Is Nothing, Convert.ToString(m_Replacement.Text), CStr(ReplaceWith))
            Dim mayus As Boolean = If(MatchCase Is Nothing, Me.MatchCase, CBool(MatchCase))
            Dim modo As WdReplace = If(Replace Is Nothing, WdReplace.wdReplaceNone, CType(CInt(Replace), WdReplace))
            Dim envolver As Boolean = If(Wrap Is Nothing, Me.Wrap, CType(CInt(Wrap), WdFindWrap)) = WdFindWrap.wdFindContinue
            If String.IsNullOrEmpty(buscado) Then Return False
            Dim comparar As StringComparison = If(mayus, StringComparison.Ordinal, StringComparison.OrdinalIgnoreCase)
            Dim doc As Document = m_Sel.Documento
            Dim texto As String = doc.Texto

            If modo = WdReplace.wdReplaceAll Then
                Dim sb As New Text.StringBuilder
                Dim desde As Integer = If(envolver, 0, m_Sel.Inicio)
                sb.Append(texto, 0, desde)
                Dim hallado As Boolean = False
                Dim pos As Integer = texto.IndexOf(buscado, desde, comparar)
                While pos >= 0
                    hallado = True
                    sb.Append(texto, desde, pos - desde).Append(nuevo)
                    desde = pos + buscado.Length
                    pos = texto.IndexOf(buscado, desde, comparar)
                End While
                If hallado Then
                    sb.Append(texto.Substring(desde))
                    doc.Texto = sb.ToString()
                    m_Sel.Colocar(0, 0)
                End If
                Return hallado
            End If

            Dim p As Integer = texto.IndexOf(buscado, m_Sel.Fin, comparar)
            If p < 0 AndAlso envolver Then p = texto.IndexOf(buscado, 0, comparar)
            If p < 0 Then Return False
            m_Sel.Colocar(p, p + buscado.Length)
            If modo = WdReplace.wdReplaceOne Then m_Sel.TypeText(nuevo)
            Return True
        End Function

    End Class

    Public Class Replacement
        Public Property Text As Object = ""
    End Class

End Namespace
