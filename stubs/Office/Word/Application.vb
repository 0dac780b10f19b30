' Stand-in for Word's Application (and ApplicationClass, what the code creates with New): documents
' held as plain text, no Word and no COM. A document made from a template starts as the template's
' text; saved unchanged it is the template's bytes, changed it is written as UTF-8 text. A bookmark
' of this stand-in is the place where its name is written in the template. Setting Visible stands
' for handing the documents to the user: they are written to their files, and each later change too.
Namespace Microsoft.Office.Interop.Word

    Public Class Application

        Private ReadOnly m_Documents As Documents
        Private ReadOnly m_Selection As Selection
        Private m_Visible As Boolean
        Friend ActivoDocumento As Document

        Public Sub New()
            m_Documents = New Documents(Me)
            m_Selection = New Selection(Me)
        End Sub

        Public ReadOnly Property Documents As Documents
            Get
                Return m_Documents
            End Get
        End Property

        Public ReadOnly Property ActiveDocument As Document
            Get
                If ActivoDocumento Is Nothing Then Throw New System.Runtime.InteropServices.COMException("No hay ningún documento abierto.")
                Return ActivoDocumento
            End Get
        End Property

        Public ReadOnly Property Selection As Selection
            Get
                Return m_Selection
            End Get
        End Property

        Public Property WindowState As WdWindowState

        ''' <summary>Closes the stand-in: its documents are no longer written.</summary>
        Public Sub Quit(Optional ByVal SaveChanges As Object = Nothing)
            m_Visible = False
            ActivoDocumento = Nothing
        End Sub

        Public Property Visible As Boolean
            Get
                Return m_Visible
            End Get
            Set(ByVal value As Boolean)
                m_Visible = value
                If value Then
                    For Each d As Document In m_Documents
                        d.Cambio()
                    Next
                End If
            End Set
        End Property

    End Class

    Public Class ApplicationClass
        Inherits Application
    End Class

    Public Class Documents
        Implements IEnumerable(Of Document)

        Private ReadOnly m_App As Application
        Private ReadOnly m_Lista As New List(Of Document)

        Friend Sub New(ByVal app As Application)
            m_App = app
        End Sub

        ''' <summary>A new document holding the template's content (empty without a template); it becomes the active document.</summary>
        Public Function Add(Optional ByVal Template As Object = Nothing, Optional ByVal NewTemplate As Object = Nothing,
                            Optional ByVal DocumentType As Object = Nothing, Optional ByVal Visible As Object = Nothing) As Document
            Dim doc As New Document(m_App, "Documento" & (m_Lista.Count + 1))
            If Template IsNot Nothing AndAlso Not TypeOf Template Is System.Reflection.Missing Then
                Dim ruta As String = RutaLocal(CStr(Template))
                If Not IO.File.Exists(ruta) Then Throw New IO.FileNotFoundException("No se encuentra la plantilla '" & CStr(Template) & "'.", CStr(Template))
                doc.Cargar(IO.File.ReadAllBytes(ruta))
            End If
            m_Lista.Add(doc)
            m_App.ActivoDocumento = doc
            m_App.Selection.Colocar(0, 0)
            Return doc
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return m_Lista.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator(Of Document) Implements IEnumerable(Of Document).GetEnumerator
            Return m_Lista.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As Collections.IEnumerator Implements Collections.IEnumerable.GetEnumerator
            Return m_Lista.GetEnumerator()
        End Function

    End Class

    Public Class Document

        Private ReadOnly m_App As Application
        Private m_Nombre As String
        Private m_Original As Byte() = New Byte() {}
        Private m_Texto As String = ""
        Private m_Modificado As Boolean
        Private ReadOnly m_Bookmarks As New Bookmarks
        Friend RutaFichero As String = ""

        Friend Sub New(ByVal app As Application, ByVal nombre As String)
            m_App = app
            m_Nombre = nombre
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return m_Nombre
            End Get
        End Property

        Public ReadOnly Property FullName As String
            Get
                Return If(RutaFichero = "", m_Nombre, RutaFichero)
            End Get
        End Property

        Public ReadOnly Property Bookmarks As Bookmarks
            Get
                Return m_Bookmarks
            End Get
        End Property

        Public Property Saved As Boolean

        ''' <summary>Writes the document under a new name (the folder must exist) and keeps that name.</summary>
        Public Sub SaveAs(Optional ByVal FileName As Object = Nothing, Optional ByVal FileFormat As Object = Nothing)
            Dim ruta As String = RutaLocal(CStr(FileName))
            Escribir(ruta)
            RutaFichero = ruta
            m_Nombre = IO.Path.GetFileName(ruta)
            Saved = True
        End Sub

        Friend Property Texto As String
            Get
                Return m_Texto
            End Get
            Set(ByVal value As String)
                m_Texto = value
                m_Modificado = True
                Saved = False
                Cambio()
            End Set
        End Property

        Friend Sub Cargar(ByVal bytes As Byte())
            m_Original = bytes
            m_Texto = New IO.StreamReader(New IO.MemoryStream(bytes), Text.Encoding.UTF8, True).ReadToEnd()
        End Sub

        Friend Sub Cambio()
            If m_App.Visible AndAlso RutaFichero <> "" Then Escribir(RutaFichero)
        End Sub

        Private Sub Escribir(ByVal ruta As String)
            If m_Modificado Then
                IO.File.WriteAllText(ruta, m_Texto, Text.Encoding.UTF8)
            Else
                IO.File.WriteAllBytes(ruta, m_Original)
            End If
        End Sub

    End Class

    ''' <summary>Bookmark list settings: kept; the bookmarks themselves are the names written in the text.</summary>
    Public Class Bookmarks
        Public Property DefaultSorting As WdBookmarkSortBy
        Public Property ShowHidden As Boolean
    End Class

End Namespace
