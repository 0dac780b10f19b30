Imports System.IO


Public Class VisualConta
    Private AccesoFichas As New NEGFichas.General
    Private cadenaSQL As String
    Private DirFicherosConta As String

    Private Linea As String
    Private FichAsiento As Integer
    Private FichApunte As Integer
    Private FichIVA As Integer
    Private FichError As Integer

    Private NombreFichCuenta As String
    Private NombreFichApunte As String
    Private NombreFichIVA As String
    Private NombreFichError As String

    Private NumAsiento As Long
    Private NumLinea As Long

    Public Sub ExportarAVisualConta(ByRef DTFacturas As DataTable, ByVal NombreEmpresa As String)
        Dim Ta As New DataTable
        ' Only the first row of CfgResidencia is read. No row, or a null value, falls back to
        ' C:\CONTABILIDAD after a message.
        Ta = AccesoFichas.EjecutarSelect("Select DirRutaConta from CfgResidencia", NEGGeneral.General.tipoAcceso.sololectura)
        If Ta.Rows.Count > 0 Then
            If Not IsDBNull(Ta.Rows(0).Item(0)) Then
                DirFicherosConta = CType(Ta.Rows(0).Item(0), String)
            Else
                MsgBox("No tiene configurada la ruta para exportar a contabilidad. Se guardaran los ficheros en C:\CONTABILIDAD", MsgBoxStyle.Information, "Exportar a ContaPlus 2008")
                DirFicherosConta = "C:\CONTABILIDAD"
            End If
        Else
            MsgBox("No tiene configurada la ruta para exportar a contabilidad. Se guardaran los ficheros en C:\CONTABILIDAD", MsgBoxStyle.Information, "Exportar a ContaPlus 2008")
            DirFicherosConta = "C:\CONTABILIDAD"
        End If

        If Dir(DirFicherosConta, FileAttribute.Directory) = "" Then MkDir(DirFicherosConta)

        'NOMBRES 
        'Nombre Fichero Asiento 
        FichAsiento = FreeFile()
        ' The file name is "I" plus the company name plus the type extension. For "ABC", the
        ' result is folder\IABC.CUE, IABC.FAC and IABC.VEN.
        NombreFichCuenta = DirFicherosConta & "\I" & NombreEmpresa & ".CUE"


        ' Nombre Fichero Apuntes 
        FichApunte = FreeFile()
        NombreFichApunte = DirFicherosConta & "\I" & NombreEmpresa & ".FAC"

        ' Nombre Fichero Iva 
        FichIVA = FreeFile()
        NombreFichIVA = DirFicherosConta & "\I" & NombreEmpresa & ".VEN"

        ' Nombre Fichero Errores
        FichError = FreeFile()
        ' The error file name does not depend on the company, so all companies share it in the
        ' same folder.
        NombreFichError = DirFicherosConta & "\Err_VisualConta.dat"

        ' Compruébo que no existen ficheros previos 
        ' Si existen ficheros preexistentes lo advierto y  permito destruirlos 
        ' Cuenta 
        If ComprobarSiExiste(NombreFichCuenta) Then Exit Sub

        ' Apuntes Factura
        If ComprobarSiExiste(NombreFichApunte) Then Exit Sub

        ' IVA
        If ComprobarSiExiste(NombreFichIVA) Then Exit Sub

        ' Errores
        If ComprobarSiExiste(NombreFichError) Then Exit Sub

        ' One entry number per invoice. Every line written for the same invoice carries it, and it
        ' goes up by one after all five writers have run.
        NumAsiento = 1
        ' Es el loop principal 
        ' Vamos recorriendo las facturas para crear el fichero 
        For i As Integer = 0 To DTFacturas.Rows.Count - 1
            ' Escribo las Cuentas de clientes 
            Call EscribirFicheroCuentas(DTFacturas.Rows(i))
            ' Escribo las cabeceras de facturas 
            Call EscribirFicheroFacturas(DTFacturas.Rows(i))
            '--- Escribo los apuntes de cada una de las Facturas 
            Call EscribirFicheroApuntesLineasFactura(DTFacturas.Rows(i))
            ' Escribo los apuntes del IVA 
            Call EscribirFicheroApuntesIVA(DTFacturas.Rows(i))
            ' Escribo los Libros del IVA 
            Call EscribirFicheroIVA(DTFacturas.Rows(i))
            NumAsiento = NumAsiento + 1
        Next
    End Sub
    ''' <summary>
    ''' Returns True only when the file exists and the user answers No, which stops the export.
    ''' Answering Yes deletes the file and returns False. A missing file also returns False.
    ''' </summary>
    Private Function ComprobarSiExiste(ByVal Fichero As String) As Boolean

        If My.Computer.FileSystem.FileExists(Fichero) Then
            Dim Texto As String = "Existen datos sin importar desde TelmeTo" & vbCrLf & "¿Desea sobreescribir el fichero " & My.Computer.FileSystem.GetName(Fichero) & "?" & vbCrLf & _
            "-Nota : Si elige SI, deberá incorporar los datos de este fichero a mano  en TelmeTo." & vbCrLf & _
            "        Pulse NO para detener la importación"
            If MsgBox(Texto, MsgBoxStyle.Information Or MsgBoxStyle.YesNo, "Aviso Importación TelmeTo") = MsgBoxResult.Yes Then
                My.Computer.FileSystem.DeleteFile(Fichero)
                Return False
            Else
                Return True
            End If
        End If


    End Function

    ''' <summary>
    ''' One account line per invoice row: 12-character account right-aligned, 40-character name,
    ''' "S", 14-character NIF, 67 characters in all. A customer with several invoices gets several
    ''' identical lines.
    ''' </summary>
    Private Sub EscribirFicheroCuentas(ByVal Fila As DataRow)
        If IsDBNull(Fila("CCResidente")) Then
            Linea = PonerEspacios("", 12, "I")
        Else
            Linea = PonerEspacios(Fila("CCResidente"), 12, "I")
        End If

        Linea = Linea & PonerEspacios(Fila("Residente"), 40, "D")
        Linea = Linea & "S"
        Linea = Linea & PonerEspacios(Fila("NIF"), 14, "D")

        Call EscribirFichero(NombreFichCuenta, Linea)
    End Sub

    Private Sub EscribirFicheroFacturas(ByVal Fila As DataRow)
        ' Leo la cabecera de la factura 

        'REC As String * 1
        Linea = "E"

        'Libre1 As String * 1 
        Linea = Linea & "S"

        ' ASTO As String * 6 
        Linea = Linea & PonerEspacios(Fila("IDFaVenta"), 6, "D")

        ' MES As String * 2 
        Linea = Linea & Format(CType(Fila("Fecha"), Date), "ddMM")
        ' DIA As String * 2 
        ' ANY As String * 2 
        Linea = Linea & Format(CType(Fila("Fecha"), Date), "ddMMyy")
        'N_FRA As String * 13 
        Linea = Linea & PonerEspacios(Fila("NumOficial"), 13, "D")
        ' SUBCTA As String * 12 
        If IsDBNull(Fila("CCResidente")) Then
            Linea = Linea & PonerEspacios("", 12, "I")
        Else
            Linea = Linea & PonerEspacios(Fila("CCResidente"), 12, "I")
        End If

        ' NOMBRECLI As String * 40 
        Linea = Linea & PonerEspacios(Fila("Residente"), 40, "D")

        ' NIF As String * 14 
        Linea = Linea & PonerEspacios(Fila("NIF"), 14, "D")

        ' IMPORTES2
        'Dependiendo de si el régimen de IVA es simplificado, general o inversión del sujeto pasivo 

        ' RE As String * 2 
        Linea = Linea & PonerEspacios("", 2, "I")
        ' CODEMPR As String * 14 
        Linea = Linea & PonerEspacios("0", 14, "I")
        ' RETEIS As String * 19 
        Linea = Linea & Replace(Format("0", "00.00"), ",", ".")
        ' RETEIMP As String * 14 
        Linea = Linea & PonerEspacios("", 14, "I")
        ' REQUISIT As String * 14 

        ' Escribo las líneas de bases e IVA 

        For j As Integer = 1 To 5
            'Base As String * 14 
            Linea = Linea & PonerEspacios(If(j = 1, Replace(Format(Fila("BaseImponible"), "0.00"), ",", "."), ""), 14, "I")
            ' RIVA0 As String * 19 
            Linea = Linea & PonerEspacios(If(j = 1, Replace(Format(Fila("TipoIVA"), "00.00"), ",", "."), ""), 14, "I")

            ' R_RECAR0 As String * 19 
            ' The first block's VAT amount goes in these 14 characters after the rate, as EvdeLia's
            ' VisualConta and Golden write it; the 5-character field below keeps "00.00".
            Linea = Linea & PonerEspacios(If(j = 1, Replace(Format(Fila("IVA €"), "00.00"), ",", "."), ""), 14, "I")

            ' MONTIVA0 As String * 14 ' Formateado con Replace y Format - 
            Linea = Linea & Replace(Format("0", "00.00"), ",", ".")
            ' MONTREC0 As String * 14 
            Linea = Linea & PonerEspacios("", 14, "I")

            ' MONTREC0 As String * 14 
            Linea = Linea & "S"
            ' COFIV00 As String * 1 
            Linea = Linea & "1"

        Next


        ' CLACON2 As String * 1 
        '  TRE As String * 1 
        If IsDBNull(Fila("CCResidente")) Then
            Linea = Linea & " "
        Else
            ' Values appended without PonerEspacios keep their own length, so from here on the
            ' line's width depends on the data. The "|" marks the end of the line.
            Linea = Linea & Fila("CCResidente")
        End If


        ' TOTF As String * 14
        Linea = Linea & Replace(Format(Fila("Total Factura"), "0.00"), ",", ".")

        '  PAIS2 As String * 2 
        Linea = Linea & " "
        '  COPA2 As String * 3 
        Linea = Linea & "NF"
        '  PROFO2 As String * 1 
        Linea = Linea & " "
        ' SUBCTA5 As String * 12 
        If IsDBNull(Fila("CC705Res")) Then
            ' When the invoice has no CC705Res, the account 759000000 is used. Line entries use
            ' the same default for a missing CCVenta.
            Linea = Linea & "759000000"
        Else
            Linea = Linea & Fila("CC705Res")
        End If

        ' FECHA5 As String * 8 
        Linea = Linea & Format(CType(Fila("Fecha"), Date), "ddMMyyyy")

        ' COMENTA As String * 40 
        Linea = Linea & "|"

        ' The invoice header goes into the same .FAC file as the entry lines. NumLinea is not
        ' reset in this class, so it keeps counting from where the previous invoice left off.
        Call EscribirFichero(NombreFichApunte, Linea)
        ' Contabilizamos las facturas para luego hacer el control de errores 
        NumLinea = NumLinea + 1
    End Sub
    Private Sub EscribirFicheroApuntesLineasFactura(ByVal Fila As DataRow)
        ' Creamos las líneas de las Cuentas de Prestación de Servicios 
        Dim tablalin As New DataTable

        ' One entry per line of the invoice. An invoice with no lines writes no sales entries but
        ' still gets its header and VAT entry.
        tablalin = AccesoFichas.EjecutarSelect("Select Total, CCVenta from FAVentaLin Where idFaventa=" & Fila("IDFaVenta"), NEGGeneral.General.tipoAcceso.sololectura)
        For i As Integer = 0 To tablalin.Rows.Count - 1
            Dim dr As DataRow = tablalin.Rows(i)

            ' ASTO As String * 6 
            Linea = NumAsiento
            ' NumAsiento and the four-digit year are joined with no separator. With NumAsiento 12,
            ' the line starts "12" followed directly by the year.
            Linea = Linea & CType(Fila("Fecha"), Date).Year

            ' MES As String * 2 
            '  ANY As String * 2 
            ' NUMLINEA As Double
            Linea = Linea & NumLinea

            ' SUBCTA As String * 12 
            If IsDBNull(dr("CCVenta")) Then
                Linea = Linea & "759000000"
            Else
                Linea = Linea & dr("CCVenta")
            End If
            ' NUMDOC1 As String * 8 
            Linea = Linea & " "
            '  IMPORTE As String * 14 
            Linea = Linea & Replace(Format(dr("Total"), "0.00"), ",", ".")
            ' PAIS As String * 2 
            '  COPA As String * 3 
            Linea = Linea & "NF"

            '    REF1 As String * 1 
            '     REF2 As String * 10
            Linea = Linea & Left(Fila("NumOficial"), 10)
            '     SUBCTA2 As String * 12 
            Linea = Linea & " "
            ' PAIS2 As String * 2 
            '     COPA2 As String * 3 
            '    PROFO2 As String * 1 
            ' SUBCTA9 As String * 12 
            If IsDBNull(Fila("CC705Res")) Then
                Linea = Linea & " "
            Else
                Linea = Linea & Fila("CC705Res")
            End If

            '           REFORD As String * 1 
            '     NUMDOC2 As String * 1 
            '    FECHA As String * 8 
            Linea = Linea & Format(CType(Fila("Fecha"), Date), "ddMMyyyy")
            ' COMENTA As String * 40 
            '      NOMBRECLI As String * 14 
            Linea = Linea & "|"
            Call EscribirFichero(NombreFichApunte, Linea)
            ' Contabilizamos las facturas para luego hacer el control de errores 
            NumLinea = NumLinea + 1

            dr = Nothing
        Next
    End Sub
    Private Sub EscribirFicheroApuntesIVA(ByVal Fila As DataRow)
        ' Creamos la Cuenta 477 con el IVA  
        Linea = NumAsiento

        ' MES As String * 2 
        ' ANY As String * 2 
        Linea = Linea & CType(Fila("Fecha"), Date).Year

        ' NUMLINEA As Double 
        Linea = Linea & NumLinea

        ' SUBCTA As String * 12 
        If IsDBNull(Fila("CCVentaIVA")) Then
            ' When CCVentaIVA is missing, only the account prefix "477" is written, not a
            ' full-length account.
            Linea = Linea & "477"
        Else
            Linea = Linea & Fila("CCVentaIVA")
        End If

        ' NUMDOC1 As String * 8 
        Linea = Linea & " "

        ' IMPORTE As String * 14 
        Linea = Linea & Replace(Format(Fila("IVA €"), "0.00"), ",", ".")

        ' PAIS As String * 2 
        ' COPA As String * 3 
        Linea = Linea & "NF"

        'REF1 As String * 1 
        '  REF2 As String * 10
        Linea = Linea & Left(Fila("NumOficial"), 10)

        '   SUBCTA2 As String * 12 
        Linea = Linea & " "

        ' The customer account is written as the counterpart of the VAT entry. A missing account
        ' becomes one blank.
        If IsDBNull(Fila("CCResidente")) Then
            Linea = Linea & " "
        Else
            Linea = Linea & Fila("CCResidente")
        End If

        '    PAIS2 As String * 2 
        '   COPA2 As String * 3 
        '    PROFO2 As String * 1 
        '   SUBCTA9 As String * 12 
        '    REFORD As String * 1 
        '   NUMDOC2 As String * 1 
        Linea = Linea & Format(CType(Fila("Fecha"), Date), "ddMMyyyy")

        ' FECHA As String * 8 
        '    COMENTA As String * 40 
        Linea = Linea & "|"
        Call EscribirFichero(NombreFichApunte, Linea)

        NumLinea = NumLinea + 1

    End Sub
    ''' <summary>
    ''' This runs after EscribirFicheroApuntesIVA and does not increment NumLinea, so its number is
    ''' one past the VAT entry's number. It writes to the .VEN file.
    ''' </summary>
    Private Sub EscribirFicheroIVA(ByVal Fila As DataRow)
        ' los importes del IVA 
        Linea = NumAsiento
        Linea = Linea & CType(Fila("Fecha"), Date).Year

        ' N_ASTO As String * 6 
        ' MES2 As String * 2 
        '  ANY2 As String * 2 

        ' NUMLINEA As Double 
        Linea = Linea & Format(CType(Fila("Fecha"), Date), "ddMMyyyy")
        ' N_HOLA As String * 3 
        Linea = Linea & "R"

        'FASIEN As String * 8 
        Linea = Linea & NumLinea

        ' SUBCTA As String * 12 
        If IsDBNull(Fila("CCResidente")) Then
            Linea = Linea & " "
        Else
            Linea = Linea & Fila("CCResidente")
        End If

        ' NOMBRECLI As String * 40 
        Linea = Linea & Left(Fila("Nombre"), 40)

        ' NIF As String * 14 
        Linea = Linea & Fila("NIF")

        ' PORTING As String * 1
        Linea = Linea & " "
        ' NUMERO 
        Linea = Linea & "1"

        ' FASIENORI As String * 8 
        Linea = Linea & Format(CType(Fila("Fecha"), Date), "ddMMyyyy")

        ' N_FRA As String * 13
        Linea = Linea & "NF"
        '  N_FRA As String * 13 
        Linea = Linea & Left(Fila("NumOficial"), 10)

        ' Si la factura tiene transacciones europeas hay que informar los valores en las celdas de AC a AH. 

        ' PORIVA As String * 19
        ' BASEMITAD As String * 14
        ' MITIVAM As String * 14
        ' BASEOTRA As String * 14
        ' IVAOTRA As String * 14

        Select Case Fila("TipoIVA")
            Case "0"
                ' caso de regímnen sin IVA (141 y código 8 independientemente del tipo de pedido) 
                ' BASEAPAG segunda cifra del tipo 
                Linea = Linea & Replace(Format(Fila("BaseImponible"), "0.00"), ",", ".")
                Linea = Linea & " "

                ' MITIVAP tercera cifra del tipo 
                Linea = Linea & " "
                Linea = Linea & Replace(Format(Fila("IVA €"), "0.00"), ",", ".")
                Linea = Linea & " "

                ' PORIVAREC in importe de IVA no suplido (92) 
                Linea = Linea & " "
            Case "7"
                Linea = Linea & " "
                ' BASEAPAG segunda cifra del tipo 
                Linea = Linea & Replace(Format(Fila("BaseImponible"), "0.00"), ",", ".")
                Linea = Linea & " "

                ' MITIVAP tercera cifra del tipo 
                Linea = Linea & " "
                Linea = Linea & Replace(Format(Fila("IVA €"), "0.00"), ",", ".")
                Linea = Linea & " "
            Case "16"
                Linea = Linea & " "
                Linea = Linea & " "

                ' MITIVAP tercera cifra del tipo 
                Linea = Linea & Replace(Format(Fila("BaseImponible"), "0.00"), ",", ".")
                Linea = Linea & " "

                ' PORIVAREC in importe de IVA no suplido (92) 
                Linea = Linea & " "
                Linea = Linea & Replace(Format(Fila("IVA €"), "0.00"), ",", ".")
            Case Else
                ' Base Aportación Pago 
                Linea = Linea & " "

                ' IVA Aportación Pago
                Linea = Linea & " "
                ' IVA Deducible 
                Linea = Linea & " "

                ' IVA Aportación Suplidos
                Linea = Linea & " "

                ' Base Imponible
                Linea = Linea & " "

                ' IVA Devengado
                Linea = Linea & " "

        End Select

        ' After the type-dependent slots come three spaces, then the base, the VAT amount and the
        ' invoice total, all using a dot as the decimal separator.
        Linea = Linea & "   "

        ' BASEIMPO como string  
        Linea = Linea & Replace(Format(Fila("BaseImponible"), "0.00"), ",", ".")
        ' CUOTAIVA As String * 14 
        Linea = Linea & Replace(Format(Fila("IVA €"), "0.00"), ",", ".")
        ' CUOTARE As String * 14 
        Linea = Linea & Replace(Format(Fila("Total Factura"), "0.00"), ",", ".")
        ' BASEIMREP As String * 14
        ' CUOTAREP As String * 14 
        'REGESPE As String * 14 
        'RETEIVA As String * 14 
        'PORTERIV As String * 1 
        ' COPA As String * 3 
        'TOTFRA As String * 14 
        'CLAVEOPE As String * 1 
        'BASEOTRFI As String * 14 
        'CUOTAOTRFI As String * 14 
        'CUPORPRT As String * 14 
        'BAPORPRT As String * 14 
        'CLAVEI As String * 1 
        'IMPBIE As String * 14 
        'CUOTBIE As String * 14 
        'IMPBI As String * 14 
        'CUOTBI As String * 14 
        'FECONTA As String * 8 
        'COMENTA As String * 40
        Linea = Linea & "|"
        Call EscribirFichero(NombreFichIVA, Linea)
    End Sub
    ''' <summary>
    ''' If texto is longer than NumeroEspacios, it is cut to its leftmost characters. Otherwise it
    ''' is padded to exactly that width. For example, ("AB", 5, "I") gives "   AB", ("AB", 5, "D")
    ''' gives "AB   " and ("ABCDEFG", 5) gives "ABCDE".
    ''' </summary>
    Private Function PonerEspacios(ByVal texto As String, _
                              ByVal NumeroEspacios As Integer, Optional ByVal Donde As String = "I") As String

        'Funcion       :PonerEspacios
        'Descripción   : Rellena una cadena con espacios hasta conseguir un tamaño mínimo
        '                Si la cadena es más larga la recorta.
        'Parámetros    : El texto y el número de espacios que requiere
        '                Además de dónde rellena el blanco

        Dim Longitud As Integer

        Longitud = Len(texto)
        If Longitud > NumeroEspacios Then
            PonerEspacios = Left(texto, NumeroEspacios)
        Else
            ' Only "I" and "D" are handled. Any other value leaves the result as Nothing, which
            ' concatenates as an empty string.
            Select Case Donde
                ' Poner los espacios en la izquierda
                Case Is = "I"
                    PonerEspacios = Space$(NumeroEspacios - Longitud) + texto
                    ' poner los espacios en la derecha 
                Case Is = "D"
                    PonerEspacios = texto + Space$(NumeroEspacios - Longitud)
            End Select
        End If

    End Function

    ''' <summary>
    ''' Each call opens the file in append mode, writes one line ending in CRLF and closes it, so
    ''' lines from every invoice add up and any older content would stay. This is why leftover files
    ''' are deleted before writing. ASCII encoding writes characters outside ASCII, such as ñ,
    ''' accented vowels or €, as "?".
    ''' </summary>
    Private Sub EscribirFichero(ByVal Fichero As String, ByVal Texto As String)
        Dim fic As StreamWriter
        fic = New StreamWriter(Fichero, True, System.Text.Encoding.ASCII)
        fic.WriteLine(Texto)

        fic.Close()
    End Sub

End Class
