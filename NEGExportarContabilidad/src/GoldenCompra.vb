' Exports the selected purchase invoices to fixed-width text files for an external accounting
' program, then flags them as posted in the database. ComprobarDtFilasSeleccionadas validates the
' rows beforehand and returns the problems as messages. ExportarAGolden stores the company name,
' resolves the output folder through comprobarRuta, checks the IRPF and VAT account setup, and
' hands over to crearFicheros. crearFicheros builds the file paths, asks before replacing existing
' files, writes supplier account records, then one invoice record and one set of journal lines per
' invoice. The writers share the Linea buffer, the file path fields and the ErrorEscritura flag,
' and NomEmp must be set before the paths are built.
Imports System
Imports System.Data
Imports NEGGeneral.General
Imports NEGFichas
Imports System.Text
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.IO.Directory
Imports System.Windows.Forms


Public Class GoldenCompra
    ''' <summary>
    ''' Every query and statement in the class goes through this object with the tipoAcceso.usu
    ''' access mode.
    ''' </summary>
    Private NegocioFichas As New NEGFichas.General

    ''' <summary>
    ''' Set by ExportarAGolden and placed after an "I" prefix in each output file name, so a company
    ''' name "X1" gives files such as "IX1.CUE" and "IX1.ASI".
    ''' </summary>
    Private NomEmp As String
    ''' <summary>
    ''' Reset to 1 at the start of each export and increased by one after each invoice's records are
    ''' written.
    ''' </summary>
    Private NumAsiento As Long
    ''' <summary>
    ''' Increased after each invoice record is appended to the .FAC file.
    ''' </summary>
    Private NumLinea As Long
    'Creamos las rutas
    Private FichAsiento As Integer
    ''' <summary>
    ''' These hold numbers taken from FreeFile. The records themselves are written by path through
    ''' EscribirFichero, which opens a StreamWriter on each call.
    ''' </summary>
    Private FichCuentas As Integer
    Private FichApunte As Integer
    Private FichIVA As Integer
    Private FichError As Integer
    ''' <summary>
    ''' Full paths set in crearFicheros and read by the writer methods. They stay empty until
    ''' crearFicheros runs.
    ''' </summary>
    Private NombreFichCuenta As String
    Private NombreFichApunte As String
    Private NombreFichIVA As String
    Private NombreFichError As String

    Private NombreFichAsientos As String
    ''' <summary>
    ''' Cleared in crearFicheros and set to True by any writer whose Try block fails. crearFicheros
    ''' reads it at the end to decide whether the invoices get flagged as posted.
    ''' </summary>
    Private ErrorEscritura As Boolean
    ''' <summary>
    ''' Shared line buffer. Each writer starts a record by assigning its first field and then
    ''' appends the rest, so a new record never carries over text from an earlier one.
    ''' </summary>
    Private Linea As String


    ''' <summary>
    ''' Returns a one-column table of messages, one row per problem found; an empty table means
    ''' every row passed. A row without NumOficial gets only that message, because the other
    ''' messages quote that number. Any other row gets one message for each required column that is
    ''' empty, so a single invoice can add several rows. After those checks it queries the invoice's
    ''' lines grouped by VAT rate.
    ''' </summary>
    Public Function ComprobarDtFilasSeleccionadas(ByVal dt As DataTable) As DataTable

        Dim DtSinExportar As New DataTable
        Dim DrTotFacturas As DataRow
        Dim DtTotFacturas As DataTable
        Dim IndiceFacturas As Integer
        Dim i As Integer
        Dim ii As Integer
        DtSinExportar.Rows.Clear()
        ' With a single column, Rows.Add with one string fills the "Error" field.
        DtSinExportar.Columns.Add("Error", GetType(String))

        'Comprobamos los datos de las facturas
        If dt.Rows.Count > 0 Then

            For i = 0 To dt.Rows.Count - 1
                DrTotFacturas = dt.Rows(i)

                'Comprobamos los datos de la factura
                If DrTotFacturas.Item("NumOficial").ToString = "" Then
                    DtSinExportar.Rows.Add("No tiene numero oficial. Revise la factura de compra cuyo identificador es " & DrTotFacturas.Item("idFaCompra").ToString & ".")
                Else
                    If DrTotFacturas.Item("Fecha").ToString = "" Then
                        DtSinExportar.Rows.Add("La factura no tiene asignada fecha. Revise los datos de la factura: " & DrTotFacturas.Item("NumOficial").ToString & ".")
                    End If
                    If DrTotFacturas.Item("Proveedor").ToString = "" Then
                        DtSinExportar.Rows.Add("El nombre del proveedor esta vacío. Revise los datos del proveedor de la factura: " & DrTotFacturas.Item("NumOficial").ToString & ".")
                    End If
                    If DrTotFacturas.Item("Iva €").ToString = "" Then
                        DtSinExportar.Rows.Add("El IVA en Euros esta vacío. Revise los datos de la factura: " & DrTotFacturas.Item("NumOficial").ToString & ".")
                    End If
                    If DrTotFacturas.Item("Total Factura").ToString = "" Then
                        DtSinExportar.Rows.Add("El total esta vacío. Revise los datos de la factura: " & DrTotFacturas.Item("NumOficial").ToString & ".")
                    End If
                    If DrTotFacturas.Item("CIF").ToString = "" Then
                        DtSinExportar.Rows.Add("El NIF del destinatario esta vacío. Revise los datos del proveedor de la factura: " & DrTotFacturas.Item("NumOficial").ToString & ".")
                    End If
                    If DrTotFacturas.Item("CCCompras").ToString = "" Then
                        DtSinExportar.Rows.Add("La cuenta contable de compras esta vacía. Revise los datos del proveedor de la factura: " & DrTotFacturas.Item("NumOficial").ToString & ".")
                    End If
                    If DrTotFacturas.Item("CCProveedor").ToString = "" Then
                        DtSinExportar.Rows.Add("La cuenta contable del proveedor esta vacía. Revise los datos del proveedor de la factura: " & DrTotFacturas.Item("NumOficial").ToString & ".")
                    End If
                    'Comprobamos los datos de las distintas líneas de cada factura 
                    DtTotFacturas = NegocioFichas.EjecutarSelect("SELECT SUM(FaCompraLin.SubTotal) AS BI, TipIva.ValorReal AS TipoIva, SUM(FaCompraLin.IVAEuros) AS IvaEuros " & _
                                                             "FROM FaCompraLin LEFT OUTER JOIN " & _
                                                             "TipIva ON FaCompraLin.idTipIva = TipIva.idTipIva " & _
                                                             "GROUP BY TipIva.ValorReal, FaCompraLin.idFaCompra " & _
                                                             "HAVING (FaCompraLin.idFaCompra =" + dt.Rows(i).Item("IDFaCompra").ToString + " AND (SUM(FaCompraLin.SubTotal) <> 0))", tipoAcceso.usu)
                    'Comprobamos los datos si hay distintos tipos de iva
                    If DtTotFacturas.Rows.Count > 1 Then
                        ' The per-group checks run only when the invoice has more than one rate
                        ' group. An invoice whose lines all share one rate skips them.
                        For ii = 0 To DtTotFacturas.Rows.Count - 1
                            If DtTotFacturas.Rows(ii).Item("BI").ToString = "" Then
                                DtSinExportar.Rows.Add("La base imponible de la factura esta vacía. Revise los datos de la factura: " & DrTotFacturas.Item("NumOficial").ToString & ".")
                            End If
                            If DtTotFacturas.Rows(ii).Item("TipoIva").ToString = "" Then
                                DtSinExportar.Rows.Add("El tipo de IVA de la factura esta vacío. Revise los datos de la factura: " & DrTotFacturas.Item("NumOficial").ToString & ".")
                            End If
                        Next

                    End If
                End If
            Next
        End If

        Return DtSinExportar

    End Function


    ''' <summary>
    ''' DTFacturas must carry the columns read by the writers, for example NumOficial, Fecha,
    ''' CCProveedor, CCCompras, CCIVACompra, IRPFEur, BaseImponible and idTipIva. Control passes
    ''' through comprobarRuta and comprobarCCGenericas before crearFicheros writes anything.
    ''' </summary>
    Public Sub ExportarAGolden(ByRef DTFacturas As DataTable, ByVal NombreEmpresa As String)

        Dim DrTotFacturas As DataRow
        Dim bComprobarExportacion As Boolean
        Dim i As Integer

        ' This has to happen before crearFicheros, because every output file name is built from
        ' NomEmp.
        NomEmp = NombreEmpresa

        Dim strRuta As String, bCCGenericas As Boolean

        'Comprobamos la ruta.
        '-------------------
        strRuta = comprobarRuta()

        'Comprobamos CC genericas
        bCCGenericas = comprobarCCGenericas()
        'Creamos los ficheros o los limpiamos si ya existen
        '--------------------------------------------------
        crearFicheros(strRuta, DTFacturas)

    End Sub

    ''' <summary>
    ''' Returns the export folder without a trailing backslash. It uses DirRutaConta from the first
    ''' EmpContabilidad row if set. Otherwise it uses DirRutaConta from cfgEmpresa and copies it
    ''' into EmpContabilidad, so later exports find it in the first branch. If neither table has a
    ''' path, it falls back to a fixed folder and tells the user.
    ''' </summary>
    Private Function comprobarRuta()
        Try
            Dim dtOpcExpGen As DataTable
            dtOpcExpGen = New DataTable

            Dim strRuta As String
            Dim idEmpContabilidad As Integer
            Dim dt As DataTable
            Dim idEmpresa As Integer
            Dim idEmpContabilidadNuevo As Integer
            Dim dt1 As DataTable

            dtOpcExpGen = NegocioFichas.EjecutarSelect("SELECT * FROM EmpContabilidad ", tipoAcceso.usu)
            If dtOpcExpGen.Rows.Count > 0 Then
                idEmpContabilidad = dtOpcExpGen.Rows(0).Item("idEmpContabilidad")
                If dtOpcExpGen.Rows(0).Item("DirRutaConta").ToString <> "" Then
                    strRuta = dtOpcExpGen.Rows(0).Item("DirRutaConta").ToString
                    ' crearFicheros adds a backslash before each file name, so a trailing one is
                    ' dropped here. For example, "D:\Conta\" becomes "D:\Conta", which later gives
                    ' "D:\Conta\IX1.CUE".
                    If Right(strRuta, 1) = "\" Then
                        strRuta = Left(strRuta, strRuta.Length - 1)
                    End If
                Else
                    dt = New DataTable
                    dt = NegocioFichas.EjecutarSelect("SELECT " + _
                                                  "DirRutaConta FROM cfgEmpresa ", tipoAcceso.usu)
                    If dt.Rows.Count > 0 Then
                        If dt.Rows(0).Item("DirRutaConta").ToString <> "" Then
                            strRuta = dt.Rows(0).Item("DirRutaConta").ToString
                            If Right(strRuta, 1) = "\" Then
                                strRuta = Left(strRuta, strRuta.Length - 1)
                            End If

                            idEmpContabilidadNuevo = NegocioFichas.CalcularIdMaximo("EmpContabilidad", tipoAcceso.usu)
                            dt1 = New DataTable
                            dt1 = NegocioFichas.EjecutarSelect("SELECT * FROM Empresa", tipoAcceso.usu)
                            ' If the Empresa table has no rows, a default company with id 0 is
                            ' inserted and used.
                            If dt1.Rows.Count > 0 Then
                                idEmpresa = dt1.Rows(0).Item("idEmpresa")
                            Else
                                NegocioFichas.EjecutarSQL("INSERT INTO Empresa (idEmpresa, Nombre, RazonSocial) VALUES (0, 'EMPRESA POR DEFECTO', 'EMPRESA POR DEFECTO') ", tipoAcceso.usu)
                                idEmpresa = 0
                            End If

                            ' Here EmpContabilidad already has a row, so the cfgEmpresa path is
                            ' written into that existing row. Single quotes are doubled so the
                            ' path stays a valid SQL literal.
                            NegocioFichas.EjecutarSQL("UPDATE EmpContabilidad SET DirRutaConta='" + Replace(strRuta, "'", "''") + "' WHERE idEmpContabilidad=" + CStr(idEmpContabilidad), tipoAcceso.usu)

                        Else
                            strRuta = "C:\CONTABILIDAD"
                            MessageBox.Show("No tiene definida en Empresa -- Contabilidad la ruta para exportar a contabilidad. Por defecto se guardaran los ficheros en C:\CONTABILIDAD", "Exportar a Golden", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
                        End If
                    Else
                        strRuta = "C:\CONTABILIDAD"
                        MessageBox.Show("No tiene definida en Empresa -- Contabilidad la ruta para exportar a contabilidad. Por defecto se guardaran los ficheros en C:\CONTABILIDAD", "Exportar a Golden", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
                    End If
                End If

            Else

                dt = New DataTable
                dt = NegocioFichas.EjecutarSelect("SELECT " + _
                                              "DirRutaConta FROM cfgEmpresa ", tipoAcceso.usu)
                If dt.Rows.Count > 0 Then
                    If dt.Rows(0).Item("DirRutaConta").ToString <> "" Then
                        strRuta = dt.Rows(0).Item("DirRutaConta").ToString
                        If Right(strRuta, 1) = "\" Then
                            strRuta = Left(strRuta, strRuta.Length - 1)
                        End If

                        ' EmpContabilidad has no rows in this branch, so a new row id is taken
                        ' from CalcularIdMaximo for the insert below.
                        idEmpContabilidadNuevo = NegocioFichas.CalcularIdMaximo("EmpContabilidad", tipoAcceso.usu)
                        dt1 = New DataTable
                        dt1 = NegocioFichas.EjecutarSelect("SELECT * FROM Empresa", tipoAcceso.usu)
                        If dt1.Rows.Count > 0 Then
                            idEmpresa = dt1.Rows(0).Item("idEmpresa")
                        Else
                            NegocioFichas.EjecutarSQL("INSERT INTO Empresa (idEmpresa, Nombre, RazonSocial) VALUES (0, 'EMPRESA POR DEFECTO', 'EMPRESA POR DEFECTO') ", tipoAcceso.usu)
                            idEmpresa = 0
                        End If

                        ' Creates the first EmpContabilidad row, linked to the company id found or
                        ' created above and holding the cfgEmpresa path.
                        NegocioFichas.EjecutarSQL("INSERT INTO EmpContabilidad (idEmpContabilidad, idEmpresa, DirRutaConta) VALUES (" + CStr(idEmpContabilidadNuevo) + ", " + CStr(idEmpresa) + ", '" + Replace(strRuta, "'", "''") + "' ) ", tipoAcceso.usu)
                    Else
                        strRuta = "C:\CONTABILIDAD"
                        MessageBox.Show("No tiene definida en Empresa -- Contabilidad la ruta para exportar a contabilidad. Por defecto se guardaran los ficheros en C:\CONTABILIDAD", "Exportar a Golden", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
                    End If
                Else
                    strRuta = "C:\CONTABILIDAD"
                    MessageBox.Show("No tiene definida en Empresa -- Contabilidad la ruta para exportar a contabilidad. Por defecto se guardaran los ficheros en C:\CONTABILIDAD", "Exportar a Golden", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
                End If
            End If
            Return strRuta
        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarRuta", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
            ' Unlike the other branches, this fallback keeps its trailing backslash.
            Return "C:\CONTABILIDAD\"
        End Try
    End Function

    ''' <summary>
    ''' Returns True only when TipIRPF and TipIva both have rows and every row has its purchase
    ''' account column filled. An empty table counts as one problem. Each row with an empty account
    ''' column counts as another. When any problem is counted, a single message is shown and the
    ''' result is False. An exception is reported and also gives False.
    ''' </summary>
    Private Function comprobarCCGenericas()
        Try
            Dim dt As New DataTable
            Dim dt1 As New DataTable
            Dim ErrorTipoIRPF As Integer = 0
            Dim DescErrorTipoIRPF As String = ""
            Dim i As Integer
            Dim ii As Integer

            ' The TipIRPF rows are checked for an empty CCCOMPRA column.
            dt = NegocioFichas.EjecutarSelect("SELECT * FROM TipIRPF", tipoAcceso.usu)
            If dt.Rows.Count > 0 Then
                For i = 0 To dt.Rows.Count - 1
                    If dt.Rows(i).Item("CCCOMPRA").ToString = "" Then
                        DescErrorTipoIRPF = " · El tipo de IRPF: " & dt.Rows(i).Item("destipIRPF").ToString & " no tiene definida la CCCompraIRPF." & vbCrLf
                        ErrorTipoIRPF = ErrorTipoIRPF + 1
                    End If
                Next
            Else
                DescErrorTipoIRPF = " · No tiene definido ningun tipo de IRPF. Ha de existir al menos el tipo 'NO DEFINIDO'."
                ErrorTipoIRPF = ErrorTipoIRPF + 1
            End If

            ' The TipIva rows are checked the same way, on the CCIVACOMPRA column.
            dt1 = NegocioFichas.EjecutarSelect("SELECT * FROM TipIva", tipoAcceso.usu)
            If dt1.Rows.Count > 0 Then
                For ii = 0 To dt1.Rows.Count - 1
                    If dt1.Rows(ii).Item("CCIVACOMPRA").ToString = "" Then
                        DescErrorTipoIRPF = " · El tipo de IRPF: " & dt1.Rows(ii).Item("desTipIVA").ToString & " no tiene definida la CCCompraIRPF." & vbCrLf
                        ErrorTipoIRPF = ErrorTipoIRPF + 1
                    End If
                Next
            Else
                DescErrorTipoIRPF = " · No tiene definido ningun tipo de IVA. Ha de existir al menos el tipo 'NO DEFINIDO'."
                ErrorTipoIRPF = ErrorTipoIRPF + 1
            End If

            If ErrorTipoIRPF > 0 Then
                MessageBox.Show("Se han encontrado las siguientes incidencias: " & vbCrLf & DescErrorTipoIRPF & "Solucione las incidencia y vuelva a exportar.", "Exportación Contabilidad - Operación Cancelada")
                Return False
            Else
                Return True
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarCCGenericas", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Makes sure the folder exists and builds the paths, then asks about any files that already
    ''' exist. It then writes the account records in one pass over the invoices and the invoice and
    ''' journal records in a second pass. The pass order makes all .CUE lines come before the other
    ''' records of this run.
    ''' </summary>
    Private Sub crearFicheros(ByVal strRuta As String, ByVal DTFacturas As DataTable)
        Dim DrTotFacturas As DataRow
        'si no existe la crearemos, si existe no es necesario crearla
        If Dir(strRuta, FileAttribute.Directory) = "" Then MkDir(strRuta)

        ' Each path is the folder, a backslash, and either "I" plus the company name with a fixed
        ' extension or the fixed error file name.
        FichCuentas = FreeFile()
        NombreFichCuenta = strRuta & "\I" & NomEmp & ".CUE"

        FichApunte = FreeFile()
        NombreFichApunte = strRuta & "\I" & NomEmp & ".FAC"

        FichIVA = FreeFile()
        NombreFichIVA = strRuta & "\I" & NomEmp & ".VEN"

        FichError = FreeFile()
        NombreFichError = strRuta & "\Err_VisualConta.dat"

        FichAsiento = FreeFile()
        NombreFichAsientos = strRuta & "\I" & NomEmp & ".ASI"

        'Comprobamos si los Ficheros existen y dependiendo de lo que nos digan, los sobreescribimos o no.
        If ComprobarSiExiste(NombreFichCuenta) Then Exit Sub
        If ComprobarSiExiste(NombreFichApunte) Then Exit Sub
        If ComprobarSiExiste(NombreFichIVA) Then Exit Sub
        If ComprobarSiExiste(NombreFichError) Then Exit Sub
        If ComprobarSiExiste(NombreFichAsientos) Then Exit Sub

        NumAsiento = 1
        ErrorEscritura = False

        Dim bComprobarExportacion As Boolean
        Dim i As Integer
        Dim ii As Integer

        ' An account record is written only when comprobarCuenta reports the CIF and account pair
        ' as new. It records each pair as it goes, so two invoices from the same supplier in one
        ' run produce one .CUE line. A pair sent in an earlier export produces none.
        For i = 0 To DTFacturas.Rows.Count - 1
            bComprobarExportacion = comprobarCuenta(DTFacturas.Rows(i))
            If bComprobarExportacion = True Then
                'grabamos el registro de las cuentas contables
                EscribirFicheroCUE(DTFacturas.Rows(i))
            End If
        Next

        ' For each invoice in table order, the .FAC record is written first and then its journal
        ' lines in the .ASI file.
        For ii = 0 To DTFacturas.Rows.Count - 1
            'Grabamos el registro de la factura
            EscribirFicheroFAC(DTFacturas.Rows(ii))

            'Grabamos el registro del asiento
            escribirFicheroASI(DTFacturas.Rows(ii))
            NumAsiento = NumAsiento + 1
        Next

        ' Every row passed in is marked as posted unless building or writing a record failed. The
        ' writers report their errors in message boxes and do not stop this loop.
        If Not ErrorEscritura Then cambioEstado(DTFacturas)
    End Sub

    ''' <summary>
    ''' Returns True only when the file exists and the user answers No, which tells crearFicheros to
    ''' stop. A missing file, a Yes answer after deletion, or an exception gives False, so the
    ''' export continues.
    ''' </summary>
    Private Function ComprobarSiExiste(ByVal Fichero As String) As Boolean
        'Si ya existe, preguntaremos al usuario y sobreescribiremos, o no.
        '-----------------------------------------------------------------
        Try
            If My.Computer.FileSystem.FileExists(Fichero) Then
                ' On Yes the file is deleted, so the appended lines start a new file. On No the
                ' export stops.
                If MessageBox.Show("Existen datos sin importar desde VisualConta" & vbCrLf & "¿Desea sobreescribir el fichero " & My.Computer.FileSystem.GetName(Fichero) & "?" & vbCrLf & " · Sí, deberá incorporar los datos de este fichero a mano en VisualConta." & vbCrLf & " · No, para detener la importación.", "Aviso Importación VisualConta", System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                    'Primero borramos el fichero.
                    My.Computer.FileSystem.DeleteFile(Fichero)
                    Return False
                Else
                    Return True
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ComprobarSiExiste", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
        End Try
    End Function


    ''' <summary>
    ''' Fits a text to an exact width for the fixed-width records. A longer text keeps its leftmost
    ''' characters, so "ABCDEFG" at width 4 becomes "ABCD". With "I" the spaces go before the text,
    ''' so PonerEspacios("4000", 12, "I") gives 8 spaces then "4000". With "D" they go after it. Any
    ''' other value for Donde returns Nothing, which concatenates as an empty string.
    ''' </summary>
    Private Function PonerEspacios(ByVal texto As String, ByVal NumeroEspacios As Integer, Optional ByVal Donde As String = "I") As String
        '*************************************************************************************
        ' Inserta espacios al texto para que llegue a la longitud especificada
        'ENTRADAS: 
        '   texto           : texto al que se van a añadir espacios
        '   NumeroEspacios  : Logintud que tendra el texto al final
        '   Donde           : Alinear el texto a la Izq(I) o Derecha(D)
        'SALIDAS: 
        '*************************************************************************************
        Try
            Dim LongTexto As Integer
            Dim NumEspacios As Integer

            LongTexto = Len(texto)

            If LongTexto > NumeroEspacios Then
                Return Left(texto, NumeroEspacios)

            Else
                Select Case Donde
                    Case "I"
                        Return Space(NumeroEspacios - LongTexto) & texto

                    Case "D"
                        Return texto & Space(NumeroEspacios - LongTexto)
                    Case Else

                End Select
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "PonerEspacios", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
        End Try
    End Function


    ''' <summary>
    ''' Returns True when the supplier's CIF and account pair still has to be exported, and False
    ''' when ContabilidadCuentas already holds it. The table serves as a record across exports of
    ''' which accounts were already sent. A new pair is inserted at once under an id from
    ''' CalcularIdMaximo. An exception returns True, so the account record is still written.
    ''' </summary>
    Private Function comprobarCuenta(ByVal Fila As DataRow)
        Try
            Dim CifProveedor As String
            Dim CCProveedor As String
            Dim Dt As New DataTable
            Dim DT1 As New DataTable

            Dim idCuenta As Integer
            Dim devolver As Boolean

            CifProveedor = Fila.Item("Cif").ToString
            CCProveedor = Fila.Item("CCProveedor").ToString

            ' Looks up the table name in sysobjects to find out whether ContabilidadCuentas
            ' exists.
            Dt = NegocioFichas.EjecutarSelect("SELECT * FROM SysObjects WHERE name='ContabilidadCuentas'", tipoAcceso.usu)
            If Dt.Rows.Count > 0 Then
                DT1 = NegocioFichas.EjecutarSelect("SELECT * FROM ContabilidadCuentas WHERE CIF='" + Replace(CifProveedor, "'", "''") + "' AND CC='" + Replace(CCProveedor, "'", "''") + "'", tipoAcceso.usu)
                If DT1.Rows.Count > 0 Then
                    devolver = False
                Else
                    devolver = True

                    idCuenta = NegocioFichas.CalcularIdMaximo("ContabilidadCuentas", tipoAcceso.usu)
                    NegocioFichas.EjecutarSelect("INSERT INTO ContabilidadCuentas (idContabilidadCuentas, CIF, CC) VALUES(" & idCuenta & ", '" & Replace(CifProveedor, "'", "''") & "', '" & Replace(CCProveedor, "'", "''") & "') ", tipoAcceso.usu)
                End If
            Else
                ' When the table is missing, it is created and the first pair is stored, so every
                ' pair counts as new in the first export.
                devolver = True
                NegocioFichas.EjecutarSelect("CREATE TABLE [dbo].[ContabilidadCuentas] (  " & vbTab & _
                                         "[idContabilidadCuentas] [int] NOT NULL ,  " & vbTab & _
                                         "[CIF] [nvarchar] (50) COLLATE Modern_Spanish_CI_AS NULL , " & vbTab & _
                                         "[CC] [nvarchar] (20) COLLATE Modern_Spanish_CI_AS NULL " & _
                                         ") ON [PRIMARY] ", tipoAcceso.usu)

                idCuenta = NegocioFichas.CalcularIdMaximo("ContabilidadCuentas", tipoAcceso.usu)
                NegocioFichas.EjecutarSelect("INSERT INTO ContabilidadCuentas (idContabilidadCuentas, CIF, CC) VALUES(" & idCuenta & ", '" & Replace(CifProveedor, "'", "''") & "', '" & Replace(CCProveedor, "'", "''") & "') ", tipoAcceso.usu)

            End If
            Return devolver

        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarCuenta", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
            Return True
        End Try
    End Function

    ''' <summary>
    ''' Builds one supplier account line. The fields are the account (12, spaces before), name (40,
    ''' spaces after), a literal "S", CIF (14, spaces before), address (50), postal code (5) and
    ''' town (40), 162 characters in total. A failure sets ErrorEscritura and writes nothing for
    ''' this row.
    ''' </summary>
    Private Sub EscribirFicheroCUE(ByVal Fila As DataRow)
        Try
            Linea = ""

            If IsDBNull(Fila.Item("CCProveedor")) Then
                Linea = PonerEspacios("", 12, "I")
            Else
                Linea = Linea & PonerEspacios(Fila.Item("CCProveedor").ToString, 12, "I")
            End If

            Linea = Linea & PonerEspacios(Fila.Item("Proveedor").ToString, 40, "D")
            Linea = Linea & "S"
            Linea = Linea & PonerEspacios(Fila.Item("CIF").ToString, 14, "I")
            Linea = Linea & PonerEspacios(Fila.Item("Domicilio").ToString, 50, "D")
            Linea = Linea & PonerEspacios(Fila.Item("CP").ToString, 5, "D")
            Linea = Linea & PonerEspacios(Fila.Item("Poblacion").ToString, 40, "D")

            EscribirFichero(NombreFichCuenta, Linea)
        Catch ex As Exception
            ErrorEscritura = True
            MessageBox.Show(ex.Message, "EscribirFicheroCUE", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Builds one invoice line: a header, then exactly five VAT blocks, then the IRPF amount and
    ''' the ValorReal column. The whole line is written only at the end, so a failure part-way
    ''' writes no .FAC line for the invoice and sets ErrorEscritura. TMPGolden may already have been
    ''' changed by then.
    ''' </summary>
    Private Sub EscribirFicheroFAC(ByVal Fila As DataRow)
        Try

            Dim CCV As String

            ' ComprobarCCV has no Try block, so a query failure there lands in this method's Catch
            ' and sets ErrorEscritura.
            CCV = ComprobarCCV()

            ' The header fields are "R", the official number (13), "C" plus the 5-digit invoice
            ' id, the date as ddMM and again as ddMMyy, the supplier account (12), name (40), CIF
            ' (14), "N" and "EUR".
            Linea = "R"
            Linea = Linea & PonerEspacios(Fila.Item("NumOficial").ToString, 13, "I")
            ' Format pads the id to five digits, so 42 becomes "00042". An id of 123456 formats as
            ' "123456", and PonerEspacios cuts it to "12345".
            Linea = Linea & "C" & PonerEspacios(Format(Fila.Item("IDFaCompra"), "00000"), 5, "D")
            Linea = Linea & Format(CType(Fila.Item("Fecha"), DateTime), "ddMM")
            Linea = Linea & Format(CType(Fila.Item("Fecha"), DateTime), "ddMMyy")
            Linea = Linea & PonerEspacios(Fila.Item("CCProveedor").ToString, 12, "I")
            Linea = Linea & PonerEspacios(Fila.Item("Proveedor").ToString, 40, "I")
            Linea = Linea & PonerEspacios(Fila.Item("CIF").ToString, 14, "D")
            Linea = Linea & "N"
            Linea = Linea & "EUR"


            Dim DtTotFacturas As New DataTable
            ' Only the invoice's lines with a nonzero SubTotal are loaded, each with its VAT type
            ' and rate.
            DtTotFacturas = NegocioFichas.EjecutarSelect("SELECT FaCompraLin.SubTotal, " & _
                                                     "FaCompraLin.idTipIVA, " & _
                                                     "TipIva.ValorReal, " & _
                                                     "FaCompraLin.IVAEuros, " & _
                                                     "FaCompraLin.Total " & _
                                                     "FROM FaCompraLin LEFT OUTER JOIN " & _
                                                     "TipIva ON FaCompraLin.idTipIva = TipIva.idTipIva " & _
                                                     "WHERE (FaCompraLin.idFaCompra =" + Fila.Item("IDFaCompra").ToString + ") AND (FaCompraLin.SubTotal <> 0)", tipoAcceso.usu)

            If DtTotFacturas.Rows.Count > 0 Then
                Dim ii As Integer
                Dim DtTMPGolden As DataTable
                For ii = 0 To DtTotFacturas.Rows.Count - 1
                    DtTMPGolden = New DataTable()
                    ' TMPGolden is a scratch table shared by all invoices. It is created on first
                    ' use if sysobjects does not list it.
                    DtTMPGolden = NegocioFichas.EjecutarSelect("SELECT     * FROM sysobjects WHERE name = 'TMPGolden' ", tipoAcceso.usu)
                    If DtTMPGolden.Rows.Count < 1 Then
                        NegocioFichas.EjecutarSQL("CREATE TABLE [dbo].[TMPGolden] ( " + _
                                              "[idTMPGolden] [int] NOT NULL , " + _
                                              "[STCD] [float] NOT NULL , " + _
                                              "[idTipIVA] [int] NULL, " + _
                                              "[ValorReal] [float] NULL , " + _
                                              "[IVAEuros] [float] NULL " + _
                                              " ) ON [PRIMARY]", tipoAcceso.usu)
                    End If
                    ' Emptied on the first line of each invoice, so the grouping below sees only
                    ' this invoice's rows.
                    If ii = 0 Then
                        NegocioFichas.EjecutarSQL("DELETE FROM TMPGolden ", tipoAcceso.usu)
                    End If
                    Dim ImporteBase As Double

                    ' Each line's base is taken as Total minus IVAEuros, not SubTotal. For
                    ' example, Total 121 and IVAEuros 21 store 100. The loop index becomes
                    ' idTMPGolden.
                    ImporteBase = CDbl(DtTotFacturas.Rows(ii).Item("total")) - CDbl(DtTotFacturas.Rows(ii).Item("ivaeuros"))
                    NegocioFichas.EjecutarSQL("INSERT INTO TMPGolden (idTMPGolden, STCD, idTipIva, ValorReal, IVAEuros) VALUES (" + _
                                          CStr(ii) + ", " + NegocioFichas.FormatoSql(ImporteBase.ToString()) + ", " + CStr(CInt(DtTotFacturas.Rows(ii).Item("idTipIVA"))) + ", " + NegocioFichas.FormatoSql(DtTotFacturas.Rows(ii).Item("valorreal").ToString) + ", " + NegocioFichas.FormatoSql(DtTotFacturas.Rows(ii).Item("ivaeuros").ToString) + ")", tipoAcceso.usu)
                Next
            Else
                ' An invoice without such lines starts from an empty table too.
                NegocioFichas.EjecutarSQL("DELETE FROM TMPGolden ", tipoAcceso.usu)
            End If


            Dim DtFacturasCab As New DataTable
            Dim idFacturaCab As Integer
            idFacturaCab = CInt(Fila.Item("IDFaCompra"))
            DtFacturasCab = NegocioFichas.EjecutarSelect("SELECT * FROM FaCompra WHERE idFaCompra=" & idFacturaCab, tipoAcceso.usu)
            Dim DescVar As Double
            If DtFacturasCab.Rows.Count > 0 Then
                If DtFacturasCab.Rows(0).Item("descPor").ToString <> "" Then
                    ' Turns the header discount percentage into a factor. For example, descPor 10
                    ' gives (100 - 10) / 100 = 0.9. A missing header row or an empty descPor gives
                    ' 1, which leaves bases unchanged.
                    DescVar = ((100 - CDbl(DtFacturasCab.Rows(0).Item("descPor"))) / 100)
                Else
                    DescVar = 1
                End If
            Else
                DescVar = 1
            End If

            Dim DtTotFacturasBI As DataTable
            ' Groups the scratch rows by VAT type and rate, multiplying the bases by the discount
            ' factor inside SQL while leaving IvaEuros unscaled. Groups whose undiscounted base
            ' sums to zero are dropped. Example: bases 100 and 50 at the same rate with factor 0.9
            ' give BI 135.
            DtTotFacturasBI = NegocioFichas.EjecutarSelect("SELECT SUM(TMPGolden.STCD*" + NegocioFichas.FormatoSql(DescVar.ToString) + ") AS BI, TMPGolden.idTipIva, TMPGolden.ValorReal AS TipoIva, SUM(TMPGolden.IVAEuros) AS IvaEuros FROM TMPGolden GROUP BY TMPGolden.ValorReal, TMPGolden.idTipIva  HAVING (SUM(TMPGolden.STCD) <> 0)", tipoAcceso.usu)
            'Tenemos que recorrar el DatTable para cada una de las posiciones que sean tipos de iva diferentes
            Dim jj As Integer
            Dim ImporteIva As Double
            Dim DtRecargo As DataTable
            ' The record always holds five VAT blocks. Real groups fill them in query order, the
            ' rest are filled with zeros, and groups past the fifth are not written.
            For jj = 1 To 5
                If jj <= DtTotFacturasBI.Rows.Count Then
                    ' The base goes in 13 characters with a comma as the decimal mark. For
                    ' example, 1234.5 becomes "1234,50" with 6 spaces before it.
                    Linea = Linea & PonerEspacios(Replace(Format(DtTotFacturasBI.Rows(jj - 1).Item("BI"), "0.00"), ".", ","), 13, "I")
                    ' A group with VAT type 0 takes the rate and VAT amount from the invoice
                    ' header instead, as long as the header has a nonzero type. Otherwise the
                    ' group's own rate and amount are used, as in the other branches.
                    If DtTotFacturasBI.Rows(jj - 1).Item("idTipIva") = 0 Then
                        DtRecargo = New DataTable
                        DtRecargo = NegocioFichas.EjecutarSelect("SELECT FaCompra.idTipIva, TipIVA.ValorReal as TipoIVA, IvaEuros FROM FaCompra LEFT OUTER JOIN TipIva ON FaCompra.idTipIva=TipIva.idTipIva WHERE FaCompra.idFacompra=" & CInt(Fila.Item("IDFaCompra")), tipoAcceso.usu)
                        If DtRecargo.Rows.Count > 0 Then
                            If Not IsDBNull(DtRecargo.Rows(0).Item("idTipIVA")) Then
                                If DtRecargo.Rows(0).Item("idTipIVA") <> 0 Then
                                    ' The rate is written with no padding in the "00.00" pattern,
                                    ' so 21 gives "21,00" and 4 gives "04,00". The amount that
                                    ' follows takes 14 characters.
                                    Linea = Linea & Replace(Format(DtRecargo.Rows(0).Item("TipoIVA"), "00.00"), ".", ",")
                                    Linea = Linea & PonerEspacios(Replace(Format(DtRecargo.Rows(0).Item("IvaEuros"), "00.00"), ".", ","), 14, "I")
                                Else
                                    Linea = Linea & Replace(Format(DtTotFacturasBI.Rows(jj - 1).Item("TipoIVA"), "00.00"), ".", ",")
                                    Linea = Linea & PonerEspacios(Replace(Format(DtTotFacturasBI.Rows(jj - 1).Item("IvaEuros"), "00.00"), ".", ","), 14, "I")
                                End If
                            Else
                                Linea = Linea & Replace(Format(DtTotFacturasBI.Rows(jj - 1).Item("TipoIVA"), "00.00"), ".", ",")
                                Linea = Linea & PonerEspacios(Replace(Format(DtTotFacturasBI.Rows(jj - 1).Item("IvaEuros"), "00.00"), ".", ","), 14, "I")
                            End If
                        Else
                            Linea = Linea & Replace(Format(DtTotFacturasBI.Rows(jj - 1).Item("TipoIVA"), "00.00"), ".", ",")
                            Linea = Linea & PonerEspacios(Replace(Format(DtTotFacturasBI.Rows(jj - 1).Item("IvaEuros"), "00.00"), ".", ","), 14, "I")
                        End If

                    Else
                        Linea = Linea & Replace(Format(DtTotFacturasBI.Rows(jj - 1).Item("TipoIVA"), "00.00"), ".", ",")
                        Linea = Linea & PonerEspacios(Replace(Format(DtTotFacturasBI.Rows(jj - 1).Item("IvaEuros"), "00.00"), ".", ","), 14, "I")
                    End If

                    ' The equivalence surcharge rate comes from the invoice row. The amount is
                    ' computed per block from that block's base, for example BI 100 at 5.2 gives
                    ' 5.2, written as "05,20".
                    Linea = Linea & Replace(Format(Fila.Item("RecargEquivPor"), "00.00"), ".", ",")

                    ImporteIva = CDbl(DtTotFacturasBI.Rows(jj - 1).Item("BI")) * CDbl(Fila.Item("RecargEquivPor")) / 100

                    Linea = Linea & PonerEspacios(Replace(Format(ImporteIva, "00.00"), ".", ","), 14, "I")

                    ' Each filled block ends with the literal "S" and "1".
                    Linea = Linea & "S"

                    Linea = Linea & "1"
                Else
                    'Si no tiene tipo iva ponemos 0
                    Linea = Linea & PonerEspacios(Replace(Format("0", "00.00"), ".", ","), 13, "I")
                    Linea = Linea & Replace(Format("0", "00.00"), ".", ",")
                    Linea = Linea & PonerEspacios(Replace(Format("0", "00.00"), ".", ","), 14, "I")
                    Linea = Linea & Replace(Format("0", "00.00"), ".", ",")
                    Linea = Linea & PonerEspacios(Replace(Format("0", "00.00"), ".", ","), 14, "I")
                    Linea = Linea & "S"
                    Linea = Linea & "1"
                End If
            Next
            ' IRPF is written in 14 characters, with a null value written as zero, and ValorReal
            ' in 6 characters.
            Linea = Linea & PonerEspacios(Replace(Format(If(IsDBNull(Fila.Item("IRPFEur")), 0, Fila.Item("IRPFEur")), "00.00"), ".", ","), 14, "I")
            Linea = Linea & PonerEspacios(Replace(Format(Fila.Item("ValorReal"), "00.00"), ".", ","), 6, "I")
            EscribirFichero(NombreFichApunte, Linea)

            NumLinea = NumLinea + 1
        Catch ex As Exception
            ErrorEscritura = True
            MessageBox.Show(ex.Message, "EscribirFicheroFAC", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the cccompras column from the first EmpContabilidad row when that table exists and
    ''' has rows. Otherwise it reads the first CfgEmpresa row. If the table it reads has no rows, it
    ''' returns the fixed account string.
    ''' </summary>
    Private Function ComprobarCCV() As String
        Dim dt As New DataTable
        Dim dt1 As New DataTable
        dt = NegocioFichas.EjecutarSelect("SELECT     * FROM sysobjects WHERE name = 'EMPCONTABILIDAD' ", tipoAcceso.usu)
        If dt.Rows.Count > 0 Then
            dt1 = NegocioFichas.EjecutarSelect("SELECT * FROM EmpContabilidad ", tipoAcceso.usu)
            If dt1.Rows.Count > 0 Then
                Return dt1.Rows(0).Item("cccompras").ToString()

            Else
                Return "60000001"
            End If
        Else
            dt1 = NegocioFichas.EjecutarSelect("SELECT * FROM CfgEmpresa ", tipoAcceso.usu)
            If dt1.Rows.Count > 0 Then
                Return dt1.Rows(0).Item("cccompras").ToString()

            Else
                Return "60000001"
            End If
        End If
    End Function


    ''' <summary>
    ''' Writes the journal lines for one invoice. First comes a line marked "H" on the supplier
    ''' account, then an optional "H" line on the IRPF account. Next is a "D" line on the purchases
    ''' account, followed by the VAT "D" lines. Each line is appended as soon as it is built, so a
    ''' failure part-way leaves the earlier lines in the file and sets ErrorEscritura.
    ''' </summary>
    Private Sub escribirFicheroASI(ByVal Fila As DataRow)
        Try
            ' Every line has the marker, "C" plus the 5-digit id, the date as ddMM, an account
            ' (12), an amount (13) and a 40-character description. Then come "N", "EUR" and a
            ' 12-character counter-account, which is blank on this first line.
            Linea = "H"
            Linea = Linea & "C" & PonerEspacios(Format(Fila.Item("idFaCompra"), "00000"), 5, "D")
            Linea = Linea & Format(CType(Fila.Item("Fecha"), DateTime), "ddMM")
            Linea = Linea & PonerEspacios(Fila.Item("CCProveedor").ToString, 12, "I")
            Dim ImporteBase As String
            If Fila.Item("IRPFEur").ToString <> "" Then
                ' The supplier line carries the total minus IRPF, for example Total 121 with IRPF
                ' 15 gives "106,00". An empty IRPFEur gives the full total.
                ImporteBase = PonerEspacios(Replace(Format((Fila.Item("Total Factura") - Fila.Item("IRPFEur")), "0.00"), ".", ","), 13, "I")
            Else
                ImporteBase = PonerEspacios(Replace(Format(Fila.Item("Total Factura"), "0.00"), ".", ","), 13, "I")
            End If
            Linea = Linea & ImporteBase
            Linea = Linea & PonerEspacios("FC: " & Fila.Item("NumOficial").ToString & " " & Fila.Item("Proveedor").ToString, 40, "D")
            Linea = Linea & "N"
            Linea = Linea & "EUR"
            Linea = Linea & Space(12)
            EscribirFichero(NombreFichAsientos, Linea)

            ' The IRPF line is added only when IRPFEur is present and not zero. It uses
            ' CCComprasIRPF as its account and the supplier account as its counter-account.
            If Fila.Item("IRPFEur").ToString <> "" AndAlso CDbl(Fila.Item("IRPFEur")) <> 0 Then
                Linea = "H"
                Linea = Linea & "C" & PonerEspacios(Format(Fila.Item("idFaCompra"), "00000"), 5, "D")
                Linea = Linea & Format(CType(Fila.Item("Fecha"), DateTime), "ddMM")
                Linea = Linea & PonerEspacios(Fila.Item("CCComprasIRPF").ToString, 12, "I")
                Linea = Linea & PonerEspacios(Replace(Format(Fila.Item("IRPFEur"), "0.00"), ".", ","), 13, "I")
                Linea = Linea & PonerEspacios("FC: " & Fila.Item("NumOficial").ToString & " " & Fila.Item("Proveedor").ToString, 40, "D")
                Linea = Linea & "N"
                Linea = Linea & "EUR"
                Linea = Linea & PonerEspacios(Fila.Item("CCProveedor").ToString, 12, "I")
                EscribirFichero(NombreFichAsientos, Linea)
            End If

            Linea = "D"
            Linea = Linea & "C" & PonerEspacios(Format(Fila.Item("idFaCompra"), "00000"), 5, "D")
            Linea = Linea & Format(CType(Fila.Item("Fecha"), DateTime), "ddMM")
            Linea = Linea & PonerEspacios(Fila.Item("CCCompras").ToString, 12, "I")
            ' The purchases line takes BaseImponible as given in the row, not the discounted bases
            ' computed for the .FAC record.
            Linea = Linea & PonerEspacios(Replace(Format(Fila.Item("BaseImponible"), "0.00"), ".", ","), 13, "I")
            Linea = Linea & PonerEspacios("FC: " & Fila.Item("NumOficial").ToString & " " & Fila.Item("Proveedor").ToString, 40, "D")
            Linea = Linea & "N"
            Linea = Linea & "EUR"
            Linea = Linea & PonerEspacios(Fila.Item("CCProveedor").ToString, 12, "I")
            EscribirFichero(NombreFichAsientos, Linea)


            ' A header VAT type of 0 means the VAT comes from the lines. IVA is summed per line
            ' VAT type, leaving out type 0, each with that type's CCIVACompra account. One line is
            ' written per nonzero sum, so lines at 21% and 10% give two VAT lines.
            If Fila.Item("idTipIva") = 0 Then
                Dim dt As New DataTable
                Dim i As Integer
                dt = NegocioFichas.EjecutarSelect("SELECT SUM(FaCompraLin.IvaEuros) AS IVAEUR, FaCompraLin.idTipIva, TipIva.CCIVACompra " & _
                                              "FROM FaCompraLin LEFT OUTER JOIN " & _
                                              "TipIva ON FaCompraLin.idTipIva = TipIva.idTipIva " & _
                                              "WHERE idFaCompra=" & Fila.Item("idFaCompra") & " " & _
                                              "GROUP BY FaCompraLin.idTipIva, TipIva.CCIVACompra, FaCompraLin.idFaCompra " & _
                                              "HAVING (FaCompraLin.idTipIva <> 0) AND (FaCompraLin.idFaCompra = " & CInt(Fila.Item("idFaCompra")) & ")", tipoAcceso.usu)
                If dt.Rows.Count > 0 Then
                    For i = 0 To dt.Rows.Count - 1
                        If CDbl(dt.Rows(i).Item("IVAEUR")) <> 0 Then
                            Linea = "D"
                            Linea = Linea & "C" & PonerEspacios(Format(Fila.Item("idFaCompra"), "00000"), 5, "D")
                            Linea = Linea & Format(CType(Fila.Item("Fecha"), DateTime), "ddMM")
                            Linea = Linea & PonerEspacios(dt.Rows(i).Item("CCIVACompra").ToString, 12, "I")
                            Linea = Linea & PonerEspacios(Replace(Format(dt.Rows(i).Item("IVAEUR"), "0.00"), ".", ","), 13, "I")
                            Linea = Linea & PonerEspacios("FC: " & Fila.Item("NumOficial").ToString & " " & Fila.Item("Proveedor").ToString, 40, "D")
                            Linea = Linea & "N"
                            Linea = Linea & "EUR"
                            Linea = Linea & PonerEspacios(Fila.Item("CCProveedor").ToString, 12, "I")
                            EscribirFichero(NombreFichAsientos, Linea)
                        End If
                    Next
                    Exit Sub
                End If
            Else
                ' With a single header VAT type, one VAT line uses the row's CCIVACompra and "IVA
                ' €" amount. It is left out when the amount is zero.
                If CDbl(Fila.Item("IVA €")) <> 0 Then
                    Linea = "D"
                    Linea = Linea & "C" & PonerEspacios(Format(Fila.Item("idFaCompra"), "00000"), 5, "D")
                    Linea = Linea & Format(CType(Fila.Item("Fecha"), DateTime), "ddMM")
                    Linea = Linea & PonerEspacios(Fila.Item("CCIVACompra").ToString, 12, "I")
                    Linea = Linea & PonerEspacios(Replace(Format(Fila.Item("IVA €"), "0.00"), ".", ","), 13, "I")
                    Linea = Linea & PonerEspacios("FC: " & Fila.Item("NumOficial").ToString & " " & Fila.Item("Proveedor").ToString, 40, "D")
                    Linea = Linea & "N"
                    Linea = Linea & "EUR"
                    Linea = Linea & PonerEspacios(Fila.Item("CCProveedor").ToString, 12, "I")
                    EscribirFichero(NombreFichAsientos, Linea)
                End If
            End If

        Catch ex As Exception
            ErrorEscritura = True
            MessageBox.Show(ex.Message, "escribirFicheroASI", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
        End Try
    End Sub


    ''' <summary>
    ''' Each call opens the file in append mode, writes one line and closes it, so lines land in the
    ''' file in call order. Files deleted by ComprobarSiExiste start fresh on the first call. The
    ''' ASCII encoding turns characters outside ASCII, such as "ñ" or accented letters, into "?".
    ''' </summary>
    Private Sub EscribirFichero(ByVal Fichero As String, ByVal Texto As String)
        Try
            Dim escribir As IO.StreamWriter = New IO.StreamWriter(Fichero, True, System.Text.Encoding.ASCII)

            ' Write a string to the file.
            escribir.WriteLine(Texto)
            escribir.Close()
        Catch ex As Exception
            ErrorEscritura = True
            MessageBox.Show(ex.Message, "EscribirFichero", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Sets Contabilizado to 1 for each row's idFaCompra, one UPDATE per row. An exception ends the
    ''' loop with the message shown, and rows updated before it stay updated.
    ''' </summary>
    Private Sub cambioEstado(ByVal dtFilasSel As DataTable)
        Dim idAsiento As Integer
        Dim dr As DataRow
        Try
            For Each dr In dtFilasSel.Rows
                idAsiento = dr.Item("idFaCompra")
                NegocioFichas.EjecutarSQL("UPDATE FaCompra set Contabilizado=1 WHERE idFaCompra=" + CStr(idAsiento), tipoAcceso.usu)
            Next
        Catch EX As Exception
            MessageBox.Show(EX.Message, "cambioEstado", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
        End Try
    End Sub

End Class
