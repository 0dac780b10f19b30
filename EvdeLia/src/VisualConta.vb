''' <summary>
''' Exports a table of sales invoices into fixed-width text files in a configured folder: an account
''' file, an invoice file and a third file that only ever receives blank lines. ExportarAVisualConta
''' first resolves the folder and builds the file names from the company name. It then asks before
''' replacing any file left over from an earlier run, and for each invoice row calls the three
''' writers in turn. The writers share the Linea field as their line buffer, pad every field with
''' PonerEspacios and append the result through EscribirFichero.
''' </summary>
Public Class VisualConta

    Dim NegocioFichas As New NEGFichas.General
    Dim cadenaSQL As String

    'Declaro variables para trabajar con ficheros
    Private DirFicherosConta As String
    Private Linea As String
    Private FichAsiento As Integer 'fichero cabecera
    Private FichApunte As Integer 'fichero líneas
    Private FichIVA As Integer 'fichero IVA (lo dejo vacio)
    Private FichError As Integer
    Private NombreFichCuenta As String
    Private NombreFichApunte As String
    Private NombreFichIVA As String
    Private NombreFichError As String
    'Variables de trabajo
    Private NumAsiento As Long
    Private NumLinea As Long


    ''' <summary>
    ''' The folder comes from the first row of CfgResidencia. When there is no row or the value is
    ''' null, a fixed folder is used instead. A trailing backslash is added so that file names can
    ''' be appended straight onto the path.
    ''' </summary>
    Public Sub ExportarAVisualConta(ByRef DTFacturas As System.Data.DataTable, ByVal NombreEmpresa As String)
        Dim DTDirRutaConta As New DataTable
        DTDirRutaConta = NegocioFichas.EjecutarSelect("Select DirRutaConta from CfgResidencia")
        If DTDirRutaConta.Rows.Count <= 0 Then
            MsgBox("No tiene configurada la ruta para exportar a contabilidad. Se guardaran los ficheros en C:\CONTABILIDAD", MsgBoxStyle.Information, "Exportar a ContaPlus 2008")
            DirFicherosConta = "C:\CONTABILIDAD\"
        Else
            If Not IsDBNull(DTDirRutaConta.Rows(0)(0)) Then
                DirFicherosConta = DTDirRutaConta.Rows(0)(0)
                If Not DirFicherosConta.EndsWith("\") Then DirFicherosConta = DirFicherosConta & "\"
            Else
                MsgBox("No tiene configurada la ruta para exportar a contabilidad. Se guardaran los ficheros en C:\CONTABILIDAD", MsgBoxStyle.Information, "Exportar a ContaPlus 2008")
                DirFicherosConta = "C:\CONTABILIDAD\"
            End If
        End If
        'Comprobar que existe el directorio
        If Dir(DirFicherosConta, FileAttribute.Directory) = "" Then
            MkDir(DirFicherosConta)
        End If

        'Inicializar variables de ficheros
        FichAsiento = FreeFile()
        NombreFichCuenta = DirFicherosConta & "I" & NombreEmpresa & ".CUE"
        FichApunte = FreeFile()
        NombreFichApunte = DirFicherosConta & "I" & NombreEmpresa & ".FAC"
        FichIVA = FreeFile()
        NombreFichIVA = DirFicherosConta & "I" & NombreEmpresa & ".VEN" 'Siempre vacio
        FichError = FreeFile()
        NombreFichError = DirFicherosConta & "\Err_VisualConta.dat"
        'Todo vacio al principio
        If ComprobarSiExiste(NombreFichCuenta) Then Exit Sub
        If ComprobarSiExiste(NombreFichApunte) Then Exit Sub
        If ComprobarSiExiste(NombreFichIVA) Then Exit Sub
        If ComprobarSiExiste(NombreFichError) Then Exit Sub

        'Inicializar el numero de asiento a 1.
        NumAsiento = 1
        ' Each row adds one line to each of the three files, in the same order as the rows of the
        ' table.
        For Cont As Integer = 0 To DTFacturas.Rows.Count - 1
            Me.EscribirFicheroCUE(DTFacturas.Rows(Cont))
            Me.EscribirFicheroFAC(DTFacturas.Rows(Cont))
            Me.EscribirFicheroVEN(DTFacturas.Rows(Cont))
            NumAsiento += 1
        Next
    End Sub

    ''' <summary>
    ''' Returns True only when the file exists and the user answers No. A missing file, or a Yes
    ''' answer after the file has been deleted, leaves the result False.
    ''' </summary>
    Private Function ComprobarSiExiste(ByVal Fichero As String) As Boolean

        If My.Computer.FileSystem.FileExists(Fichero) Then
            Dim Texto As String
            Texto = "Existen datos sin importar desde TelmeTo" & vbNewLine & "¿Desea sobreescribir el fichero " & My.Computer.FileSystem.GetName(Fichero) & "?" & vbNewLine & "-Nota : Si elige SI, deberá incorporar los datos de este fichero a mano  en TelmeTo." & vbNewLine & "        Pulse NO para detener la importación"
            If MsgBox(Texto, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Aviso Importación TelmeTo") = MsgBoxResult.Yes Then
                My.Computer.FileSystem.DeleteFile(Fichero)
                ComprobarSiExiste = False
            Else
                ComprobarSiExiste = True
            End If
        End If

    End Function

    Private Sub EscribirFicheroCUE(ByVal Fila As DataRow)

        ' The account line is a 12-character right-aligned account code, a 40-character
        ' left-aligned name, a literal S and a 14-character NIF.
        If IsDBNull(Fila("CCResidente")) Then
            Linea = PonerEspacios("", 12, "I")
        Else
            Linea = Linea & PonerEspacios(Fila("CCResidente"), 12, "I")
        End If
        Linea = Linea & PonerEspacios(Fila("Nombre"), 40, "D")
        Linea = Linea & "S"
        Linea = Linea & PonerEspacios(Fila("NIF"), 14, "D")

        EscribirFichero(NombreFichCuenta, Linea)
    End Sub

    Private Sub EscribirFicheroFAC(ByVal Fila As DataRow)
        Dim DTFacturaLin As System.Data.DataTable
        Dim FilaFacturaLin As System.Data.DataRow
        ' The invoice line starts with fixed header fields and then gets one block for each VAT
        ' rate found on the invoice.
        Linea = "E"
        Linea = Linea & "S"
        Linea = Linea & PonerEspacios(Fila("IDFaVenta"), 6, "D")
        ' The date is written twice: as day and month (4 characters), then as day, month and
        ' two-digit year (6 characters).
        Linea = Linea & Format(CDate(Fila("Fecha")), "ddMM")
        Linea = Linea & Format(CDate(Fila("Fecha")), "ddMMyy")
        Linea = Linea & PonerEspacios(Fila("NumOficial"), 13, "D")
        If IsDBNull(Fila("CCResidente")) Then
            Linea = Linea & PonerEspacios("", 12, "I")
        Else
            Linea = Linea & PonerEspacios(Fila("CCResidente"), 12, "I")
        End If
        Linea = Linea & PonerEspacios(Fila("Nombre"), 40, "D")
        Linea = Linea & PonerEspacios(Fila("NIF"), 14, "D")
        Linea = Linea & PonerEspacios("", 2, "I")
        Linea = Linea & PonerEspacios("0", 14, "I")
        ' Formatting the string "0" with "00.00" and turning commas into dots gives a fixed
        ' 5-character "00.00" whatever the locale's decimal separator.
        Linea = Linea & Replace(Format("0", "00.00"), ",", ".")
        Linea = Linea & PonerEspacios("", 14, "I")


        ' The query sums the base and the VAT amount for each VAT rate, and HAVING keeps only this
        ' invoice's groups. The id goes through CLng before it is concatenated into the SQL.
        DTFacturaLin = NegocioFichas.EjecutarSelect("SELECT SUM(FaVentaLin.SubTotal) AS BI, TipIva.ValorReal AS TipoIva, SUM(FaVentaLin.IVAEuros) AS IvaEuros FROM FaVentaLin LEFT OUTER JOIN TipIva ON FaVentaLin.idTipIva = TipIva.idTipIva GROUP BY TipIva.ValorReal, FaVentaLin.idFaVenta HAVING (FaVentaLin.idFaVenta =" & CLng(Fila("IDFaVenta")) & ")")

        For Each FilaFacturaLin In DTFacturaLin.Rows
            ' The base is formatted with "0.00", for example 1234.5 becomes "1234.50", with any
            ' comma turned into a dot. It is then right-aligned in 14 characters.
            Linea = Linea & PonerEspacios(Replace(Format(FilaFacturaLin("BI"), "0.00"), ",", "."), 14, "I")
            Linea = Linea & PonerEspacios(Replace(Format(FilaFacturaLin("TipoIVA"), "00.00"), ",", "."), 14, "I")
            Linea = Linea & PonerEspacios(Replace(Format(FilaFacturaLin("IvaEuros"), "00.00"), ",", "."), 14, "I")

            Linea = Linea & Replace(Format("0", "00.00"), ",", ".")
            Linea = Linea & PonerEspacios("", 14, "I")

            Linea = Linea & "S"
            Linea = Linea & "1"

        Next

        EscribirFichero(NombreFichApunte, Linea)
        NumLinea += 1
    End Sub

    ''' <summary>
    ''' Writes one empty line per invoice, so this file ends up with as many blank lines as there
    ''' are invoices.
    ''' </summary>
    Private Sub EscribirFicheroVEN(ByVal Fila As DataRow)
        Linea = ""
        EscribirFichero(NombreFichIVA, Linea)
    End Sub


    ''' <summary>
    ''' Text longer than the width is cut to its leftmost characters. Shorter text is padded: "I"
    ''' pads on the left and "D" on the right. For example, "AB" with width 5 and "I" gives "   AB",
    ''' and "ABCDEFG" with width 5 gives "ABCDE". Any other value of Donde returns Nothing.
    ''' </summary>
    Private Function PonerEspacios(ByVal texto As String, ByVal NumeroEspacios As Integer, Optional ByVal Donde As String = "I") As String

        Dim Numletras As Integer
        Dim Largo As Integer
        Dim Linea As String
        Numletras = Len(texto)

        If Numletras > NumeroEspacios Then
            Linea = Microsoft.VisualBasic.Left(texto, NumeroEspacios)
        Else
            Select Case Donde
                Case "I"
                    Largo = NumeroEspacios - Numletras
                    Linea = Space(Largo) & texto
                Case "D"
                    Largo = NumeroEspacios - Numletras
                    Linea = texto & Space(Largo)

            End Select
        End If
        PonerEspacios = Linea


    End Function

    ''' <summary>
    ''' Each call opens the file in append mode and closes it straight away, so no file handle stays
    ''' open between calls. ASCII encoding writes non-ASCII characters, such as accented letters, as
    ''' "?".
    ''' </summary>
    Private Sub EscribirFichero(ByVal Fichero As String, ByVal Texto As String)
        Dim writer As New System.IO.StreamWriter(Fichero, True, System.Text.Encoding.ASCII)

        writer.WriteLine(Texto)
        writer.Close()
    End Sub

End Class
