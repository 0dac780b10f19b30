' Exports sales invoices to fixed-width text files for an external accounting program, and can
' check the invoices before export. ExportarAGolden is the entry point: comprobarRuta finds or
' records the output folder, and crearFicheros builds the file names, clears old files and runs
' the writers. Each invoice gets a customer-account line (only for an account pair not yet
' recorded), an invoice line and a set of journal lines. Every writer builds its record in the
' shared Linea field and appends it through EscribirFichero. Any failure sets ErrorEscritura, and
' invoices are marked as posted only when that flag is still false at the end.
Imports System.Windows.Forms
Imports NEGFichas.General
Public Class Golden

#Region "Declaraciones"
    ''' <summary>
    ''' The only path to the database: selects, statements, id generation and the table-exists
    ''' checks all go through this object.
    ''' </summary>
    Dim objFichas As NEGFichas.General = New NEGFichas.General

#End Region

#Region "Declaracion de variables de ficheros"
    ''' <summary>
    ''' Company name from ExportarAGolden; it becomes part of every output file name except the
    ''' error file.
    ''' </summary>
    Private NomEmp As String
    ''' <summary>
    ''' NumAsiento is reset to 1 by crearFicheros and goes up once per invoice; NumLinea goes up
    ''' after each invoice line is written.
    ''' </summary>
    Private NumAsiento, NumLinea As Long
    ''' <summary>
    ''' Each of these holds a number from FreeFile, but the writes go through the Nombre* paths with
    ''' a StreamWriter, not through these numbers.
    ''' </summary>
    Private FichAsiento, FichCuentas, FichApunte, FichIVA, FichError As Integer
    Private NombreFichCuenta, NombreFichAsientos, NombreFichApunte, NombreFichIVA, NombreFichError As String
    ''' <summary>
    ''' Shared record buffer that each writer resets and fills before each EscribirFichero call, so
    ''' two records can never be built at the same time.
    ''' </summary>
    Private Linea As String
    ''' <summary>
    ''' Set by any writer or by EscribirFichero when a record fails, and read by crearFicheros to
    ''' decide whether cambioEstado runs.
    ''' </summary>
    Private ErrorEscritura As Boolean

#End Region

    ''' <summary>
    ''' Returns a one-column "Error" table with one message per missing field, so an empty table
    ''' means every row passed. A row with no NumOficial gets only that message, because the other
    ''' messages are built from NumOficial. Each remaining row also costs one query for its VAT
    ''' breakdown.
    ''' </summary>
    Public Function ComprobarDtFilasSeleccionadas(ByVal dt As DataTable) As DataTable
        Dim i As Integer
        Dim fila As DataRow
        Dim DTFilasErroneas As DataTable = New DataTable()
        Dim dtIvas As DataTable
        Dim j As Integer
        DTFilasErroneas.Rows.Clear()
        DTFilasErroneas.Columns.Add("Error", GetType(String))
        If dt.Rows.Count > 0 Then
            For i = 0 To dt.Rows.Count - 1
                fila = dt.Rows(i)
                If fila("NumOficial").ToString() = "" Then
                    DTFilasErroneas.Rows.Add("No tiene numero oficial. Revise la factura de venta cuyo identificador es " + fila("idFaVenta").ToString() + ".")
                Else
                    If fila("Fecha").ToString() = "" Then
                        DTFilasErroneas.Rows.Add("La factura no tiene asignada fecha. Revise los datos de la factura: " + fila("NumOficial").ToString() + ".")
                    End If
                    If fila("Cliente").ToString() = "" Then
                        DTFilasErroneas.Rows.Add("El nombre del cliente esta vacío. Revise los datos del cliente de la factura: " + fila("NumOficial").ToString() + ".")
                    End If
                    If fila("Iva €").ToString() = "" Then
                        DTFilasErroneas.Rows.Add("El IVA en Euros esta vacío. Revise los datos de la factura: " + fila("NumOficial").ToString() + ".")
                    End If
                    If fila("Total Factura").ToString() = "" Then
                        DTFilasErroneas.Rows.Add("El total esta vacío. Revise los datos de la factura: " + fila("NumOficial").ToString() + ".")
                    End If
                    If fila("CIF").ToString() = "" Then
                        DTFilasErroneas.Rows.Add("El NIF del destinatario esta vacío. Revise los datos del cliente de la factura: " + fila("NumOficial").ToString() + ".")
                    End If
                    If fila("CCVentas").ToString() = "" Then
                        DTFilasErroneas.Rows.Add("La cuenta contable de ventas esta vacía. Revise los datos del cliente de la factura: " + fila("NumOficial").ToString() + ".")
                    End If
                    If fila("CCCliente").ToString() = "" Then
                        DTFilasErroneas.Rows.Add("La cuenta contable del cliente esta vacía. Revise los datos del cliente de la factura: " + fila("NumOficial").ToString() + ".")
                    End If
                    ' Groups the invoice lines by tax rate and keeps only groups whose base sum is
                    ' not zero. The LEFT JOIN keeps lines with no tax type, and they form a group
                    ' whose TipoIva is null. For example, lines of 100 at 21% plus 50 with no
                    ' idTipIva give two rows, the second with an empty TipoIva.
                    dtIvas = objFichas.EjecutarSelect("SELECT SUM(FaVentaLin.SubTotal) AS BI, TipIva.ValorReal AS TipoIva, SUM(FaVentaLin.IVAEuros) AS IvaEuros FROM FaVentaLin LEFT OUTER JOIN TipIva ON FaVentaLin.idTipIva = TipIva.idTipIva GROUP BY TipIva.ValorReal, FaVentaLin.idFaVenta HAVING (FaVentaLin.idFaVenta =" + dt.Rows(i)("IDFaVenta").ToString() + " AND (SUM(FaVentaLin.SubTotal) <> 0))")
                    ' The base and rate are checked only when the invoice has more than one rate
                    ' group; a single group is not inspected here.
                    If dtIvas.Rows.Count > 1 Then
                        For j = 0 To dtIvas.Rows.Count - 1
                            If dtIvas.Rows(j)("BI").ToString() = "" Then
                                DTFilasErroneas.Rows.Add("La base imponible de la factura esta vacía. Revise los datos de la factura: " + fila("NumOficial").ToString() + ".")
                            End If
                            If dtIvas.Rows(j)("TipoIva").ToString() = "" Then
                                DTFilasErroneas.Rows.Add("El tipo de IVA de la factura esta vacío. Revise los datos de la factura: " + fila("NumOficial").ToString() + ".")
                            End If
                        Next
                    End If
                End If

            Next
        End If
        Return DTFilasErroneas
    End Function

    ''' <summary>
    ''' Does no validation of its own. Every row must carry the columns the writers read
    ''' (NumOficial, IDFaVenta, Fecha, CCCliente, CCVentas, CCIVAVenta, Cliente, CIF, amounts and
    ''' rates), or the missing field ends that record through its catch.
    ''' </summary>
    Public Sub ExportarAGolden(ByRef DTFacturas As DataTable, ByVal NombreEmpresa As String)
        Dim Ruta As String
        NomEmp = NombreEmpresa
        Ruta = comprobarRuta()

        crearFicheros(Ruta, DTFacturas)
    End Sub


#Region "Directorio Donde Guardar"
    ''' <summary>
    ''' Resolves the export folder and returns it with no trailing backslash.
    ''' EmpContabilidad.DirRutaConta is tried first and cfgEmpresa.DirRutaConta second; a path found
    ''' only in cfgEmpresa is saved into EmpContabilidad so later exports find it there. With no
    ''' path anywhere it returns C:\CONTABILIDAD after telling the user.
    ''' </summary>
    Private Function comprobarRuta()
        Dim dt As DataTable
        Dim DirRuta As String
        Dim ind As Integer
        Dim dtCfgempresa, dtEmpresa As DataTable
        Dim CoIndEmp, CoIndEmp1, CoIndEmp2, CoIndEmp3 As Integer
        Try
            dt = New DataTable
            dt = objFichas.EjecutarSelect("SELECT * FROM EmpContabilidad ")
            If dt.Rows.Count > 0 Then
                ' Id of the first EmpContabilidad row, used by the UPDATE below to store a path
                ' copied from cfgEmpresa.
                ind = dt.Rows(0)("idEmpContabilidad")
                If dt.Rows(0)("DirRutaConta").ToString() <> "" Then
                    DirRuta = dt.Rows(0)("DirRutaConta").ToString()
                    ' Strips one trailing backslash because crearFicheros adds its own:
                    ' "D:\Conta\" becomes "D:\Conta", which gives "D:\Conta\IEMP.CUE" for company
                    ' EMP.
                    If Microsoft.VisualBasic.Right(DirRuta, 1) = "\" Then
                        DirRuta = Microsoft.VisualBasic.Left(DirRuta, DirRuta.Length - 1)
                    End If
                Else
                    dtCfgempresa = New DataTable
                    dtCfgempresa = objFichas.EjecutarSelect("SELECT DirRutaConta FROM cfgEmpresa ")
                    If dtCfgempresa.Rows.Count > 0 Then
                        If dtCfgempresa.Rows(0)("DirRutaConta").ToString() <> "" Then
                            DirRuta = dtCfgempresa.Rows(0)("DirRutaConta").ToString()
                            If Microsoft.VisualBasic.Right(DirRuta, 1) = "\" Then
                                DirRuta = Microsoft.VisualBasic.Left(DirRuta, DirRuta.Length - 1)
                            End If

                            CoIndEmp = objFichas.CalcularIdMaximo("EmpContabilidad")
                            dtEmpresa = New DataTable
                            dtEmpresa = objFichas.EjecutarSelect("SELECT * FROM Empresa")
                            If dtEmpresa.Rows.Count > 0 Then
                                CoIndEmp1 = dtEmpresa.Rows(0)("idEmpresa")
                            Else
                                ' The new EmpContabilidad data must point at a company, so a
                                ' default company with id 0 is created when the Empresa table is
                                ' empty.
                                objFichas.EjecutarSQL("INSERT INTO Empresa (idEmpresa, Nombre, RazonSocial) VALUES (0, 'EMPRESA POR DEFECTO', 'EMPRESA POR DEFECTO') ")
                                CoIndEmp1 = 0
                            End If
                            ' Single quotes are doubled so that a path containing an apostrophe
                            ' stays a valid SQL literal.
                            objFichas.EjecutarSQL("UPDATE EmpContabilidad SET DirRutaConta='" + Replace(DirRuta, "'", "''") + "' WHERE idEmpContabilidad=" & ind)
                        Else
                            DirRuta = "C:\CONTABILIDAD"
                            MessageBox.Show("No tiene definida en Empresa -- Contabilidad la ruta para exportar a contabilidad. Por defecto se guardaran los ficheros en C:\CONTABILIDAD", "Exportar a Golden", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                    Else
                        DirRuta = "C:\CONTABILIDAD"
                        MessageBox.Show("No tiene definida en Empresa -- Contabilidad la ruta para exportar a contabilidad. Por defecto se guardaran los ficheros en C:\CONTABILIDAD", "Exportar a Golden", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                End If
            Else
                ' No EmpContabilidad row exists, so this branch inserts one from the cfgEmpresa
                ' path instead of updating.
                dtCfgempresa = New DataTable
                dtCfgempresa = objFichas.EjecutarSelect("SELECT DirRutaConta FROM cfgEmpresa ")
                If dtCfgempresa.Rows.Count > 0 Then
                    If dtCfgempresa.Rows(0)("DirRutaConta").ToString() <> "" Then
                        DirRuta = dtCfgempresa.Rows(0)("DirRutaConta").ToString()
                        If Microsoft.VisualBasic.Right(DirRuta, 1) = "\" Then
                            DirRuta = Microsoft.VisualBasic.Left(DirRuta, DirRuta.Length - 1)
                        End If

                        CoIndEmp2 = objFichas.CalcularIdMaximo("EmpContabilidad")
                        dtEmpresa = New DataTable
                        dtEmpresa = objFichas.EjecutarSelect("SELECT * FROM Empresa")
                        If dtEmpresa.Rows.Count > 0 Then
                            CoIndEmp3 = dtEmpresa.Rows(0)("idEmpresa")
                        Else
                            objFichas.EjecutarSQL("INSERT INTO Empresa (idEmpresa, Nombre, RazonSocial) VALUES (0, 'EMPRESA POR DEFECTO', 'EMPRESA POR DEFECTO') ")
                            CoIndEmp3 = 0
                        End If
                        ' The new row gets the next id from CalcularIdMaximo and is linked to the
                        ' first company found (or the default one created just above).
                        objFichas.EjecutarSQL("INSERT INTO EmpContabilidad (idEmpContabilidad, idEmpresa, DirRutaConta) VALUES (" & CoIndEmp2 & ", " & CoIndEmp3 & ", '" & Replace(DirRuta, "'", "''") & "' ) ")
                    Else
                        DirRuta = "C:\CONTABILIDAD"
                        MessageBox.Show("No tiene definida en Empresa -- Contabilidad la ruta para exportar a contabilidad. Por defecto se guardaran los ficheros en C:\CONTABILIDAD", "Exportar a Golden", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                Else
                    DirRuta = "C:\CONTABILIDAD"
                    MessageBox.Show("No tiene definida en Empresa -- Contabilidad la ruta para exportar a contabilidad. Por defecto se guardaran los ficheros en C:\CONTABILIDAD", "Exportar a Golden", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            End If
            Return (DirRuta)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarRuta", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' On any exception the fallback is returned with a trailing backslash, unlike the
            ' other return paths.
            Return "C:\CONTABILIDAD\"
        End Try
    End Function
#End Region

#Region "Creacion de Ficheros"
    ''' <summary>
    ''' Existing output files are offered for deletion before any line is written, because every
    ''' write appends. Keeping a file stops the export.
    ''' </summary>
    Private Sub crearFicheros(ByVal strRuta As String, ByVal DTFacturas As DataTable)
        ' Dir with the Directory attribute returns an empty string when the folder is missing, so
        ' the folder is created only in that case.
        If Dir(strRuta, FileAttribute.Directory) = "" Then
            MkDir(strRuta)
        End If

        'cuentas--> I+nombre de empresa+CUE
        FichCuentas = FreeFile()
        ' The company name goes straight into the file name, so an export for company EMP writes
        ' IEMP.CUE, IEMP.FAC, IEMP.VEN and IEMP.ASI in the same folder.
        NombreFichCuenta = strRuta + "\I" + NomEmp + ".CUE"

        'Apuntes --> I+empresa+FAC
        FichApunte = FreeFile()
        NombreFichApunte = strRuta + "\I" + NomEmp + ".FAC"

        'IVA --> I+empresa+VEN
        FichIVA = FreeFile()
        NombreFichIVA = strRuta + "\I" + NomEmp + ".VEN"

        'Fichero de Errores
        FichError = FreeFile()
        NombreFichError = strRuta + "\Err_VisualConta.dat"

        'Asientos
        FichAsiento = FreeFile()
        NombreFichAsientos = strRuta + "\I" + NomEmp + ".ASI"

        ' The files are checked one at a time in this order. Answering No for any file stops the
        ' export, and files already deleted by earlier checks stay deleted.
        If ComprobarSiExiste(NombreFichCuenta) Then Exit Sub
        If ComprobarSiExiste(NombreFichApunte) Then Exit Sub
        If ComprobarSiExiste(NombreFichIVA) Then Exit Sub
        If ComprobarSiExiste(NombreFichError) Then Exit Sub
        If ComprobarSiExiste(NombreFichAsientos) Then Exit Sub

        'Comprobamos las cuentas de las facturas 
        Dim CuentaBien As Boolean
        Dim i As Integer
        ' Reset on every export, so the counter restarts at 1 in each run.
        NumAsiento = 1
        ErrorEscritura = False

        'Escribimos el fichero de cuentas y comprobamos que no existan
        For i = 0 To DTFacturas.Rows.Count - 1
            CuentaBien = comprobarCuenta(DTFacturas.Rows(i))
            If CuentaBien = True Then
                EscribirFicheroCUE(DTFacturas.Rows(i))
            End If
        Next
        'Efectuamos los apuntes contables
        For i = 0 To DTFacturas.Rows.Count - 1
            'Apuntes Contables  
            EscribirFicheroFAC(DTFacturas.Rows(i))
            'ASientos Contables
            escribirFicheroASI(DTFacturas.Rows(i))
            'Aumentamos en 1 el asiento
            NumAsiento = NumAsiento + 1
        Next
        'Cambiar estado factura
        If Not ErrorEscritura Then cambioEstado(DTFacturas)
    End Sub
#End Region


#Region "Comprobar si existe el fichero y Borrarlo en caso de que exista"
    ''' <summary>
    ''' Returns True only when the file exists and the user chooses to keep it, which tells the
    ''' caller to stop. After a deletion it returns False. When the file does not exist the function
    ''' reaches its end and returns the default value, False.
    ''' </summary>
    Private Function ComprobarSiExiste(ByVal Fichero As String) As Boolean
        Try
            If My.Computer.FileSystem.FileExists(Fichero) Then
                If MessageBox.Show("Existen datos sin importar desde VisualConta" + vbCrLf + "¿Desea sobreescribir el fichero " + My.Computer.FileSystem.GetName(Fichero) + "?" + vbCrLf + " · Sí, deberá incorporar los datos de este fichero a mano en VisualConta." + vbCrLf + " · No, para detener la importación.", "Aviso Importación VisualConta", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                    My.Computer.FileSystem.DeleteFile(Fichero)
                    Return False
                Else
                    Return True
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ComprobarSiExiste", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

#End Region


#Region "PonerEspacios"

    ''' <summary>
    ''' Fits texto into exactly NumeroEspacios characters. Longer text is cut on the right. "I" pads
    ''' with spaces on the left (right-aligns) and "D" pads on the right (left-aligns). For example,
    ''' "4300" at width 12 with "I" gives 8 spaces followed by 4300. Any other Donde reaches the end
    ''' of the function and returns Nothing.
    ''' </summary>
    Private Function PonerEspacios(ByVal texto As String, ByVal NumeroEspacios As Integer, Optional ByVal Donde As String = "I") As String
        Dim LongDato As Integer

        Try
            LongDato = Len(texto)
            If LongDato > NumeroEspacios Then
                Return (Left(texto, NumeroEspacios))
            End If
            Select Case Donde
                Case "I"
                    Return Space(NumeroEspacios - LongDato) & texto
                Case "D"
                    Return texto & Space(NumeroEspacios - LongDato)
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "PonerEspacios", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

#End Region

#Region "Comprobar si la cuenta de cliente existe"
    ''' <summary>
    ''' Returns True when the CIF and CCCliente pair was not yet in ContabilidadCuentas and has just
    ''' been added, and False when it was already there. This is how a customer account is written
    ''' to the CUE file only once across exports. It also returns True after any exception.
    ''' </summary>
    Private Function comprobarCuenta(ByVal Fila As DataRow)
        Dim CC, Cif As String
        Dim dt As DataTable = New DataTable
        Dim dtDatosEmp As DataTable = New DataTable
        Dim CuentaGrabada As Boolean
        Dim CoIndexEmp, IdIndex As Integer

        Try
            Cif = Replace(Fila("Cif").ToString(), "'", "''")
            CC = Replace(Fila("CCCliente").ToString(), "'", "''")

            ' Looks the table up in the SQL Server catalog, so the table is created on first use
            ' instead of being assumed to exist.
            dt = objFichas.EjecutarSelect("SELECT * FROM SysObjects WHERE name='ContabilidadCuentas'")

            If dt.Rows.Count > 0 Then
                ' Both values had their quotes doubled above, so they can be placed inside the SQL
                ' literals.
                dtDatosEmp = objFichas.EjecutarSelect("SELECT * FROM ContabilidadCuentas WHERE CIF='" + Cif + "' AND CC='" + CC + "'")
                If dtDatosEmp.Rows.Count > 0 Then
                    CuentaGrabada = False
                Else
                    CuentaGrabada = True
                    IdIndex = objFichas.CalcularIdMaximo("ContabilidadCuentas")
                    objFichas.EjecutarSelect("INSERT INTO ContabilidadCuentas (idContabilidadCuentas, CIF, CC) VALUES(" & IdIndex & ", '" & Cif & "', '" & CC & "') ")
                End If
            Else
                CuentaGrabada = True
                ' Creates the table and then records the first pair, so the next export finds both
                ' the table and the pair.
                objFichas.EjecutarSelect("CREATE TABLE [dbo].[ContabilidadCuentas] ( " & _
 " " & vbTab & "[idContabilidadCuentas] [int] NOT NULL , " & _
 " " & vbTab & "[CIF] [nvarchar] (50) COLLATE Modern_Spanish_CI_AS NULL , " & _
 vbTab & "[CC] [nvarchar] (20) COLLATE Modern_Spanish_CI_AS NULL " & _
 ") ON [PRIMARY] ")
                CoIndexEmp = objFichas.CalcularIdMaximo("ContabilidadCuentas")
                objFichas.EjecutarSelect("INSERT INTO ContabilidadCuentas (idContabilidadCuentas, CIF, CC) VALUES(" & CoIndexEmp & ", '" & Cif & "', '" & CC & "') ")
            End If
            Return (CuentaGrabada)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarCuenta", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return True
        End Try
    End Function
#End Region

#Region "Escribir fichero de cuentas"
    ''' <summary>
    ''' Writes one 162-character customer-account record: account 12 right-aligned, name 40, the
    ''' flag S, CIF 14 right-aligned, address 50, postal code 5 and town 40. A null account becomes
    ''' 12 spaces, so the later columns stay in place.
    ''' </summary>
    Private Sub EscribirFicheroCUE(ByVal Fila As DataRow)
        Try
            Linea = ""

            If IsDBNull(Fila("CCCliente")) Then
                Linea = PonerEspacios("", 12, "I")
            Else
                Linea = Linea + PonerEspacios(Fila("CCCliente").ToString(), 12, "I")
            End If
            Linea = Linea + PonerEspacios(Fila("Cliente").ToString(), 40, "D")
            Linea = Linea + "S"
            Linea = Linea + PonerEspacios(Fila("CIF").ToString(), 14, "I")
            Linea = Linea + PonerEspacios(Fila("Domicilio").ToString(), 50, "D")
            Linea = Linea + PonerEspacios(Fila("CP").ToString(), 5, "D")
            Linea = Linea + PonerEspacios(Fila("Poblacion").ToString(), 40, "D")
            EscribirFichero(NombreFichCuenta, Linea)
        Catch ex As Exception
            ErrorEscritura = True
            MessageBox.Show(ex.Message, "EscribirFicheroCUE", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region


#Region "Escribir Fichero FAC"
    ''' <summary>
    ''' Builds one fixed-width invoice record and appends it to the FAC file. Any error while
    ''' formatting, for example a null date or amount, skips the whole record and sets
    ''' ErrorEscritura.
    ''' </summary>
    Private Sub EscribirFicheroFAC(ByVal Fila As DataRow)
        Try
            'Escribimos la línea de la factura
            Dim ccv As String

            'Comprobamos la cuenta contable de ventas
            ccv = ComprobarCCV()

            Linea = "E"
            Linea = Linea + PonerEspacios(Fila("NumOficial").ToString(), 13, "I")
            ' The invoice id is formatted to five digits, so id 42 becomes 00042 after the V
            ' marker. Wider ids pass through whole because PonerEspacios only pads and truncates
            ' to the same width.
            Linea = Linea + "V" + PonerEspacios(Format(Fila("IDFaVenta"), "00000"), 5, "D")
            ' The date is written twice: first as day and month (the 7th of month 3 gives 0703),
            ' then as day, month and two-digit year.
            Linea = Linea + Format(CDate(Fila("Fecha")), "ddMM")
            Linea = Linea + Format(CDate(Fila("Fecha")), "ddMMyy")
            Linea = Linea + PonerEspacios(Fila("CCCliente").ToString(), 12, "I")
            Linea = Linea + PonerEspacios(Fila("Cliente").ToString(), 40, "I")
            Linea = Linea + PonerEspacios(Fila("CIF").ToString(), 14, "D")
            Linea = Linea + "N"
            Linea = Linea + "EUR"
            ' The format puts in the culture's decimal separator and Replace forces a comma, so
            ' 1234.5 becomes "1234,50", right-aligned in 13 characters.
            Linea = Linea + PonerEspacios(Replace(Format(Fila("BaseImponible"), "0.00"), ".", ","), 13, "I")
            ' The tax rate is not padded. The 00.00 pattern keeps it at five characters for rates
            ' below 100, so 21 gives "21,00".
            Linea = Linea + Replace(Format(Fila("TipoIVA"), "00.00"), ".", ",")
            Linea = Linea + PonerEspacios(Replace(Format(Fila("IVA €"), "00.00"), ".", ","), 14, "I")
            Linea = Linea + Replace(Format(Fila("RecargEquivPor"), "00.00"), ".", ",")
            Linea = Linea + PonerEspacios(Replace(Format(Fila("RecargEquivEur"), "00.00"), ".", ","), 14, "I")
            ' Each of the next four groups repeats the layout of the first tax block (flag S,
            ' marker 1, base, rate, tax, surcharge rate, surcharge amount), with a literal zero in
            ' every amount field.
            Linea = Linea + "S"
            Linea = Linea + "1"
            Linea = Linea + PonerEspacios(Replace(Format(("0"), "00.00"), ".", ","), 13, "I")
            Linea = Linea + Replace(Format(("0"), "00.00"), ".", ",")
            Linea = Linea + PonerEspacios(Replace(Format(("0"), "00.00"), ".", ","), 14, "I")
            Linea = Linea + Replace(Format(("0"), "00.00"), ".", ",")
            Linea = Linea + PonerEspacios(Replace(Format(("0"), "00.00"), ".", ","), 14, "I")
            Linea = Linea + "S"
            Linea = Linea + "1"
            Linea = Linea + PonerEspacios(Replace(Format(("0"), "00.00"), ".", ","), 13, "I")
            Linea = Linea + Replace(Format(("0"), "00.00"), ".", ",")
            Linea = Linea + PonerEspacios(Replace(Format(("0"), "00.00"), ".", ","), 14, "I")
            Linea = Linea + Replace(Format(("0"), "00.00"), ".", ",")
            Linea = Linea + PonerEspacios(Replace(Format(("0"), "00.00"), ".", ","), 14, "I")
            Linea = Linea + "S"
            Linea = Linea + "1"
            Linea = Linea + PonerEspacios(Replace(Format(("0"), "00.00"), ".", ","), 13, "I")
            Linea = Linea + Replace(Format(("0"), "00.00"), ".", ",")
            Linea = Linea + PonerEspacios(Replace(Format( _
                    ("0"), "00.00"), ".", ","), 14, "I")
            Linea = Linea + Replace(Format(("0"), "00.00"), ".", ",")
            Linea = Linea + PonerEspacios(Replace(Format(("0"), "00.00"), ".", ","), 14, "I")
            Linea = Linea + "S"
            Linea = Linea + "1"
            Linea = Linea + PonerEspacios(Replace(Format(("0"), "00.00"), ".", ","), 13, "I")
            Linea = Linea + Replace(Format(("0"), "00.00"), ".", ",")
            Linea = Linea + PonerEspacios(Replace(Format(("0"), "00.00"), ".", ","), 14, "I")
            Linea = Linea + Replace(Format(("0"), "00.00"), ".", ",")
            Linea = Linea + PonerEspacios(Replace(Format(("0"), "00.00"), ".", ","), 14, "I")
            Linea = Linea + "S"
            Linea = Linea + "1"
            ' Withholding amount in 14 characters, then the ValorReal column of the row in 6.
            Linea = Linea + PonerEspacios(Replace(Format(Fila("IRPFEur"), "00.00"), ".", ","), 14, "I")
            Linea = Linea + PonerEspacios(Replace(Format(Fila("ValorReal"), "00.00"), ".", ","), 6, "I")
            EscribirFichero(NombreFichApunte, Linea)
            NumLinea = NumLinea + 1
        Catch ex As Exception
            ErrorEscritura = True
            MessageBox.Show(ex.Message, "EscribirFicheroFAC", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

#Region "Comprobar cuenta contable de ventas"
    ''' <summary>
    ''' Returns the sales account from the first row of EmpContabilidad when that table exists,
    ''' otherwise from CfgEmpresa. A fixed literal is returned when the chosen table has no rows.
    ''' </summary>
    Private Function ComprobarCCV() As String
        Dim dt As New DataTable
        Dim dtdatos As DataTable
        dt = objFichas.EjecutarSelect("SELECT     * FROM sysobjects WHERE name = 'EMPCONTABILIDAD' ")
        If dt.Rows.Count > 0 Then
            dtdatos = New DataTable
            dtdatos = objFichas.EjecutarSelect("SELECT * FROM EmpContabilidad ")
            If dtdatos.Rows.Count > 0 Then
                ComprobarCCV = dtdatos.Rows(0)("ccventas").ToString()
            Else
                ComprobarCCV = "70000001"
            End If

        Else
            dtdatos = New DataTable
            dtdatos = objFichas.EjecutarSelect("SELECT * FROM CfgEmpresa ")
            If dtdatos.Rows.Count > 0 Then
                ComprobarCCV = dtdatos.Rows(0)("ccventas").ToString()
            Else
                ComprobarCCV = "70000001"
            End If
        End If
    End Function

#End Region


#Region "Escribir Fichero Asiento"
    ''' <summary>
    ''' Writes the journal entry for one invoice. The first line debits the customer account with
    ''' the invoice total. The second credits the sales account with the base, and a third credits
    ''' the VAT account only when the VAT is not zero. A total of 121 with a base of 100 and VAT of
    ''' 21 gives D 121,00, H 100,00 and H 21,00.
    ''' </summary>
    Private Sub escribirFicheroASI(ByVal Fila As DataRow)
        Try
            'Escribimos la línea referente a la cuenta del cliente
            Linea = "D"
            Linea = Linea + "V" + PonerEspacios(Format(Fila("IDFaVenta"), "00000"), 5, "D")
            Linea = Linea + Format(CDate(Fila("Fecha")), "ddMM")
            Linea = Linea + PonerEspacios(Fila("CCCliente").ToString(), 12, "I")
            Linea = Linea + PonerEspacios(Replace(Format(Fila("Total Factura"), "0.00"), ".", ","), 13, "I")
            ' The description is "FV: " followed by the official number and customer name, cut or
            ' padded to 40 characters, and it is the same on every line of the entry.
            Linea = Linea + PonerEspacios("FV: " + Fila("NumOficial").ToString() + " " + Fila("Cliente").ToString(), 40, "D")
            Linea = Linea + "N"
            Linea = Linea + "EUR"
            ' The debit line ends with an empty 12-character counter-account. The credit lines put
            ' the customer account in that slot.
            Linea = Linea + Space(12)
            EscribirFichero(NombreFichAsientos, Linea)

            Linea = "H"
            Linea = Linea + "V" + PonerEspacios(Format(Fila("IDFaVenta"), "00000"), 5, "D")
            Linea = Linea + Format(CDate(Fila("Fecha")), "ddMM")
            Linea = Linea + PonerEspacios(Fila("CCVentas").ToString(), 12, "I")
            Linea = Linea + PonerEspacios(Replace(Format(Fila("BaseImponible"), "0.00"), ".", ","), 13, "I")
            Linea = Linea + PonerEspacios("FV: " + Fila("NumOficial").ToString() + " " + Fila("Cliente").ToString(), 40, "D")
            Linea = Linea + "N"
            Linea = Linea + "EUR"
            Linea = Linea + PonerEspacios(Fila("CCCliente").ToString(), 12, "I")
            EscribirFichero(NombreFichAsientos, Linea)
            ' CDbl throws on a null VAT value. The catch then sets ErrorEscritura after the first
            ' two lines have already been appended.
            If CDbl(Fila("IVA €")) <> 0 Then
                Linea = "H"
                Linea = Linea + "V" + PonerEspacios(Format(Fila("IDFaVenta"), "00000"), 5, "D")
                Linea = Linea + Format(CDate(Fila("Fecha")), "ddMM")
                Linea = Linea + PonerEspacios(Fila("CCIVAVenta").ToString(), 12, "I")
                Linea = Linea + PonerEspacios(Replace(Format(Fila("IVA €"), "0.00"), ".", ","), 13, "I")
                Linea = Linea + PonerEspacios("FV: " + Fila("NumOficial").ToString() + " " + Fila("Cliente").ToString(), 40, "D")
                Linea = Linea + "N"
                Linea = Linea + "EUR"
                Linea = Linea + PonerEspacios(Fila("CCCliente").ToString(), 12, "I")
                EscribirFichero(NombreFichAsientos, Linea)

            End If

        Catch ex As Exception
            ErrorEscritura = True
            MessageBox.Show(ex.Message, "escribirFicheroASI", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region



#Region "Escribir Fichero"
    ''' <summary>
    ''' Opens the file in append mode for each line and closes it again, so no handle is held
    ''' between records. ASCII encoding writes every non-ASCII character, such as ñ, accented
    ''' letters or €, as a question mark.
    ''' </summary>
    Private Sub EscribirFichero(ByVal Fichero As String, ByVal Texto As String)
        Try
            Dim fitxer As New System.IO.StreamWriter(Fichero, True, System.Text.Encoding.ASCII)
            fitxer.WriteLine(Texto)
            fitxer.Close()
        Catch ex As Exception
            ErrorEscritura = True
            MessageBox.Show(ex.Message, "EscribirFichero", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

#Region "Cambio de estado de la factura"
    ''' <summary>
    ''' Marks every invoice passed in as posted, after the files are written, unless building or
    ''' writing a record failed. A failed update stops the loop and leaves later invoices unmarked.
    ''' </summary>
    Private Sub cambioEstado(ByVal dtFilasSel As DataTable)
        Dim indx As Integer
        Try
            For Each fila As DataRow In dtFilasSel.Rows
                ' CInt needs a numeric id; a null or non-numeric value throws and goes to the
                ' catch below.
                indx = CInt(fila("idFaVenta"))
                objFichas.EjecutarSQL("UPDATE FaVenta set Contabilizado=1 WHERE idFaVenta=" & indx)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cambioEstado", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

End Class
