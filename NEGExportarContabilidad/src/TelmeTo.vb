Public Class TelmeTo
    Dim NegFichas As New NEGFichas.General
    Private cadenaSQL As String
    Private DirFicherosConta As String
    Private Linea As String
    Private FichAsiento As Integer
    Private FichApunte As Integer
    Private FichIVA As Integer
    Private FichError As Integer
    Private NombreFichAsiento As String
    Private NombreFichApunte As String
    Private NombreFichIVA As String
    Private NombreFichError As String
    Dim NumAsiento As Long
    Dim NumLinea As Long
    ''' <summary>
    ''' Exports the given invoices as three pipe-separated text files in the configured folder. It
    ''' resolves and creates the folder, then asks before replacing any of the four output files.
    ''' Each invoice row then goes through the five writers in a fixed order. Answering No for a
    ''' later file stops the export after earlier files were already deleted.
    ''' </summary>
    Public Sub ExportarATelmeTo(ByRef DTFacturas As DataTable)
        Dim DatosDiario As New DataTable
        ' Only the first column of the first row is read; an empty result or a null value falls
        ' back to C:\CONTABILIDAD.
        DatosDiario = NegFichas.EjecutarSelect("Select DirRutaConta from CfgResidencia")
        If DatosDiario.Rows.Count > 0 Then
            If Not IsDBNull(DatosDiario.Rows(0).Item(0)) Then
                DirFicherosConta = DatosDiario.Rows(0).Item(0)
            Else
                MsgBox("No tiene configurada la ruta para exportar a contabilidad. Se guardaran los ficheros en C:\CONTABILIDAD", MsgBoxStyle.Information, "Exportar a ContaPlus 2008")
                DirFicherosConta = "C:\CONTABILIDAD"
            End If
        Else
            MsgBox("No tiene configurada la ruta para exportar a contabilidad. Se guardaran los ficheros en C:\CONTABILIDAD", MsgBoxStyle.Information, "Exportar a ContaPlus 2008")
            DirFicherosConta = "C:\CONTABILIDAD"
        End If
        ' Dir returns an empty string when the folder is missing, so the folder is created only
        ' then.
        If Dir(DirFicherosConta, FileAttribute.Directory) = "" Then
            MkDir(DirFicherosConta)
        End If
        FichAsiento = FreeFile()
        NombreFichAsiento = DirFicherosConta & "\STI_Asientos.txt"
        FichApunte = FreeFile()
        NombreFichApunte = DirFicherosConta & "\STI_Apuntes.txt"
        FichIVA = FreeFile()
        NombreFichIVA = DirFicherosConta & "\STI_IVA.txt"
        FichError = FreeFile()
        NombreFichError = DirFicherosConta & "\Err_TelmeTo.dat"
        ' The error file is checked and deleted like the others, although no method in this class
        ' writes to it.
        If ComprobarSiExiste(NombreFichAsiento) = True Then Exit Sub
        If ComprobarSiExiste(NombreFichApunte) = True Then Exit Sub
        If ComprobarSiExiste(NombreFichIVA) = True Then Exit Sub
        If ComprobarSiExiste(NombreFichError) = True Then Exit Sub
        ' Entry numbers restart at 1 on every export and follow the row order of DTFacturas.
        NumAsiento = 1
        ' Each invoice yields one header record, 2 + N posting records (N being its invoice lines)
        ' and one IVA record. The calls must stay in this order, because the posting writers and
        ' the IVA writer share NumLinea.
        For I = 0 To DTFacturas.Rows.Count - 1
            EscribirFicheroAsientos(DTFacturas.Rows(I))
            EscribirFicheroApuntesFactura(DTFacturas.Rows(I))
            EscribirFicheroApuntesLineasFactura(DTFacturas.Rows(I))
            EscribirFicheroApuntesIVA(DTFacturas.Rows(I))
            EscribirFicheroIVA(DTFacturas.Rows(I))
            NumAsiento += 1
        Next
    End Sub
    'Comprueba si existe el fichero. Si existe, pregunta si quiere sobrescribirlo, en caso de que sí lo sobrescribe y devuelve false, en caso de que no detiene la exportación y devuelve true.
    Private Function ComprobarSiExiste(ByVal Fichero As String) As Boolean
        If My.Computer.FileSystem.FileExists(Fichero) = True Then
            Dim Msj As String = ""
            Msj = "Existen datos sin importar desde TelmeTo" & vbCrLf & "¿Desea sobreescribir el fichero " & My.Computer.FileSystem.GetName(Fichero) & "?" & vbCrLf & "-Nota : Si elige SI, deberá incorporar los datos de este fichero a mano  en TelmeTo." & vbCrLf & "        Pulse NO para detener la importación"
            If MsgBox(Msj, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Aviso Importación TelmeTo") = MsgBoxResult.Yes Then
                My.Computer.FileSystem.DeleteFile(Fichero)
                Return False
            Else
                Return True
            End If
        End If
    End Function
    ''''''''''''''''''''''''''''' ASIENTOS CABECERA '''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub EscribirFicheroAsientos(ByVal Fila As DataRow)
        ' The Long entry number becomes the string that starts the record. The date is
        ' concatenated through CDate, so it appears in the current culture's date format.
        Linea = NumAsiento
        Linea = Linea & "|" & CDate(Fila!Fecha).Year
        Linea = Linea & "|" & CDate(Fila!Fecha)
        ' Every record ends with a trailing pipe, and each writer keeps that convention.
        Linea = Linea & "|"
        EscribirFichero(NombreFichAsiento, Linea)
    End Sub
    ''''''''''''''''''''''''''''''' ASIENTOS APUNTES '''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub EscribirFicheroApuntesFactura(ByVal Fila As DataRow)
        '''' Apunte de la Factura
        NumLinea = 1
        Linea = NumAsiento
        Linea = Linea & "|" & CDate(Fila!Fecha).Year
        Linea = Linea & "|" & NumLinea
        If IsDBNull(Fila!CCResidente) Then
            ' A missing account is written as a single space, not an empty field, so the field
            ' count stays fixed.
            Linea = Linea & "| "
        Else
            Linea = Linea & "|" & Fila!CCResidente
        End If
        ' Formatting with "0.00" uses the culture's decimal mark, which is then forced to a dot.
        ' For example, 1234.5 under a comma culture gives "1234,50" and is written as "1234.50".
        ' The pattern adds no thousands separator, so only the decimal comma is replaced.
        Linea = Linea & "|" & Replace(Format(Fila.Item("Total Factura"), "0.00"), ",", ".")
        Linea = Linea & "| "
        Linea = Linea & "|NF" '(NF = No Facturada)
        ' The document number is cut to its first 10 characters; shorter values are kept whole.
        Linea = Linea & "|" & Left$(Fila.Item("NumOficial"), 10)
        Linea = Linea & "| "
        If IsDBNull(Fila!CC705Res) Then
            ' Without a sales account on the invoice, the counterpart defaults to 759000000.
            Linea = Linea & "|759000000"
        Else
            Linea = Linea & "|" & Fila!CC705Res
        End If
        Linea = Linea & "|" & CDate(Fila!Fecha)
        Linea = Linea & "|"
        EscribirFichero(NombreFichApunte, Linea)
        NumLinea += 1
    End Sub
    Private Sub EscribirFicheroApuntesLineasFactura(ByVal Fila As DataRow)
        '''' Apuntes de las Lineas de la Factura
        Dim DTLineas As New DataTable
        ' Each row returned becomes one posting; an invoice with no lines produces none here.
        DTLineas = NegFichas.EjecutarSelect("Select Total, CCVenta from FAVentaLin Where idFaventa=" & Fila.Item("IDFaVenta"))
        For i = 0 To DTLineas.Rows.Count - 1
            Linea = NumAsiento
            Linea = Linea & "|" & CDate(Fila!Fecha).Year
            Linea = Linea & "|" & NumLinea
            If IsDBNull(DTLineas.Rows(i).Item("CCVenta")) Then
                ' The line account defaults to 759000000. Its amount goes one field further right
                ' than the invoice total in the first posting.
                Linea = Linea & "|759000000"
            Else
                Linea = Linea & "|" & DTLineas.Rows(i).Item("CCVenta")
            End If
            Linea = Linea & "| "
            Linea = Linea & "|" & Replace(Format(DTLineas.Rows(i).Item("Total"), "0.00"), ",", ".")
            Linea = Linea & "|NF" '(NF = No Facturada)
            Linea = Linea & "|" & Left$(Fila.Item("NumOficial"), 10)
            Linea = Linea & "| "
            ' Unlike the invoice posting, a missing counterpart here is left blank rather than
            ' defaulted.
            If IsDBNull(Fila!CC705Res) Then
                Linea = Linea & "| "
            Else
                Linea = Linea & "|" & Fila!CC705Res
            End If
            Linea = Linea & "|" & CDate(Fila!Fecha)
            Linea = Linea & "|"
            EscribirFichero(NombreFichApunte, Linea)
            NumLinea += 1
        Next
    End Sub
    Private Sub EscribirFicheroApuntesIVA(ByVal Fila As DataRow)
        '''' Apuntes deL IVA
        Linea = NumAsiento
        Linea = Linea & "|" & CDate(Fila!Fecha).Year
        Linea = Linea & "|" & NumLinea
        If IsDBNull(Fila!CCVentaIVA) Then
            ' The IVA account defaults to 477 when the invoice has none.
            Linea = Linea & "|477"
        Else
            Linea = Linea & "|" & Fila!CCVentaIVA
        End If
        Linea = Linea & "| "
        Linea = Linea & "|" & Replace(Format(Fila.Item("IVA €"), "0.00"), ",", ".")
        Linea = Linea & "|NF" '(NF = No Facturada)
        Linea = Linea & "|" & Left$(Fila.Item("NumOficial"), 10)
        Linea = Linea & "| "
        If IsDBNull(Fila!CCResidente) Then
            Linea = Linea & "| "
        Else
            Linea = Linea & "|" & Fila!CCResidente
        End If
        Linea = Linea & "|" & CDate(Fila!Fecha)
        Linea = Linea & "|"
        EscribirFichero(NombreFichApunte, Linea)
        ' After this increment, NumLinea is one past the last posting. EscribirFicheroIVA reuses
        ' that value.
        NumLinea += 1
    End Sub
    ''''''''''''''''''''''''''''''' ASIENTOS IVA '''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub EscribirFicheroIVA(ByVal Fila As DataRow)
        Linea = NumAsiento
        Linea = Linea & "|" & CDate(Fila!Fecha).Year
        Linea = Linea & "|" & CDate(Fila!Fecha)
        Linea = Linea & "|R" '(R = Repercutido)
        ' This number follows the postings of the same invoice: with two invoice lines, the
        ' postings are 1 to 4 and this record carries 5.
        Linea = Linea & "|" & NumLinea
        If IsDBNull(Fila!CCResidente) Then
            Linea = Linea & "| "
        Else
            Linea = Linea & "|" & Fila!CCResidente
        End If
        Linea = Linea & "|" & Left$(Fila.Item("Nombre"), 40)
        Linea = Linea & "|" & Fila.Item("NIF")
        Linea = Linea & "| "
        Linea = Linea & "|" & "1"
        Linea = Linea & "|" & CDate(Fila!Fecha)
        Linea = Linea & "|NF" '(NF = No Facturada)
        Linea = Linea & "|" & Left$(Fila.Item("NumOficial"), 10)
        ' TipoIVA is compared as text and selects one of three column pairs for base and IVA. For
        ' example, "16" with base 100 and IVA 16 writes " | |100.00| | |16.00". Any other value
        ' leaves all six fields blank.
        Select Case Fila.Item("TipoIVA")
            Case "0"
                Linea = Linea & "|" & Replace(Format(Fila.Item("BaseImponible"), "0.00"), ",", ".")
                Linea = Linea & "| "
                Linea = Linea & "| "
                Linea = Linea & "|" & Replace(Format(Fila.Item("IVA €"), "0.00"), ",", ".")
                Linea = Linea & "| "
                Linea = Linea & "| "
            Case "7"
                Linea = Linea & "| "
                Linea = Linea & "|" & Replace(Format(Fila.Item("BaseImponible"), "0.00"), ",", ".")
                Linea = Linea & "| "
                Linea = Linea & "| "
                Linea = Linea & "|" & Replace(Format(Fila.Item("IVA €"), "0.00"), ",", ".")
                Linea = Linea & "| "
            Case "16"
                Linea = Linea & "| "
                Linea = Linea & "| "
                Linea = Linea & "|" & Replace(Format(Fila.Item("BaseImponible"), "0.00"), ",", ".")
                Linea = Linea & "| "
                Linea = Linea & "| "
                Linea = Linea & "|" & Replace(Format(Fila.Item("IVA €"), "0.00"), ",", ".")
            Case Else
                Linea = Linea & "| "
                Linea = Linea & "| "
                Linea = Linea & "| "
                Linea = Linea & "| "
                Linea = Linea & "| "
                Linea = Linea & "| "
        End Select
        ' These closing fields are written for every rate: three blanks, then base, IVA and total.
        Linea = Linea & "| "
        Linea = Linea & "| "
        Linea = Linea & "| "
        Linea = Linea & "|" & Replace(Format(Fila.Item("BaseImponible"), "0.00"), ",", ".")
        Linea = Linea & "|" & Replace(Format(Fila.Item("IVA €"), "0.00"), ",", ".")
        Linea = Linea & "|" & Replace(Format(Fila.Item("Total Factura"), "0.00"), ",", ".")
        Linea = Linea & "|"
        EscribirFichero(NombreFichIVA, Linea)
    End Sub
    ''' <summary>
    ''' Pads text with spaces to an exact width or truncates it. "I" pads on the left and "D" on the
    ''' right, so ("abc", 5, "I") gives "  abc" and ("abcdef", 5) gives "abcde".
    ''' </summary>
    Private Function PonerEspacios(ByVal texto As String, ByVal NumeroEspacios As Integer, Optional ByVal Donde As String = "I") As String
        Dim Lt As Integer
        Lt = Len(texto)
        If Lt > NumeroEspacios Then
            PonerEspacios = Left$(texto, NumeroEspacios)
        Else
            Select Case Donde
                Case "I" ' Print  a la izquierda
                    PonerEspacios = Space(NumeroEspacios - Lt) & texto
                Case "D" ' Print  a la derecha
                    PonerEspacios = texto & Space(NumeroEspacios - Lt)
            End Select
        End If
    End Function
    ''' <summary>
    ''' Appends one line and closes the file on every call. Nothing stays open between records, and
    ''' lines written before a failure remain in the file.
    ''' </summary>
    Private Sub EscribirFichero(ByVal Fichero As String, ByVal Texto As String)
        Dim Escribo As IO.StreamWriter
        ' The file is opened in append mode, so each call adds one line. Any file left from an
        ' earlier run would grow rather than be replaced, which is why existing files are deleted
        ' first. The system's default encoding keeps characters such as ñ or accented letters.
        Escribo = New IO.StreamWriter(Fichero, True, System.Text.Encoding.Default)
        Escribo.WriteLine(Texto)
        Escribo.Close()
    End Sub
End Class
