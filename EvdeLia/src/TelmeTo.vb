' Exports a table of sales invoices as pipe-separated text files for the TelmeTo accounting
' import: one journal-entry header file, one ledger-lines file and one VAT-register file, plus an
' error file name that is reserved. ExportarATelmeTo resolves the output folder, asks before
' replacing leftover files, then calls five writers per invoice row in a fixed order. Those
' writers share class fields: the entry number, a per-entry line counter, and running totals that
' the earlier writers set and EscribirFicheroIVA reads last. Each writer builds a line in the
' shared Linea field and appends it through EscribirFichero.
Imports NEGFichas
Imports System.IO
Imports EvdeLia.TelmeTo

Public Class TelmeTo

#Region "Variables"
    ''' <summary>
    ''' Shared state for one export. NumAsiento numbers the entries, NumLinea numbers ledger lines
    ''' within an entry, and Totalisimo, SubTotalisimo and Ivasimo carry one invoice's totals from
    ''' the ledger writers to the VAT-register writer.
    ''' </summary>
    Dim NegocioFichas As New NEGFichas.General
    Dim cadenaSQL As String
    Dim DirFicherosConta As String
    Dim Linea As String
    Dim FichAsiento As Integer
    Dim FichApunte As Integer
    Dim FichIVA As Integer
    Dim FichError As Integer
    Dim NombreFichAsiento As String
    Dim NombreFichApunte As String
    Dim NombreFichIVA As String
    Dim NombreFichError As String
    Dim NumAsiento As Long
    Dim NumLinea As Long
    Dim Totalisimo As Decimal
    Dim SubTotalisimo As Decimal
    Dim Ivasimo As Decimal
#End Region

#Region "Procedimientos Exportar a STI"

    ''' <summary>
    ''' Each row must supply Fecha, CCResidente, Total Factura, NumOficial, CC705Res, IDFaVenta,
    ''' CCVentaIVA, Nombre and NIF. NumAsiento restarts at 1 on every call, so entry numbers are
    ''' relative to this file set.
    ''' </summary>
    Sub ExportarATelmeTo(ByRef DTFacturas As DataTable)
        Dim dtDirectorio As New System.Data.DataTable
        ' Only the first row's value is used. A missing row or a DBNull value falls back to
        ' C:\CONTABILIDAD.
        dtDirectorio = NegocioFichas.EjecutarSelect("Select DirRutaConta from CfgResidencia", NEGGeneral.General.tipoAcceso.Normal)

        If dtDirectorio.Rows.Count <= 0 Then
            MsgBox("No tiene configurada la ruta para exportar a contabilidad. Se guardaran los ficheros en C:\CONTABILIDAD", MsgBoxStyle.Information, "Exportar a ContaPlus 2008")
            DirFicherosConta = "C:\CONTABILIDAD"
        Else
            If Not IsDBNull(dtDirectorio.Rows(0).Item(0)) Then
                DirFicherosConta = dtDirectorio.Rows(0).Item(0)
            Else
                MsgBox("No tiene configurada la ruta para exportar a contabilidad. Se guardaran los ficheros en C:\CONTABILIDAD", MsgBoxStyle.Information, "Exportar a ContaPlus 2008")
                DirFicherosConta = "C:\CONTABILIDAD"
            End If
        End If

        ' Dir returns an empty string when the folder is not found, and only then is the folder
        ' created.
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

        ' For each of the four target files, answering Yes deletes it and moves on to the next
        ' check. Answering No ends the whole export before any invoice is written.
        If ComprobarSiExiste(NombreFichAsiento) = True Then
            Exit Sub
        End If
        If ComprobarSiExiste(NombreFichApunte) = True Then
            Exit Sub
        End If
        If ComprobarSiExiste(NombreFichIVA) = True Then
            Exit Sub
        End If
        If ComprobarSiExiste(NombreFichError) = True Then
            Exit Sub
        End If

        NumAsiento = 1

        For li As Integer = 0 To DTFacturas.Rows.Count - 1
            EscribirFicheroAsientos(DTFacturas.Rows(li))
            EscribirFicheroApuntesFactura(DTFacturas.Rows(li))
            EscribirFicheroApuntesLineasFactura(DTFacturas.Rows(li))
            EscribirFicheroApuntesIVA(DTFacturas.Rows(li))
            EscribirFicheroIVA(DTFacturas.Rows(li))
            NumAsiento += 1
        Next
    End Sub

    ''' <summary>
    ''' If the file does not exist, no Return runs, so the function yields the default False and the
    ''' export continues.
    ''' </summary>
    Private Function ComprobarSiExiste(ByVal Fichero As String) As Boolean
        Dim TextoAMostrar As String
        If My.Computer.FileSystem.FileExists(Fichero) Then
            TextoAMostrar = "Existen datos sin importar desde TelmeTo" & vbNewLine & "¿Desea sobreescribir el fichero " & My.Computer.FileSystem.GetName(Fichero) & "?" & vbNewLine & "-Nota : Si elige SI, deberá incorporar los datos de este fichero a mano  en TelmeTo." & vbNewLine & "        Pulse NO para detener la importación"
            If MsgBox(TextoAMostrar, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Aviso Importación TelmeTo") = MsgBoxResult.Yes Then
                My.Computer.FileSystem.DeleteFile(Fichero)
                Return False
            Else
                Return True
            End If
        End If
    End Function

#Region "Fichero de Asientos"

    ''' <summary>
    ''' Produces "entry|year|date|", with the date in the current culture's short form.
    ''' </summary>
    Private Sub EscribirFicheroAsientos(ByVal Fila As DataRow)
        ' Numero del Asiento
        Linea = NumAsiento
        'Ejercicio
        Linea = Linea & "|" & CDate(Fila("Fecha")).Year
        'Fecha 
        Linea = Linea & "|" & CDate(Fila("Fecha"))
        Linea = Linea & "|"
        EscribirFichero(NombreFichAsiento, Linea)
    End Sub

#End Region

#Region "Fichero del Apunte a la factura "

    Private Sub EscribirFicheroApuntesFactura(ByVal Fila As DataRow)
        NumLinea = 1
        Linea = NumAsiento
        Linea = Linea & "|" & CDate(Fila("Fecha")).Year
        Linea = Linea & "|" & NumLinea
        ' Cuenta Contable (CCResidente)
        If IsDBNull(Fila("CCResidente")) Then
            Linea = Linea & "| "
        Else
            Linea = Linea & "|" & Fila("CCResidente")
        End If
        ' Format "0.00" has no group separators, so only the decimal comma needs swapping. For
        ' example, 1234,5 becomes "1234,50" and then "1234.50".
        Linea = Linea & "|" & Replace(Format(Fila("Total Factura"), "0.00"), ",", ".")
        ' The total is parsed from the same rounded text, so Totalisimo holds exactly the value
        ' that was written.
        Totalisimo = Decimal.Parse(Replace(Format(Fila("Total Factura"), "0.00"), ",", "."), System.Globalization.CultureInfo.InvariantCulture)
        ' Debe/Haber si es un cargo o un abono
        Linea = Linea & "| "
        Linea = Linea & "|NF"

        ' The invoice number is cut to its first 10 characters.
        Linea = Linea & "|" & Left(Fila("NumOficial"), 10)
        Linea = Linea & "| "
        If IsDBNull(Fila("CC705Res")) Then
            Linea = Linea & "|759000000"
        Else
            Linea = Linea & "|" & Fila("CC705Res")
        End If
        Linea = Linea & "|" & CDate(Fila("Fecha"))
        Linea = Linea & "|"
        EscribirFichero(NombreFichApunte, Linea)
        NumLinea += 1
    End Sub

#End Region

#Region "Fichero de los Apuntes de las Lineas de la factura"

    ''' <summary>
    ''' The query has no GROUP BY, so it returns one summed row. The loop therefore writes one sales
    ''' line on account 759000000, and SubTotalisimo keeps that sum.
    ''' </summary>
    Private Sub EscribirFicheroApuntesLineasFactura(ByVal Fila As DataRow)

        Dim dtLineas As New System.Data.DataTable
        dtLineas = NegocioFichas.EjecutarSelect("SELECT SUM(SubTotal) as Total FROM FaVentaLin Where idFaventa=" & CLng(Fila("IDFaVenta")), NEGGeneral.General.tipoAcceso.Normal)

        For li As Integer = 0 To dtLineas.Rows.Count - 1
            Dim dtrow As DataRow = dtLineas.Rows(li)
            Linea = NumAsiento
            Linea = Linea & "|" & CDate(Fila("Fecha")).Year
            Linea = Linea & "|" & NumLinea
            ' Cuenta Contable (CC705Res)
            Linea = Linea & "|759000000"
            Linea = Linea & "| "
            Linea = Linea & "|" & Replace(Format(dtrow("Total"), "0.00"), ",", ".")
            SubTotalisimo = Decimal.Parse(Replace(Format(dtrow("Total"), "0.00"), ",", "."), System.Globalization.CultureInfo.InvariantCulture)

            ' Debe/Haber si es un cargo o un abono
            Linea = Linea & "|NF"

            Linea = Linea & "|" & Left(Fila("NumOficial"), 10)

            Linea = Linea & "| "
            If IsDBNull(Fila("CC705Res")) Then
                Linea = Linea & "| "
            Else
                Linea = Linea & "|" & Fila("CC705Res")
            End If
            Linea = Linea & "|" & CDate(Fila("Fecha"))
            Linea = Linea & "|"
            EscribirFichero(NombreFichApunte, Linea)
            NumLinea += 1
        Next

    End Sub

#End Region

#Region "Fichero de los Apuntes del Iva"

    ''' <summary>
    ''' Writes one line per VAT type of the invoice, because the grouping is on idFaVenta and
    ''' idTipIva. Ivasimo accumulates the quotas, for example 21.00 + 1.00 = 22.00.
    ''' </summary>
    Private Sub EscribirFicheroApuntesIVA(ByVal Fila As DataRow)

        Dim dtIVA As New System.Data.DataTable
        dtIVA = NegocioFichas.EjecutarSelect("SELECT SUM(IVAEuros) AS IVAEuros FROM FaVentaLin GROUP BY idFaVenta, idTipIva HAVING idFaVenta =" & CLng(Fila("IDFaVenta")), NEGGeneral.General.tipoAcceso.Normal)

        ' Resetting here keeps one invoice's VAT from carrying into the next.
        Ivasimo = 0
        For li As Integer = 0 To dtIVA.Rows.Count - 1
            Dim dtrow As DataRow = dtIVA.Rows(li)

            Linea = NumAsiento
            Linea = Linea & "|" & CDate(Fila("Fecha")).Year
            Linea = Linea & "|" & NumLinea

            ' Cuenta Contable del Iva (CCVentaIVA)
            If IsDBNull(Fila("CCVentaIVA")) Then
                ' When the row has no CCVentaIVA, account 477 is used.
                Linea = Linea & "|477"
            Else
                Linea = Linea & "|" & Fila("CCVentaIVA")
            End If
            Linea = Linea & "| "
            ' Debe/Haber si es un cargo o un abono
            Linea = Linea & "|" & Replace(Format(dtrow("IVAEuros"), "0.00"), ",", ".")
            Ivasimo = Ivasimo + Double.Parse(Replace(Format(dtrow("IVAEuros"), "0.00"), ",", "."), System.Globalization.CultureInfo.InvariantCulture)

            Linea = Linea & "|NF"

            Linea = Linea & "|" & Left(Fila("NumOficial"), 10)
            Linea = Linea & "| "

            ' Cuenta Contable del Cliente (CCResidente)
            If IsDBNull(Fila("CCResidente")) Then
                Linea = Linea & "| "
            Else
                Linea = Linea & "|" & Fila("CCResidente")
            End If
            Linea = Linea & "|" & CDate(Fila("Fecha"))
            Linea = Linea & "|"
            EscribirFichero(NombreFichApunte, Linea)
            NumLinea += 1
        Next

    End Sub

#End Region

#Region "Fichero de la Información para el IVA"

    ''' <summary>
    ''' Writes the invoice's single VAT-register line. Its Ord is NumLinea, which by now is one past
    ''' the last ledger line.
    ''' </summary>
    Private Sub EscribirFicheroIVA(ByVal Fila As DataRow)

        ' Número del Asiento
        Linea = NumAsiento
        'Ejercicio
        Linea = Linea & "|" & CDate(Fila("Fecha")).Year
        'Fecha del asiento
        Linea = Linea & "|" & CDate(Fila("Fecha"))
        'Libro
        Linea = Linea & "|R"
        'Ord
        Linea = Linea & "|" & NumLinea

        ' Cuenta Contable del Cliente (CCResidente)
        If IsDBNull(Fila("CCResidente")) Then
            Linea = Linea & "| "
        Else
            Linea = Linea & "|" & Fila("CCResidente")
        End If
        'Nombre
        Linea = Linea & "|" & Left(Fila("Nombre"), 40)
        'NIF
        Linea = Linea & "|" & Fila("NIF")

        'RegEspecial
        Linea = Linea & "| "
        'Adquisicion
        Linea = Linea & "|1"
        'Fecha del asiento
        Linea = Linea & "|" & CDate(Fila("Fecha"))
        'TDoc
        Linea = Linea & "|NF"
        'Num.fac.
        Linea = Linea & "|" & Left(Fila("NumOficial"), 10)

        ' Bases Imponibles por cada tipo de IVA

        Dim dtBases As New System.Data.DataTable
        ' Rows come back ordered by idTipIva, so the base columns written first and the quota
        ' columns written after stay in matching order. The number of columns depends on how many
        ' VAT types the invoice has.
        dtBases = NegocioFichas.EjecutarSelect("SELECT idTipIva, SUM(IVAEuros) AS IVAEuros, SUM(SubTotal) AS BI FROM FaVentaLin GROUP BY idFaVenta, idTipIva HAVING idFaVenta =" & CLng(Fila("IDFaVenta")) & "ORDER BY idTipIva", NEGGeneral.General.tipoAcceso.Normal)

        For li As Integer = 0 To dtBases.Rows.Count - 1
            Dim dtrow As DataRow = dtBases.Rows(li)
            If IsDBNull(dtrow("BI")) Then
                Linea = Linea & "| "
            Else
                ' Bases imponibles
                Linea = Linea & "|" & Replace(Format(dtrow("BI"), "0.00"), ",", ".")
            End If
        Next
        For li As Integer = 0 To dtBases.Rows.Count - 1
            Dim dtrow As DataRow = dtBases.Rows(li)

            ' Cuotas de IVA
            If IsDBNull(dtrow("IVAEuros")) Then
                Linea = Linea & "| "
            Else
                Linea = Linea & "|" & Replace(Format(dtrow("IVAEuros"), "0.00"), ",", ".")
            End If
        Next

        ' Cuota Repercutida
        Linea = Linea & "| | | "
        ' Cuota Soportada con Recargo de Equivalencia
        Linea = Linea & "|" & Replace(Format(SubTotalisimo, "0.00"), ",", ".")
        ' Cuota Retenidas o ingresadas a Ingresar
        Linea = Linea & "|" & Replace(Format(Ivasimo, "0.00"), ",", ".")

        'Total
        Linea = Linea & "|" & Replace(Format(CStr(Totalisimo), "0.00"), ",", ".")
        ' Audi/Modificacion 
        Linea = Linea & "|"
        EscribirFichero(NombreFichIVA, Linea)
    End Sub

#End Region

#End Region

#Region "Procedimientos Generales"

#Region "Funciones generales para escribir en ficheros"

    ''' <summary>
    ''' Pads or cuts text to a fixed width. With "I" the spaces go on the left, so "AB" at width 5
    ''' gives "   AB". With "D" they go on the right. Text longer than the width is cut, so "ABCDEF"
    ''' at width 4 gives "ABCD". Any other Donde value leaves the result unassigned.
    ''' </summary>
    Private Function PonerEspacios(ByVal texto As String, ByVal NumeroEspacios As Integer, Optional ByVal Donde As String = "I") As String
        Dim NumEspacio As Integer
        NumEspacio = Len(texto)
        If NumEspacio > NumeroEspacios Then
            PonerEspacios = Left(texto, NumeroEspacios)
        Else
            Select Case Donde
                Case "I"
                    PonerEspacios = Space(NumeroEspacios - NumEspacio) & texto
                Case "D"
                    PonerEspacios = texto & Space(NumeroEspacios - NumEspacio)
            End Select
        End If
    End Function

    ''' <summary>
    ''' Each call opens the file in append mode, writes one line and closes it, so lines build up
    ''' across calls. ASCII encoding writes characters such as ñ or accented letters as '?'.
    ''' </summary>
    Private Sub EscribirFichero(ByVal Fichero As String, ByVal Texto As String)
        'Fichero: direción del fichero
        'Texto: el texto que se escribira en el fichero
        Dim objWriter As New System.IO.StreamWriter(Fichero, True, System.Text.Encoding.ASCII)

        objWriter.WriteLine(Texto)
        objWriter.Close()
    End Sub

#End Region
#End Region
End Class
