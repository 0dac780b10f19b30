''' <summary>
''' Turns a table of purchase invoices into two fixed-width text files for an accounting import: a
''' journal file of entry records and a subaccount file of account records, both appended in the
''' configured export folder. ExportarAContaplus2009 resolves the folder and file names, then
''' handles each invoice row in turn. For each row it may first balance the withholding amount, then
''' calls the writers in a fixed order (supplier, purchases, VAT, withholding), all sharing one
''' entry number, and marks the invoice as posted when no file write failed. Every writer builds its
''' records in the shared Linea buffer through PonerEspacios and passes them to EscribirFichero,
''' which sets ErrorEscritura when a write fails. CuadrarAsientos has to run before
''' EscribirLineaIRPF, because the withholding record reads its amount only from the IRPFEur member.
''' </summary>
Public Class SPContaPlus2009Release07Compra
    ''' <summary>
    ''' Runs the configuration selects and the update that sets Contabilizado; the one-cent
    ''' withholding adjustment goes through NGSql instead.
    ''' </summary>
    Private NegFichas As New NEGFichas.General
    ''' <summary>
    ''' Holds the last UPDATE text built by ActualizarFactura.
    ''' </summary>
    Private cadenaSQL As String
    ''' <summary>
    ''' Export folder taken from CfgEmpresa.DirRutaConta, or "C:\" when no row or a null value is
    ''' found; both file names are built on it.
    ''' </summary>
    Private DirFicherosConta As String

    Private NGSql As New NEGGeneralAdvGrid.SQL
    ''' <summary>
    ''' Shared record buffer: each writer reassigns it at the start of a record and appends fields,
    ''' so a record must be written before the next one is started.
    ''' </summary>
    Private Linea As String
    Private FichAsiento As Integer
    Private FichApunte As Integer
    ''' <summary>
    ''' Journal file path: gets one record from each writer call, including the withholding writer.
    ''' </summary>
    Private NombreFichDiario As String
    ''' <summary>
    ''' Subaccount file path: gets records only from the supplier, purchases and VAT writers.
    ''' </summary>
    Private NombreFichApunte As String

    ''' <summary>
    ''' Entry number shared by all records of one invoice; starts at 900000 and grows by one for
    ''' each invoice row.
    ''' </summary>
    Private NumAsiento As Long
    ''' <summary>
    ''' Withholding amount for the current invoice, written by CuadrarAsientos and read by
    ''' EscribirLineaIRPF; it is refreshed only for rows whose ValorReal is not "0".
    ''' </summary>
    Private IRPFEur As Double
    ''' <summary>
    ''' Set when a line of the current invoice could not be written to its file.
    ''' </summary>
    Private ErrorEscritura As Boolean

    ''' <summary>
    ''' Expects each row to carry the columns the writers read (Fecha, NumOficial, Proveedor, the
    ''' amount and account columns, idFaCompra, ValorReal). Any exception that escapes the writers
    ''' is shown in a message and ends the run; invoices already marked stay marked, because each
    ''' mark is committed on its own.
    ''' </summary>
    Public Sub ExportarAContaplus2009(ByRef DTFacturas As DataTable)
        Dim DTDirFicheros As New DataTable
        Dim i As Integer
        Try
            ' Only the first row's DirRutaConta is used; a missing row and a null value both fall
            ' back to C:\ after a notice.
            DTDirFicheros = NegFichas.EjecutarSelect("Select DirRutaConta from CfgEmpresa", NEGGeneral.General.TipoAcceso.HOME)
            If DTDirFicheros.Rows.Count <= 0 Then
                MessageBox.Show("No tiene configurada la ruta para exportar a contabilidad. Se guardaran los ficheros en C:", "Exportar a ContaPlus 2009", MessageBoxButtons.OK, MessageBoxIcon.Information)
                DirFicherosConta = "C:\"
            Else
                If Not IsDBNull(DTDirFicheros.Rows(0).Item(0)) Then
                    DirFicherosConta = DTDirFicheros.Rows(0).Item(0)
                Else
                    MessageBox.Show("No tiene configurada la ruta para exportar a contabilidad. Se guardaran los ficheros en C:", "Exportar a ContaPlus 2009", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    DirFicherosConta = "C:\"
                End If
            End If
            ' Dir with FileAttribute.Directory returns an empty string when the folder is not
            ' there, which triggers the creation below.
            If Dir(DirFicherosConta, FileAttribute.Directory) = "" Then ''Si no existe lo creamos
                MkDir(DirFicherosConta)
            End If

            ''Obtenemos el fichero donde exportar Asientos
            FichAsiento = FreeFile()
            ' The name carries the date and the time to the second. "HH" is the 24-hour clock.
            NombreFichDiario = DirFicherosConta & "\SPConta2009_XDiario_" & Format(Date.Now, "yyyyMMdd") & "H" & Format(Now, "HHmmss") & ".txt"

            ''Obtenemos el fichero donde exportar apuntes
            FichApunte = FreeFile()
            ' Both names share the folder and a time pattern such as "H140509". A run in a new
            ' second starts new files. Runs within the same second add to the same files, because
            ' EscribirFichero opens them in append mode.
            NombreFichApunte = DirFicherosConta & "\SPConta2009_XSubCta_" & Format(Date.Now, "yyyyMMdd") & "H" & Format(Now, "HHmmss") & ".txt"

            ''El numero de asiento comenzará en 900000
            NumAsiento = 900000

            ' An empty table writes nothing and creates no files, since a file only comes into
            ' being on its first write.
            For i = 0 To DTFacturas.Rows.Count - 1
                ErrorEscritura = False
                ' ValorReal is compared as text with "0". A row equal to "0" skips balancing and
                ' gets no withholding record, so its entry has three journal records instead of
                ' four.
                If DTFacturas.Rows(i).Item("ValorReal") <> "0" Then
                    CuadrarAsientos(DTFacturas.Rows(i))
                End If
                ' The journal records of one entry appear in this call order: supplier, purchases,
                ' VAT, then withholding.
                EscribirLineaCliente(DTFacturas.Rows(i))
                EscribirLinea705(DTFacturas.Rows(i))
                EscribirLineaIVA(DTFacturas.Rows(i))
                If DTFacturas.Rows(i).Item("ValorReal") <> "0" Then
                    EscribirLineaIRPF(DTFacturas.Rows(i))
                End If
                ' Each writer catches its own errors. A failed file write skips this mark, so the
                ' invoice is exported again. An exception raised here or in the loop itself goes to the
                ' outer catch and stops the remaining invoices. Lines already appended stay in the
                ' files.
                If Not ErrorEscritura Then
                    ' The row value is converted to Integer by the parameter of ActualizarFactura.
                    ActualizarFactura(DTFacturas.Rows(i).Item("idFaCompra"))
                End If
                ' Increments even when a write failed, so the third row always gets 900002 and an
                ' unexported invoice leaves a gap in the numbering.
                NumAsiento += 1
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "NEG - ExportarAContaplus2009", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Compares total plus withholding with base plus VAT. These are the same two sums the writers
    ''' place in the two euro amount columns. A gap of exactly one cent is absorbed into the
    ''' withholding, both in Facompra and in IRPFEur.
    ''' </summary>
    Private Sub CuadrarAsientos(ByVal Fila As DataRow)
        Try
            Dim Izda As Double
            Dim Dcha As Double
            ' Assigned first, so the member holds the row value in the out-of-balance branches as
            ' well.
            IRPFEur = Fila.Item("IRPFEur")
            Izda = Fila.Item("Total Factura") + Fila.Item("IRPFEur")
            Dcha = Fila.Item("BaseImponible") + Fila.Item("IVA €")
            ' The gap rounded to two decimals; a residue that rounds to 0.00 counts as balanced.
            Dim Hueco As Double = Format(Izda - Dcha, "#,##0.00")
            If Hueco <> 0 Then
                If Izda > Dcha Then
                    ' Example: base 100.00, VAT 21.00, total 106.00, withholding 15.01 gives Izda
                    ' 121.01, Dcha 121.00 and Hueco 0.01. The Facompra row is lowered to 15.00,
                    ' and IRPFEur becomes 15.00.
                    If Hueco <= 0.01 Then
                        ' Only the database row changes; the DataRow keeps the old value, so the
                        ' adjusted amount reaches the withholding record only through IRPFEur.
                        NGSql.EjecutarSQL(" UPDATE Facompra  SET IRPFEur=IRPFEur-0.01  WHERE idFaCompra=" & CInt(Fila("idFaCompra")) & " ", NEGGeneralAdvGrid.Grid.TipoAcceso.HOME)
                        IRPFEur = Fila.Item("IRPFEur") - 0.01
                    Else
                        ' A gap over one cent is only reported; nothing is adjusted and the export
                        ' goes on with the row value.
                        MessageBox.Show("¡¡¡ Atencion !!! Asiento descuadrado Nº de Factura : " & Fila.Item("NumOficial").ToString, "Asiento descuadrado", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                Else
                    ' Mirror case: a withholding of 14.99 with the same other amounts gives Hueco
                    ' -0.01, and it is raised to 15.00.
                    If -Hueco <= 0.01 Then
                        NGSql.EjecutarSQL(" UPDATE Facompra  SET IRPFEur=IRPFEur + 0.01  WHERE idFaCompra=" & CInt(Fila("idFaCompra")) & " ", NEGGeneralAdvGrid.Grid.TipoAcceso.HOME)
                        IRPFEur = Fila.Item("IRPFEur") + 0.01
                    Else
                        MessageBox.Show("¡¡¡ Atencion !!! Asiento descuadrado Nº de Factura : " & Fila.Item("NumOficial").ToString, "Asiento descuadrado", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                End If
            Else
                ' Balanced invoices keep the row value, because the withholding line reads only
                ' the member.
                IRPFEur = Fila.Item("IRPFEur")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "NEG - CuadrarAsientos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the supplier's journal record and its subaccount record. The journal record holds the
    ''' entry number, the date, the supplier account, the purchases account as counterpart and the
    ''' invoice total.
    ''' </summary>
    Private Sub EscribirLineaCliente(ByVal Fila As DataRow)
        Try
            ''Seccion CABECERA según manual ContaPlus 7
            ''DIARIO
            ''Escribiremos la línea Proveedor (C o CI)
            Linea = PonerEspacios(NumAsiento, 6, "I")
            ' Fecha becomes yyyyMMdd, 8 characters. A value CDate cannot read raises, and neither
            ' record is written.
            Linea &= PonerEspacios(Format(CDate(Fila("Fecha")), "yyyyMMdd"), 8, "I")
            ' Supplier account fallback, repeated in the other writers: the row's CCProveedor,
            ' else CCProveedor of the EmpContabilidad row with idEmpContabilidad=1, else 12
            ' blanks.
            If Not IsDBNull(Fila("CCProveedor")) Then
                Linea &= PonerEspacios(Fila("CCProveedor"), 12, "D")
            Else
                Dim DTDatosContaCliente As New DataTable
                DTDatosContaCliente = NegFichas.EjecutarSelect("SELECT * FROM EmpContabilidad WHERE idEmpContabilidad=1", NEGGeneral.General.TipoAcceso.HOME)
                If DTDatosContaCliente.Rows.Count > 0 Then
                    Linea &= PonerEspacios(DTDatosContaCliente.Rows(0).Item("CCProveedor"), 12, "D")
                Else
                    Linea &= PonerEspacios("", 12, "D")
                End If
            End If

            Dim CC As String
            Dim DesCC As String
            CC = ""
            DesCC = ""
            ' Reads the first row of CFGEMPRESA. An empty table raises, and the catch below skips
            ' both supplier records without setting ErrorEscritura.
            CC = NegFichas.EjecutarSelect(" SELECT CCCompras FROM CFGEMPRESA", NEGGeneral.General.TipoAcceso.HOME).Rows(0).Item("CCCompras").ToString
            DesCC = NegFichas.EjecutarSelect(" SELECT DesCCCompras FROM CFGEMPRESA", NEGGeneral.General.TipoAcceso.HOME).Rows(0).Item("DesCCCompras").ToString
            ' When the row's CCCompras is null, DBNull.ToString gives "", so the company default
            ' CC is used; a non-null value, even an empty one, is used as it stands.
            If Not IsDBNull(Fila("CCCompras")) Then
                Linea &= PonerEspacios(Fila("CCCompras"), 12, "D")
            ElseIf Not IsDBNull(CC) And Fila("CCCompras").ToString = "" Then
                Linea &= PonerEspacios(CC, 12, "D")
            End If
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios(Strings.Left(Fila("NumOficial") & "-" & Fila("Proveedor"), 25), 25, "D") ''COMENTARIOS Pago nº
            ' Total times 166.386, formatted to two decimals, with any comma turned into a dot:
            ' 106.00 gives 17636.92. Under a comma-decimal culture, "17636,92" still ends as
            ' "17636.92".
            Linea &= PonerEspacios(Replace(Format(Fila("Total Factura") * 166.386, "0.00"), ",", "."), 16, "I")
            Linea &= PonerEspacios("0", 8, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios("0.00", 5, "I")
            Linea &= PonerEspacios("0.00", 5, "I")
            ' Right keeps the last 10 characters: "ABC-000000123" becomes "-000000123".
            Linea &= PonerEspacios(Strings.Right(Fila("NumOficial"), 10), 10, "I")
            ''Facturas Rectificativas, espacio para el Nº de documento al que hace referencia
            Linea &= PonerEspacios("", 3, "I")
            Linea &= PonerEspacios("", 6, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 6, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 6, "I")
            Linea &= PonerEspacios("0.000000", 16, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("0.00", 1, "I")
            Linea &= PonerEspacios("0.00", 4, "I")
            Linea &= PonerEspacios("0.00", 5, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios("2", 1, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            ' Total in euros in the later of the two euro columns; the supplier and withholding
            ' records fill this column, while the purchases and VAT records fill the earlier one.
            Linea &= PonerEspacios(Replace(Format(Fila("Total Factura"), "0.00"), ",", "."), 16, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 10, "I")
            Linea &= PonerEspacios("F", 1, "I")
            Linea &= PonerEspacios("0", 8, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 8, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 6, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 6, "I")
            Linea &= PonerEspacios("", 6, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 8, "I")
            Linea &= PonerEspacios("", 8, "I")
            Linea &= PonerEspacios("", 5, "I")
            Linea &= PonerEspacios("", 10, "I")
            Linea &= PonerEspacios("0.00", 5, "I")
            Linea &= PonerEspacios("0.00", 5, "I")
            Linea &= PonerEspacios("", 6, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios("", 100, "I")

            ''Seccion TOTALES según manual ContaPlus 7
            Linea &= PonerEspacios("", 50, "I")
            Linea &= PonerEspacios("", 50, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 8, "I")
            Linea &= PonerEspacios("", 40, "I")
            Linea &= PonerEspacios("", 40, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 15, "I")
            Linea &= PonerEspacios("", 40, "I")
            Linea &= PonerEspacios("", 9, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 10, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios("", 12, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 40, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 1, "I")

            ''Guardaremos la línea en el fichero a exportar Asientos
            EscribirFichero(NombreFichDiario, Linea)

            ''APUNTES
            ''Escribiremos la línea Proveedor (C o CI)
            If Not IsDBNull(Fila("CCProveedor")) Then
                ' The subaccount record starts with the same supplier account chosen for the
                ' journal record.
                Linea = PonerEspacios(Fila("CCProveedor"), 12, "D")
            Else
                Dim DTDatosContaCliente As New DataTable
                DTDatosContaCliente = NegFichas.EjecutarSelect("SELECT * FROM EmpContabilidad WHERE idEmpContabilidad=1", NEGGeneral.General.TipoAcceso.HOME)
                If DTDatosContaCliente.Rows.Count > 0 Then
                    Linea = PonerEspacios(DTDatosContaCliente.Rows(0).Item("CCProveedor"), 12, "D")
                Else
                    Linea = PonerEspacios("", 12, "D")
                End If
            End If
            ' Supplier data fields: each is cut or right-padded to its width, so a Razon Social
            ' over 40 characters loses its tail.
            Linea &= PonerEspacios(Fila("Razon Social"), 40, "D")
            Linea &= PonerEspacios(Fila("CIF"), 15, "D")
            Linea &= PonerEspacios(Fila("domicilio"), 35, "D")
            Linea &= PonerEspacios(Fila("Poblacion"), 25, "D")
            Linea &= PonerEspacios(Fila("Provincia"), 20, "D")
            Linea &= PonerEspacios(Fila("CP"), 5, "D")
            Linea &= PonerEspacios("F", 1, "I")
            Linea &= PonerEspacios("", 5, "I")
            Linea &= PonerEspacios("F", 1, "I")
            Linea &= PonerEspacios("F", 1, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 9, "I") ''Celular
            Linea &= PonerEspacios("", 12, "I") ''Fax
            Linea &= PonerEspacios("", 12, "I") ''Teléfono
            Linea &= PonerEspacios("F", 1, "I")
            Linea &= PonerEspacios("", 12, "I") ''CCC
            Linea &= PonerEspacios("0.00", 5, "I")
            Linea &= PonerEspacios("0.00", 5, "I")
            Linea &= PonerEspacios("", 15, "I")
            Linea &= PonerEspacios("", 50, "I")
            Linea &= PonerEspacios("", 100, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 2, "I")
            Linea &= PonerEspacios("", 9, "I")
            Linea &= PonerEspacios("", 40, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 1, "I")

            ''Guardaremos la línea en el fichero a exportar Apuntes
            EscribirFichero(NombreFichApunte, Linea)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "NEG - EscribirLineaCliente", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the purchases journal record and the purchases subaccount record. Here the purchases
    ''' account comes first and the supplier account is the counterpart, the reverse of the supplier
    ''' record. The base amount goes in the earlier euro column.
    ''' </summary>
    Private Sub EscribirLinea705(ByVal Fila As DataRow)
        Dim CC As String = ""
        Dim DesCC As String = ""
        Try
            ' Both company defaults are read before anything is built; a failure here skips both
            ' records of this writer.
            CC = NegFichas.EjecutarSelect(" SELECT CCCompras FROM CFGEMPRESA", NEGGeneral.General.TipoAcceso.HOME).Rows(0).Item("CCCompras").ToString
            DesCC = NegFichas.EjecutarSelect(" SELECT DesCCCompras FROM CFGEMPRESA", NEGGeneral.General.TipoAcceso.HOME).Rows(0).Item("DesCCCompras").ToString

            ''Seccion CABECERA según manual ContaPlus 8
            Linea = PonerEspacios(NumAsiento, 6, "I")
            Linea &= PonerEspacios(Format(CDate(Fila("Fecha")), "yyyyMMdd"), 8, "I")
            ''Escribimos la línea 705
            If Not IsDBNull(Fila("CCCompras")) Then
                Linea &= PonerEspacios(Fila("CCCompras"), 12, "D")
            ElseIf Not IsDBNull(CC) And Fila("CCCompras").ToString = "" Then
                Linea &= PonerEspacios(CC, 12, "D")
            End If
            If Not IsDBNull(Fila("CCProveedor")) Then
                Linea &= PonerEspacios(Fila("CCProveedor"), 12, "D")
            Else
                Dim DTDatosContaCliente As New DataTable
                DTDatosContaCliente = NegFichas.EjecutarSelect("SELECT * FROM EmpContabilidad WHERE idEmpContabilidad=1", NEGGeneral.General.TipoAcceso.HOME)
                If DTDatosContaCliente.Rows.Count > 0 Then
                    Linea &= PonerEspacios(DTDatosContaCliente.Rows(0).Item("CCProveedor"), 12, "D")
                Else
                    Linea &= PonerEspacios("", 12, "D")
                End If
            End If
            ' Base times 166.386: 100.00 gives 16638.60.
            Linea &= PonerEspacios(Replace(Format(Fila("BaseImponible") * 166.386, "0.00"), ",", "."), 16, "I")
            Linea &= PonerEspacios(Strings.Left(Fila("NumOficial") & "-" & Fila("Proveedor"), 25), 25, "D") ''COMENTARIOS Factura nº
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios("0", 8, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios("0.00", 5, "I")
            Linea &= PonerEspacios("0.00", 5, "I")
            Linea &= PonerEspacios(Strings.Right(Fila("NumOficial"), 10), 10, "I")
            ''Facturas Rectificativas, espacio para el Nº de documento al que hace referencia
            Linea &= PonerEspacios("", 3, "I")
            Linea &= PonerEspacios("", 6, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 6, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 6, "I")
            Linea &= PonerEspacios("0.000000", 16, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("0.00", 1, "I")
            Linea &= PonerEspacios("0.00", 4, "I")
            Linea &= PonerEspacios("0.00", 5, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios("2", 1, "I")
            ' Base in euros in the earlier euro column, opposite the total in the supplier record.
            Linea &= PonerEspacios(Replace(Format(Fila("BaseImponible"), "0.00"), ",", "."), 16, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 10, "I")
            Linea &= PonerEspacios("F", 1, "I")
            Linea &= PonerEspacios("0", 8, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 8, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 6, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 6, "I")
            Linea &= PonerEspacios("", 6, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 8, "I")
            Linea &= PonerEspacios("", 8, "I")
            Linea &= PonerEspacios("", 5, "I")
            Linea &= PonerEspacios("", 10, "I")
            Linea &= PonerEspacios("0.00", 5, "I")
            Linea &= PonerEspacios("0.00", 5, "I")
            Linea &= PonerEspacios("", 6, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios("", 100, "I")

            ''Seccion TOTALES según manual ContaPlus 8
            Linea &= PonerEspacios("", 50, "I")
            Linea &= PonerEspacios("", 50, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 8, "I")
            Linea &= PonerEspacios("", 40, "I")
            Linea &= PonerEspacios("", 40, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 15, "I")
            Linea &= PonerEspacios("", 40, "I")
            Linea &= PonerEspacios("", 9, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 10, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios("", 12, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 40, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 1, "I")

            ''Guardaremos la línea en el fichero a exportar Asientos
            EscribirFichero(NombreFichDiario, Linea)

            ''APUNTES
            ''Escribiremos la línea Proveedor (C o CI)
            If Not IsDBNull(Fila("CCCompras")) Then
                Linea = PonerEspacios(Fila("CCCompras"), 12, "D")
            ElseIf Not IsDBNull(CC) And Fila("CCCompras").ToString = "" Then
                Linea = PonerEspacios(CC, 12, "D")
            End If

            ' The subaccount takes its name from DesCCCompras in CFGEMPRESA; the address and
            ' identity fields stay blank.
            Linea &= PonerEspacios(DesCC, 40, "D")
            Linea &= PonerEspacios("", 15, "I")
            Linea &= PonerEspacios("", 35, "I")
            Linea &= PonerEspacios("", 25, "I")
            Linea &= PonerEspacios("", 20, "I")
            Linea &= PonerEspacios("", 5, "I")
            Linea &= PonerEspacios("F", 1, "I")
            Linea &= PonerEspacios("", 5, "I")
            Linea &= PonerEspacios("F", 1, "I")
            Linea &= PonerEspacios("F", 1, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 9, "I") ''Celular
            Linea &= PonerEspacios("", 12, "I") ''Fax
            Linea &= PonerEspacios("", 12, "I") ''Teléfono
            Linea &= PonerEspacios("F", 1, "I")
            Linea &= PonerEspacios("", 12, "I") ''CCC
            Linea &= PonerEspacios("0.00", 5, "I")
            Linea &= PonerEspacios("0.00", 5, "I")
            Linea &= PonerEspacios("", 15, "I")
            Linea &= PonerEspacios("", 50, "I")
            Linea &= PonerEspacios("", 100, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 2, "I")
            Linea &= PonerEspacios("", 9, "I")
            Linea &= PonerEspacios("", 40, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 1, "I")

            ''Guardaremos la línea en el fichero a exportar Apuntes
            EscribirFichero(NombreFichApunte, Linea)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "NEG - EscribirLinea705", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the VAT journal record and the VAT subaccount record. The account comes from
    ''' CCIVACompra with no fallback, and the supplier account is the counterpart.
    ''' </summary>
    Private Sub EscribirLineaIVA(ByVal Fila As DataRow)
        Try
            ''Seccion CABECERA según manual ContaPlus 7
            ''DIARIO
            ''Escribiremos la línea Proveedor (C o CI)
            Linea = PonerEspacios(NumAsiento, 6, "I")
            Linea &= PonerEspacios(Format(CDate(Fila("Fecha")), "yyyyMMdd"), 8, "I")
            Linea &= PonerEspacios(Fila("CCIVACompra"), 12, "D") ''CUENTA
            If Not IsDBNull(Fila("CCProveedor")) Then
                Linea &= PonerEspacios(Fila("CCProveedor"), 12, "D")
            Else
                Dim DTDatosContaCliente As New DataTable
                DTDatosContaCliente = NegFichas.EjecutarSelect("SELECT * FROM EmpContabilidad WHERE idEmpContabilidad=1", NEGGeneral.General.TipoAcceso.HOME)
                If DTDatosContaCliente.Rows.Count > 0 Then
                    Linea &= PonerEspacios(DTDatosContaCliente.Rows(0).Item("CCProveedor"), 12, "D")
                Else
                    Linea &= PonerEspacios("", 12, "D")
                End If
            End If
            ' VAT times 166.386: 21.00 gives 3494.11.
            Linea &= PonerEspacios(Replace(Format(Fila("IVA €") * 166.386, "0.00"), ",", "."), 16, "I") ''PESETAS
            Linea &= PonerEspacios(Strings.Left(Fila("NumOficial") & "-" & Fila("Proveedor"), 25), 25, "D") ''COMENTARIOS Factura nº
            Linea &= PonerEspacios("0.00", 16, "I")
            ' The document field keeps the first 8 characters of NumOficial ("ABC-0000"); the
            ' later 10-character field keeps the last 10.
            Linea &= PonerEspacios(Strings.Left(Fila("NumOficial"), 8), 8, "I") ''DOCUMENTO
            Linea &= PonerEspacios(Replace(Format(Fila("BaseImponible") * 166.386, "0.00"), ",", "."), 16, "I") ''BASEIMPONIBLE
            ' Rate in 5 characters: 21 gives "21.00", an exact fit, and 4 gives " 4.00"; anything
            ' longer is cut from the right.
            Linea &= PonerEspacios(Replace(Format(Fila("TipoIVA"), "0.00"), ",", "."), 5, "I") ''IVA%
            Linea &= PonerEspacios("0.00", 5, "I")
            Linea &= PonerEspacios(Strings.Right(Fila("NumOficial"), 10), 10, "I")
            ''Facturas Rectificativas, espacio para el Nº de documento al que hace referencia
            Linea &= PonerEspacios("", 3, "I")
            Linea &= PonerEspacios("", 6, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 6, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 6, "I")
            Linea &= PonerEspacios("0.000000", 16, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("0.00", 1, "I")
            Linea &= PonerEspacios("0.00", 4, "I")
            Linea &= PonerEspacios("0.00", 5, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios("2", 1, "I")
            ' VAT in euros in the earlier euro column; the base is repeated two fields later as
            ' the taxable amount.
            Linea &= PonerEspacios(Replace(Format(Fila("IVA €"), "0.00"), ",", "."), 16, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios(Replace(Format(Fila("BaseImponible"), "0.00"), ",", "."), 16, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 10, "I")
            Linea &= PonerEspacios("F", 1, "I")
            Linea &= PonerEspacios("0", 8, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 8, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 6, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 6, "I")
            Linea &= PonerEspacios("", 6, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 8, "I")
            Linea &= PonerEspacios("", 8, "I")
            Linea &= PonerEspacios("", 5, "I")
            Linea &= PonerEspacios("", 10, "I")
            Linea &= PonerEspacios("0.00", 5, "I")
            Linea &= PonerEspacios("0.00", 5, "I")
            Linea &= PonerEspacios("", 6, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios("", 100, "I")

            ''Seccion TOTALES según manual ContaPlus 7
            Linea &= PonerEspacios("", 50, "I")
            Linea &= PonerEspacios("", 50, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 8, "I")
            Linea &= PonerEspacios("", 40, "I")
            Linea &= PonerEspacios("", 40, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 15, "I")
            Linea &= PonerEspacios("", 40, "I")
            Linea &= PonerEspacios("", 9, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 10, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios("", 12, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 40, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 1, "I")

            ''Guardaremos la línea en el fichero a exportar Asientos
            EscribirFichero(NombreFichDiario, Linea)

            ''APUNTES
            ''Escribiremos la línea Proveedor (C o CI)
            Linea = PonerEspacios(Fila("CCIVACompra"), 12, "D")
            ' TipoIVA is joined as stored, so 21 gives "H.P. Iva Soportado 21%"; this record also
            ' carries "G" in a one-character field left blank by the other subaccount records.
            Linea &= PonerEspacios("H.P. Iva Soportado " & Fila("TipoIVA") & "%", 40, "D")
            Linea &= PonerEspacios("", 15, "I")
            Linea &= PonerEspacios("", 35, "I")
            Linea &= PonerEspacios("", 25, "I")
            Linea &= PonerEspacios("", 20, "I")
            Linea &= PonerEspacios("", 5, "I")
            Linea &= PonerEspacios("F", 1, "I")
            Linea &= PonerEspacios("", 5, "I")
            Linea &= PonerEspacios("F", 1, "I")
            Linea &= PonerEspacios("F", 1, "I")
            Linea &= PonerEspacios("G", 1, "I")
            Linea &= PonerEspacios("", 9, "I") ''Celular
            Linea &= PonerEspacios("", 12, "I") ''Fax
            Linea &= PonerEspacios("", 12, "I") ''Teléfono
            Linea &= PonerEspacios("F", 1, "I")
            Linea &= PonerEspacios("", 12, "I") ''CCC
            Linea &= PonerEspacios("0.00", 5, "I")
            Linea &= PonerEspacios("0.00", 5, "I")
            Linea &= PonerEspacios("", 15, "I")
            Linea &= PonerEspacios("", 50, "I")
            Linea &= PonerEspacios("", 100, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 2, "I")
            Linea &= PonerEspacios("", 9, "I")
            Linea &= PonerEspacios("", 40, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 1, "I")

            ''Guardaremos la línea en el fichero a exportar Apuntes
            EscribirFichero(NombreFichApunte, Linea)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "NEG - EscribirLineaIVA", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Writes only a journal record for the withholding, on the CCCompra account (blank when null)
    ''' with a blank counterpart. Its amount comes from IRPFEur, so it reflects any one-cent
    ''' adjustment made by CuadrarAsientos.
    ''' </summary>
    Private Sub EscribirLineaIRPF(ByVal Fila As DataRow)
        Try
            ''Seccion CABECERA según manual ContaPlus 7
            ''DIARIO
            ''Escribiremos la línea Proveedor (C o CI)
            Linea = PonerEspacios(NumAsiento, 6, "I")
            Linea &= PonerEspacios(Format(CDate(Fila("Fecha")), "yyyyMMdd"), 8, "I")
            If Not IsDBNull(Fila("CCCompra")) Then
                Linea &= PonerEspacios(Fila("CCCompra"), 12, "D")
            Else
                Linea &= PonerEspacios("", 12, "D")
            End If
            Linea &= PonerEspacios("", 12, "I") ''CCC
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios(Strings.Left(Fila("NumOficial") & "-" & Fila("Proveedor"), 25), 25, "D") ''COMENTARIOS Factura nº
            ' Withholding times 166.386: 15.00 gives 2495.79.
            Linea &= PonerEspacios(Replace(Format(IRPFEur * 166.386, "0.00"), ",", "."), 16, "I")
            Linea &= PonerEspacios("0", 8, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios("0.00", 5, "I")
            Linea &= PonerEspacios("0.00", 5, "I")
            ' The document field is left blank here, unlike in the other journal records.
            Linea &= PonerEspacios("", 10, "I") ''DOCUMENTO
            ''Facturas Rectificativas, espacio para el Nº de documento al que hace referencia
            Linea &= PonerEspacios("", 3, "I")
            Linea &= PonerEspacios("", 6, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 6, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 6, "I")
            Linea &= PonerEspacios("0.000000", 16, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("0.00", 1, "I")
            Linea &= PonerEspacios("0.00", 4, "I")
            Linea &= PonerEspacios("0.00", 5, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios("2", 1, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            ' Withholding in the later euro column, beside the supplier total, so total plus
            ' withholding faces base plus VAT, as CuadrarAsientos checks.
            Linea &= PonerEspacios(Replace(Format(IRPFEur, "0.00"), ",", "."), 16, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 10, "I")
            Linea &= PonerEspacios("F", 1, "I")
            Linea &= PonerEspacios("0", 8, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 8, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 6, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 6, "I")
            Linea &= PonerEspacios("", 6, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 8, "I")
            Linea &= PonerEspacios("", 8, "I")
            Linea &= PonerEspacios("", 5, "I")
            Linea &= PonerEspacios("", 10, "I")
            Linea &= PonerEspacios("0.00", 5, "I")
            Linea &= PonerEspacios("0.00", 5, "I")
            Linea &= PonerEspacios("", 6, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios("", 100, "I")

            ''Seccion TOTALES según manual ContaPlus 7
            Linea &= PonerEspacios("", 50, "I")
            Linea &= PonerEspacios("", 50, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 8, "I")
            Linea &= PonerEspacios("", 40, "I")
            Linea &= PonerEspacios("", 40, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 15, "I")
            Linea &= PonerEspacios("", 40, "I")
            Linea &= PonerEspacios("", 9, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 10, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("0.00", 16, "I")
            Linea &= PonerEspacios("", 12, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 40, "I")
            Linea &= PonerEspacios("", 1, "I")
            Linea &= PonerEspacios("", 1, "I")

            ''Guardaremos la línea en el fichero a exportar Asientos
            EscribirFichero(NombreFichDiario, Linea)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "NEG - EscribirLineaIRPF", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Marks one invoice as posted at once, so an interrupted run keeps the marks already made.
    ''' </summary>
    Private Sub ActualizarFactura(ByVal pidFaCompra As Integer)
        Try
            ' The id is an Integer, so only digits reach the statement text.
            cadenaSQL = " UPDATE Facompra  SET Contabilizado=1  WHERE idFaCompra=" & pidFaCompra & " "
            NegFichas.EjecutarSQL(cadenaSQL, NEGGeneral.General.TipoAcceso.HOME)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "NEG - ActualizarFactura", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''Función que se encarga de introducir espacios a la derecha o izquierda para dejar el texto como queremos
    Private Function PonerEspacios(ByVal texto As String, ByVal NumeroEspacios As Integer, Optional ByVal Donde As String = "I") As String
        Dim Longitud As Integer
        Try
            ' Nothing converts to a length of 0, so it yields a field of all spaces.
            Longitud = Len(texto)
            ' A text longer than the width keeps its first NumeroEspacios characters: an entry
            ' number of 1000000 in a width of 6 becomes "100000".
            If Longitud > NumeroEspacios Then
                Return Left(texto, NumeroEspacios)
            End If

            ' "I" puts the padding before the text (right-aligned) and "D" after it
            ' (left-aligned): "12.50" in width 16 with "I" gives 11 spaces followed by "12.50".
            Select Case Donde
                Case "I"
                    ''Inicio
                    Return Space(NumeroEspacios - Longitud) & texto
                Case "D"
                    ''Derecha
                    Return texto & Space(NumeroEspacios - Longitud)
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "NEG - PonerEspacios", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

    ''Función que se encarga de escribir en el fichero
    Private Sub EscribirFichero(ByVal Fichero As String, ByVal Texto As String)
        ' Each call opens the file, appends one line and closes it, so every record is on disk
        ' before the next one is started.
        Try
            ' The append flag creates the file when it is missing. ASCII encoding writes any
            ' character outside ASCII, such as ñ or an accented vowel, as "?".
            Dim myStream As New System.IO.StreamWriter(Fichero, True, System.Text.Encoding.ASCII)
            ' WriteLine ends each record with the writer's line terminator, so each file holds one
            ' record per line.
            myStream.WriteLine(Texto)
            myStream.Close()
        Catch ex As Exception
            ' The flag is read by ExportarAContaplus2009 only after all writers for the invoice
            ' have run.
            ErrorEscritura = True
            MessageBox.Show(ex.Message, "NEG - EscribirFichero", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
End Class
