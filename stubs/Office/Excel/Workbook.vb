' Stand-in for Excel's Workbooks and Workbook: workbooks made from a template or opened from a file,
' saved as SpreadsheetML 2003 XML. RellenarLineas and Formato are the template's own routines the
' code calls on the workbook: a line is written under the last used row of the active sheet, and
' Formato (no formats in a plain file) writes the finished workbook to its file.
Imports System.Globalization

Namespace Microsoft.Office.Interop.Excel

    Public Class Workbooks
        Implements IEnumerable(Of Workbook)

        Private ReadOnly m_App As Application
        Private ReadOnly m_Lista As New List(Of Workbook)

        Friend Sub New(ByVal app As Application)
            m_App = app
        End Sub

        ''' <summary>A new workbook: a copy of the template, or one empty sheet without one.</summary>
        Public Function Add(Optional ByVal Template As Object = Nothing) As Workbook
            Dim libro As Workbook
            If Template Is Nothing OrElse TypeOf Template Is System.Reflection.Missing Then
                libro = New Workbook(m_App, "Libro" & (m_Lista.Count + 1))
                libro.Sheets.Add()
            Else
                Dim ruta As String = RutaLocal(CStr(Template))
                ' A missing template gives FileNotFoundException in this stub, where Excel raises
                ' a COMException.
                If Not IO.File.Exists(ruta) Then Throw New IO.FileNotFoundException("No se encuentra la plantilla '" & CStr(Template) & "'.", CStr(Template))
                libro = New Workbook(m_App, IO.Path.GetFileNameWithoutExtension(ruta) & "1")
                libro.Leer(ruta)
            End If
            m_Lista.Add(libro)
            m_App.ActivoLibro = libro
            Return libro
        End Function

        ''' <summary>Opens a workbook file; the same file already open is handed back, as Excel does. A name without extension is also tried with ".xls".</summary>
        Public Function Open(ByVal Filename As String) As Workbook
            Dim ruta As String = RutaLocal(Filename)
            If Not IO.File.Exists(ruta) AndAlso IO.Path.GetExtension(ruta) = "" Then ruta = RutaLocal(Filename & ".xls")
            Dim abierto As Workbook = m_Lista.FirstOrDefault(Function(w) w.RutaFichero <> "" AndAlso String.Equals(IO.Path.GetFullPath(w.RutaFichero), IO.Path.GetFullPath(ruta), StringComparison.OrdinalIgnoreCase))
            If abierto IsNot Nothing Then
                m_App.ActivoLibro = abierto
                Return abierto
            End If
            ' A missing file gives FileNotFoundException in this stub, where Excel raises a
            ' COMException.
            If Not IO.File.Exists(ruta) Then Throw New IO.FileNotFoundException("No se encuentra '" & Filename & "'.", Filename)
            Dim libro As New Workbook(m_App, IO.Path.GetFileName(ruta))
            libro.Leer(ruta)
            libro.RutaFichero = ruta
            m_Lista.Add(libro)
            m_App.ActivoLibro = libro
            Return libro
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return m_Lista.Count
            End Get
        End Property

        ''' <summary>Application.Quit: every workbook is closed.</summary>
        Friend Sub Cerrar()
            m_Lista.Clear()
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of Workbook) Implements IEnumerable(Of Workbook).GetEnumerator
            Return m_Lista.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As Collections.IEnumerator Implements Collections.IEnumerable.GetEnumerator
            Return m_Lista.GetEnumerator()
        End Function

    End Class

    Public Class Workbook

        Private Const NsHoja As String = "urn:schemas-microsoft-com:office:spreadsheet"
        Private Const NsExcel As String = "urn:schemas-microsoft-com:office:excel"

        Friend ReadOnly App As Application
        Private ReadOnly m_Sheets As Sheets
        Private m_Nombre As String
        Friend RutaFichero As String = ""
        Friend ActivaHoja As Worksheet

        Friend Sub New(ByVal app As Application, ByVal nombre As String)
            Me.App = app
            m_Nombre = nombre
            m_Sheets = New Sheets(Me)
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

        Public ReadOnly Property Sheets As Sheets
            Get
                Return m_Sheets
            End Get
        End Property

        Public ReadOnly Property Worksheets As Sheets
            Get
                Return m_Sheets
            End Get
        End Property

        Public ReadOnly Property ActiveSheet As Worksheet
            Get
                Return ActivaHoja
            End Get
        End Property

        ''' <summary>Writes the workbook under a new name (the folder must exist) and keeps that name.</summary>
        Public Sub SaveAs(Optional ByVal Filename As Object = Nothing, Optional ByVal FileFormat As Object = Nothing,
                          Optional ByVal Password As Object = Nothing, Optional ByVal WriteResPassword As Object = Nothing,
                          Optional ByVal ReadOnlyRecommended As Object = Nothing, Optional ByVal CreateBackup As Object = Nothing,
                          Optional ByVal AccessMode As XlSaveAsAccessMode = XlSaveAsAccessMode.xlNoChange)
            ' Only Filename is used: FileFormat, the passwords, CreateBackup and AccessMode are
            ' ignored and the file is always SpreadsheetML. An existing file is overwritten
            ' without the prompt Excel shows when DisplayAlerts is True.
            Dim ruta As String = RutaLocal(CStr(Filename))
            Escribir(ruta)
            RutaFichero = ruta
            m_Nombre = IO.Path.GetFileName(ruta)
        End Sub

        Public Sub Save()
            If RutaFichero = "" Then
                SaveAs(IO.Path.Combine(CarpetaPrograma(), m_Nombre & ".xls"))
            Else
                Escribir(RutaFichero)
            End If
        End Sub

        ''' <summary>The template's routine for one line: the six values go in the row under the last used row of the active sheet, from column A.</summary>
        Public Sub RellenarLineas(ByVal ApeNom As Object, ByVal NIE As Object, ByVal Nacionalidad As Object,
                                  ByVal Fecha As Object, ByVal Sector As Object, ByVal Empresa As Object)
            Dim hoja As Worksheet = ActivaHoja
            Dim fila As Integer = hoja.UltimaFila() + 1
            Dim valores As Object() = {ApeNom, NIE, Nacionalidad, Fecha, Sector, Empresa}
            For i As Integer = 0 To valores.Length - 1
                hoja.PonerCelda(fila, i + 1, valores(i))
            Next
            Cambio()
        End Sub

        ''' <summary>The template's closing routine: a plain file has no formats, so it writes the finished workbook.</summary>
        Public Sub Formato()
            If RutaFichero <> "" Then Escribir(RutaFichero)
        End Sub

        ''' <summary>Once the workbook has been handed to the user (Application.Visible), its file follows each change.</summary>
        Friend Sub Cambio()
            If App.Visible AndAlso RutaFichero <> "" Then Escribir(RutaFichero)
        End Sub

        Friend Sub Leer(ByVal ruta As String)
            If New IO.FileInfo(ruta).Length = 0 Then
                ' A blank placeholder: one empty sheet.
                m_Sheets.Add()
                Return
            End If
            Dim doc As XDocument
            Try
                doc = XDocument.Load(ruta)
            Catch ex As Xml.XmlException
                Throw New IO.InvalidDataException("'" & ruta & "' no es un libro que este programa pueda leer (SpreadsheetML).", ex)
            End Try
            Dim ns As XNamespace = NsHoja
            For Each xHoja As XElement In doc.Root.Elements(ns + "Worksheet")
                Dim hoja As Worksheet = m_Sheets.AñadirAlFinal(CStr(xHoja.Attribute(ns + "Name")))
                Dim opciones As XElement = xHoja.Element(CType(NsExcel, XNamespace) + "WorksheetOptions")
                If opciones IsNot Nothing AndAlso CStr(opciones.Element(CType(NsExcel, XNamespace) + "Visible")) = "SheetHidden" Then hoja.Visible = False
                Dim tabla As XElement = xHoja.Element(ns + "Table")
                If tabla Is Nothing Then Continue For
                Dim fila As Integer = 0
                For Each xFila As XElement In tabla.Elements(ns + "Row")
                    fila = If(xFila.Attribute(ns + "Index") IsNot Nothing, CInt(xFila.Attribute(ns + "Index")), fila + 1)
                    Dim col As Integer = 0
                    For Each xCelda As XElement In xFila.Elements(ns + "Cell")
                        col = If(xCelda.Attribute(ns + "Index") IsNot Nothing, CInt(xCelda.Attribute(ns + "Index")), col + 1)
                        Dim dato As XElement = xCelda.Element(ns + "Data")
                        If dato Is Nothing Then Continue For
                        Dim texto As String = dato.Value
                        Dim valor As Object
                        Select Case CStr(dato.Attribute(ns + "Type"))
                            Case "Number" : valor = Double.Parse(texto, CultureInfo.InvariantCulture)
                            Case "DateTime" : valor = DateTime.Parse(texto, CultureInfo.InvariantCulture)
                            Case "Boolean" : valor = (texto = "1")
                            Case Else : valor = texto
                        End Select
                        hoja.PonerCelda(fila, col, valor)
                    Next
                Next
            Next
            If m_Sheets.Count = 0 Then m_Sheets.Add()
            ActivaHoja = m_Sheets.Primera()
        End Sub

        Private Sub Escribir(ByVal ruta As String)
            Dim ns As XNamespace = NsHoja
            Dim nx As XNamespace = NsExcel
            Dim raiz As New XElement(ns + "Workbook",
                                     New XAttribute(XNamespace.Xmlns + "ss", NsHoja),
                                     New XAttribute("xmlns", NsHoja),
                                     New XAttribute(XNamespace.Xmlns + "x", NsExcel))
            For Each hoja As Worksheet In m_Sheets
                Dim tabla As New XElement(ns + "Table")
                For Each grupo In hoja.Celdas.OrderBy(Function(c) c.Key).GroupBy(Function(c) Worksheet.FilaDe(c.Key))
                    Dim xFila As New XElement(ns + "Row", New XAttribute(ns + "Index", grupo.Key))
                    For Each celda In grupo
                        Dim tipo As String
                        Dim texto As String
                        Dim v As Object = celda.Value
                        If TypeOf v Is Boolean Then
                            tipo = "Boolean" : texto = If(CBool(v), "1", "0")
                        ElseIf TypeOf v Is Date Then
                            tipo = "DateTime" : texto = CDate(v).ToString("yyyy-MM-ddTHH:mm:ss.fff", CultureInfo.InvariantCulture)
                        ElseIf TypeOf v Is String OrElse Not IsNumeric(v) Then
                            tipo = "String" : texto = Convert.ToString(v)
                        Else
                            tipo = "Number" : texto = Convert.ToDouble(v).ToString("R", CultureInfo.InvariantCulture)
                        End If
                        xFila.Add(New XElement(ns + "Cell", New XAttribute(ns + "Index", Worksheet.ColDe(celda.Key)),
                                               New XElement(ns + "Data", New XAttribute(ns + "Type", tipo), texto)))
                    Next
                    tabla.Add(xFila)
                Next
                Dim xHoja As New XElement(ns + "Worksheet", New XAttribute(ns + "Name", hoja.Name), tabla)
                If Not hoja.Visible Then xHoja.Add(New XElement(nx + "WorksheetOptions", New XElement(nx + "Visible", "SheetHidden")))
                raiz.Add(xHoja)
            Next
            Dim doc As New XDocument(New XDeclaration("1.0", "utf-8", Nothing),
                                     New XProcessingInstruction("mso-application", "progid=""Excel.Sheet"""), raiz)
            doc.Save(ruta)
        End Sub

    End Class

End Namespace
