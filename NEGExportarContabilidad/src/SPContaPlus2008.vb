' Exports a table of sales invoices as two appended, fixed-width ASCII text files for an
' accounting import: a journal file with one line per posting and a subaccount file with account
' records. ExportarAContaplus2008 picks the folder and file names. For each invoice row it calls
' CuadrarAsientos to settle a one-cent gap in the withholding, writes the customer, sales and VAT
' postings, adds the withholding posting when ValorReal is not "0", and marks the invoice as
' posted. The writers share class fields: NumAsiento numbers the entry, IRPFEur carries the
' balanced withholding to EscribirLineaIRPF, and each record rebuilds Linea from scratch.
' PonerEspacios pads or cuts every field, and EscribirFichero appends every record.
Imports System.IO
Imports System.Text
Imports System.Windows.Forms


Public Class SPContaPlus2008

    ''' <summary>
    ''' Runs the SELECTs and the Contabilizado update; the one-cent IRPFEur corrections go through
    ''' NGSql instead.
    ''' </summary>
    Private NegFichas As New NEGFichas.General
    Private cadenaSQL As String
    Private DirFicherosConta As String
    ''' <summary>
    ''' Shared record buffer: each record starts with Linea = rather than &amp;, so nothing from the
    ''' previous record carries over.
    ''' </summary>
    Private Linea As String

    ''' <summary>
    ''' Used only by CuadrarAsientos to write the one-cent IRPFEur correction back to FaVenta.
    ''' </summary>
    Private NGSql As New NEGGeneralAdvGrid.SQL
    Private FichAsiento As Integer
    Private FichApunte As Integer
    Private NombreFichDiario As String
    Private NombreFichApunte As String
    ''' <summary>
    ''' Entry number written in the first six characters of every journal line; all postings of one
    ''' invoice share it.
    ''' </summary>
    Private NumAsiento As Long
    ''' <summary>
    ''' Withholding in euros for the current invoice, set by CuadrarAsientos and read by
    ''' EscribirLineaIRPF, so CuadrarAsientos must run first for each row.
    ''' </summary>
    Private IRPFEur As Double

    ''' <summary>
    ''' DTFacturas must carry every column the writers read (Fecha, NumOficial, Cliente, Total
    ''' Factura, BaseImponible, IVA €, IRPFEur, TipoIVA, ValorReal, idFaVenta and the account
    ''' columns); an empty table creates no files, since a file appears only on its first append.
    ''' </summary>
    Public Sub ExportarAContaplus2008(ByRef DTFacturas As DataTable)

        Dim DTDirConta As New DataTable
        Dim I As Integer

        Try
            ' Only the first row of CfgEmpresa is read; a missing row and a null DirRutaConta both
            ' fall back to C:\ after a notice.
            DTDirConta = NegFichas.EjecutarSelect("Select DirRutaConta from CfgEmpresa", NEGGeneral.General.tipoAcceso.SQLServer)

            If DTDirConta.Rows.Count <= 0 Then
                MessageBox.Show("No tiene configurada la ruta para exportar a contabilidad. " &
                                "Se guardaran los ficheros en C:", "Exportar a ContaPlus 2008", MessageBoxButtons.OK, MessageBoxIcon.Information)

                DirFicherosConta = "C:\"
            Else
                If Not IsDBNull(DTDirConta.Rows(0).Item(0)) Then
                    DirFicherosConta = DTDirConta.Rows(0).Item(0)
                Else
                    MessageBox.Show("No tiene configurada la ruta para exportar a contabilidad. Se guardaran los ficheros en C:", "Exportar a ContaPlus 2008", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    DirFicherosConta = "C:\"
                End If
            End If

            ' Dir returns an empty string when nothing matches the path as a folder, and that is
            ' taken to mean the folder must be created.
            If Dir(DirFicherosConta, FileAttribute.Directory) = "" Then
                MkDir(DirFicherosConta)
            End If


            FichAsiento = FreeFile()
            ' The name carries the date and a 24-hour time to the second. Because writes
            ' append, a run that lands on an existing name adds to that file.
            NombreFichDiario = DirFicherosConta & "\SPConta2008_Diario" &
                                  Format(DateTime.Now, "yyyyMMdd") &
                                  "H" & Format(Now, "HHmmss") & ".txt"

            FichApunte = FreeFile()
            ' Receives the account records, appended right after each journal line and in the same
            ' invoice order.
            NombreFichApunte = DirFicherosConta & "\SPConta2008_SubCuenta" &
                                  Format(DateTime.Now, "yyyyMMdd") &
                                  "H" & Format(Now, "HHmmss") & ".txt"

            ' Entries run 900000, 900001 and so on, one per invoice; PonerEspacios writes the
            ' number in six characters, so a value from 1000000 up would keep only its first six
            ' digits.
            NumAsiento = 900000
            ' Rows are handled in table order, each finishing its file writes and database update
            ' before the next starts.
            For I = 0 To DTFacturas.Rows.Count - 1
                ' Runs before any writer so that IRPFEur holds this invoice's balanced
                ' withholding; it may update FaVenta even when no withholding line is written
                ' afterwards.
                Call CuadrarAsientos(DTFacturas.Rows(I))

                Call EscribirLineaCliente(DTFacturas.Rows(I))
                Call EscribirLinea705(DTFacturas.Rows(I))
                Call EscribirLineaIVA(DTFacturas.Rows(I))

                ' ValorReal is compared as text with "0"; any other value writes the withholding
                ' line.
                If DTFacturas.Rows(I).Item("ValorReal") <> "0" Then
                    Call EscribirLineaIRPF(DTFacturas.Rows(I))
                End If

                ' The IRPF writer catches and shows its own errors, so the invoice is still
                ' marked as posted when it fails. The customer and sales writers show and
                ' rethrow, and EscribirLineaIVA has no handler. An error in any of these reaches
                ' the outer handler and ends the batch, and this invoice stays unmarked while
                ' its earlier lines remain in the files.
                Call ActualizarFactura(DTFacturas.Rows(I).Item("idFaVenta"))

                ' Numbers stay consecutive within a run, because an exception that leaves the loop
                ' does so before this line.
                NumAsiento = NumAsiento + 1

            Next I


        Catch ex As Exception
            ' Any error escaping the loop ends the export here; rows already handled stay written
            ' and marked, and later rows are untouched.
            MessageBox.Show(ex.Message, "ExportarAContaplus2008", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Checks that Total Factura plus IRPFEur equals BaseImponible plus IVA €. The gap is rounded
    ''' to two decimals through Format. Zero keeps IRPFEur as stored, a gap up to 0.01 moves the
    ''' withholding by one cent in FaVenta and in the IRPFEur field so both sides match, and a
    ''' larger gap only warns and keeps the stored value.
    ''' </summary>
    Private Sub CuadrarAsientos(ByVal Fila As DataRow)

        Dim ImporteTotal As Double
        Dim Suma As Double

        ImporteTotal = Fila.Item("Total Factura") + Fila.Item("IRPFEur")
        Suma = Fila.Item("BaseImponible") + Fila.Item("IVA €")


        If ImporteTotal <> Suma Then

            If ImporteTotal > Suma Then

                ' Example: Total Factura 121.00 and IRPFEur 15.00 give 136.00, while BaseImponible
                ' 100.00 and IVA € 35.99 give 135.99; the gap formats to 0.01, so IRPFEur drops to
                ' 14.99 and both sides read 135.99.
                Dim Total As Double = Format((ImporteTotal - Suma), "#,##0.00")
                ' Gaps under half a cent format to 0.00 and count as balanced, which absorbs
                ' floating-point noise in the sums.
                If Total = 0 Then
                    IRPFEur = Fila.Item("IRPFEur")
                ElseIf Total <= 0.01 Then
                    ' Only the database and the IRPFEur field change; Fila keeps its old value,
                    ' and the other amounts written later come from Fila unchanged.
                    NGSql.EjecutarSQL(" UPDATE FaVenta  SET IRPFEur=IRPFEur-0.01  WHERE idFaVenta=" & CInt(Fila.Item("idFaVenta")) & " ", NEGGeneralAdvGrid.Grid.tipoAcceso.SQLServer)
                    IRPFEur = Fila.Item("IRPFEur") - 0.01
                Else
                    MessageBox.Show("¡¡¡ Atencion !!! Asiento descuadrado Nº de Factura : " & Fila.Item("NumOficial").ToString(), "Asiento descuadrado", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    IRPFEur = Fila.Item("IRPFEur")
                End If

            Else

                ' Mirror case where the invoice side is short: 120.99 + 15.00 against 100.00 +
                ' 36.00 leaves 0.01, so IRPFEur becomes 15.01 and both sides read 136.00.
                Dim RealTotal As Double = Format((Suma - ImporteTotal), "#,##0.00")
                If RealTotal = 0 Then
                    IRPFEur = Fila.Item("IRPFEur")
                ElseIf RealTotal <= 0.01 Then
                    NGSql.EjecutarSQL(" UPDATE FaVenta  SET IRPFEur=IRPFEur + 0.01  WHERE idFaVenta=" & CInt(Fila.Item("idFaVenta")) & " ", NEGGeneralAdvGrid.Grid.tipoAcceso.SQLServer)
                    IRPFEur = Fila.Item("IRPFEur") + 0.01
                Else
                    ' The warning does not stop the export; the unbalanced entry is still written.
                    MessageBox.Show("¡¡¡ Atencion !!! Asiento descuadrado Nº de Factura : " & Fila.Item("NumOficial").ToString(), "Asiento descuadrado", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    IRPFEur = Fila.Item("IRPFEur")

                End If
            End If
        Else
            IRPFEur = Fila.Item("IRPFEur")
        End If

    End Sub

    ''' <summary>
    ''' Writes the customer posting to the journal, with the invoice total on the customer account
    ''' and the sales account as counterpart, then the customer's account record with name, tax id
    ''' and address to the subaccount file.
    ''' </summary>
    Private Sub EscribirLineaCliente(ByVal Fila As DataRow)

        Try

            ' With "I" PonerEspacios pads on the left (right-aligned), with "D" on the right
            ' (left-aligned); NumAsiento 900000 fills the six characters exactly.
            Linea = PonerEspacios(NumAsiento, 6, "I")

            Linea = Linea & PonerEspacios(Format(CDate(Fila.Item("Fecha")), "yyyyMMdd"), 8, "I")

            Dim CuentaVentas As String = ""
            Dim ConceptoVentas As String = ""

            ' Customer account is the row's CCCliente if not null, else CCCliente of
            ' EmpContabilidad 1, else twelve blanks; an empty-string CCCliente is kept as it is
            ' here, unlike in EscribirLineaIVA.
            If Not IsDBNull(Fila.Item("CCCliente")) Then
                Linea = Linea & PonerEspacios(Fila.Item("CCCliente"), 12, "D")
            Else
                Dim DTCentro As New DataTable
                DTCentro = NegFichas.EjecutarSelect("SELECT * FROM EmpContabilidad WHERE idEmpContabilidad=1", NEGGeneral.General.tipoAcceso.SQLServer)
                If DTCentro.Rows.Count > 0 Then
                    Linea = Linea & PonerEspacios(DTCentro.Rows(0).Item("CCCliente"), 12, "D")
                Else
                    Linea = Linea & PonerEspacios("", 12, "D")
                End If
            End If

            If Not IsDBNull(Fila.Item("CCVentas")) Then
                CuentaVentas = CuentaVentas & PonerEspacios(Fila.Item("CCVentas"), 12, "D")
            Else
                ' The fallback reads the first CFGEMPRESA row unpadded; the next line pads or cuts
                ' it to twelve characters.
                CuentaVentas = NegFichas.EjecutarSelect(" SELECT CCVentas FROM CFGEMPRESA", NEGGeneral.General.tipoAcceso.SQLServer).Rows(0).Item("CCVentas").ToString
            End If

            Linea = Linea & PonerEspacios(CuentaVentas, 12, "D")

            ' The total is multiplied by 166.386, formatted with two decimals and given a point as
            ' decimal separator whatever the culture: 121.00 gives 20132.706, written as 20132.71.
            ' It sits in the column before the concept, where the sales and VAT lines put 0.00.
            Linea = Linea & PonerEspacios(Replace(Format(Fila.Item("Total Factura") * 166.386, "0.00"), ",", "."), 16, "I")
            ' Concept is NumOficial, a hyphen and Cliente, cut to 25 characters.
            Linea = Linea & PonerEspacios(Left((Fila.Item("NumOficial") & "-" & Fila.Item("Cliente")), 25), 25, "D")
            Linea = Linea & PonerEspacios("0.00", 16, "I")
            Linea = Linea & PonerEspacios("0", 8, "I")   'codigoconcepto
            Linea = Linea & PonerEspacios("0.00", 16, "I") 'Importe en divisa
            ' A value longer than its width keeps only its first characters: "0.00" fits five as "
            ' 0.00", and at width 1 further down it becomes "0".
            Linea = Linea & PonerEspacios("0.00", 5, "I")   'entero
            Linea = Linea & PonerEspacios("0.00", 5, "I")   'decimales
            ' Document column keeps the last ten characters of NumOficial, right-aligned.
            Linea = Linea & PonerEspacios(Right(Fila.Item("NumOficial"), 10), 10, "I") 'documento
            Linea = Linea & PonerEspacios("", 3, "I") 'diario
            Linea = Linea & PonerEspacios("", 6, "I") 'factura
            Linea = Linea & PonerEspacios("", 1, "I") 'bic
            Linea = Linea & PonerEspacios("", 6, "I") 'base imponible
            Linea = Linea & PonerEspacios("", 1, "I") 'iva
            Linea = Linea & PonerEspacios("", 6, "I") 'recargo de equivalencia
            Linea = Linea & PonerEspacios("0.000000", 16, "I") 'coeficiente
            Linea = Linea & PonerEspacios("0.00", 16, "I") 'importe iva
            Linea = Linea & PonerEspacios("0.00", 16, "I") 'importe re
            Linea = Linea & PonerEspacios("", 1, "I") 'medio pago
            Linea = Linea & PonerEspacios("0.00", 1, "I") '% deduccion iva
            Linea = Linea & PonerEspacios("0.00", 4, "I") '% deduccion iva
            Linea = Linea & PonerEspacios("0.00", 5, "I") 'lineas factura
            Linea = Linea & PonerEspacios("0.00", 16, "I") 'contrapartida
            Linea = Linea & PonerEspacios("2", 1, "I") 'tipo factura
            ' The euro total fills the first of the three 16-character amounts after the type
            ' flag; the sales line fills the second with its base, and the VAT line fills the
            ' second and third with VAT and base.
            Linea = Linea & PonerEspacios(Replace(Format(Fila.Item("Total Factura"), "0.00"), ",", "."), 16, "I") 'importe iva
            Linea = Linea & PonerEspacios("0.00", 16, "I") 'importe re
            Linea = Linea & PonerEspacios("0.00", 16, "I") 'tipo retencion
            Linea = Linea & PonerEspacios("", 1, "I") 'pro-rata
            Linea = Linea & PonerEspacios("", 10, "I") 'NumInter
            Linea = Linea & PonerEspacios("F", 1, "I") 'ejer fact
            Linea = Linea & PonerEspacios("0", 8, "I") 'nume
            Linea = Linea & PonerEspacios("0.00", 16, "I") 'renc
            Linea = Linea & PonerEspacios("0.00", 16, "I") 'reno
            Linea = Linea & PonerEspacios("", 1, "I") 'serie
            Linea = Linea & PonerEspacios("", 8, "I") 'faco
            Linea = Linea & PonerEspacios("", 1, "I") 'dnec
            Linea = Linea & PonerEspacios("", 1, "I") 'biva
            Linea = Linea & PonerEspacios("", 6, "I") 'nref
            Linea = Linea & PonerEspacios("", 1, "I") 'siva
            Linea = Linea & PonerEspacios("", 6, "I") 'dbas
            Linea = Linea & PonerEspacios("", 6, "I")
            Linea = Linea & PonerEspacios("", 1, "I")
            Linea = Linea & PonerEspacios("", 8, "I")
            EscribirFichero(NombreFichDiario, Linea)


            ' The subaccount record takes CCCliente when present, then CCCliente of
            ' EmpContabilidad 1, then blanks.
            If Not IsDBNull(Fila.Item("CCCliente")) Then
                Linea = PonerEspacios(Fila.Item("CCCliente"), 12, "D")
            ElseIf Not IsDBNull(Fila.Item("CCCliente")) And Fila.Item("CCVentas").ToString() = "" Then
                Linea = PonerEspacios(Fila.Item("CCCliente"), 12, "D")
            Else
                Dim DTCentro As New DataTable
                DTCentro = NegFichas.EjecutarSelect("SELECT * FROM EmpContabilidad WHERE idEmpContabilidad=1", NEGGeneral.General.tipoAcceso.SQLServer)
                If DTCentro.Rows.Count > 0 Then
                    Linea = PonerEspacios(DTCentro.Rows(0).Item("CCCliente"), 12, "D")
                Else
                    Linea = PonerEspacios("", 12, "D")
                End If
            End If

            ' These columns go straight into PonerEspacios, which takes a String. A null value
            ' raises an error that the Try shows and rethrows, and this subaccount record is
            ' skipped after the journal line was already written.
            Linea = Linea & PonerEspacios(Fila.Item("Razon Social"), 40, "D")
            Linea = Linea & PonerEspacios(Fila.Item("CIF"), 15, "D")
            Linea = Linea & PonerEspacios(Fila.Item("domicilio"), 35, "D")
            Linea = Linea & PonerEspacios(Fila.Item("Poblacion"), 25, "D")
            Linea = Linea & PonerEspacios(Fila.Item("Provincia"), 20, "D")
            Linea = Linea & PonerEspacios(Fila.Item("CP"), 5, "D")
            ' After the 152 characters of account, name and address come fixed flags and blank
            ' columns, laid out as in the sales and VAT account records.
            Linea = Linea & PonerEspacios("F", 1, "I")
            Linea = Linea & PonerEspacios("", 5, "I")
            Linea = Linea & PonerEspacios("F", 1, "I")
            Linea = Linea & PonerEspacios("F", 1, "I")
            Linea = Linea & PonerEspacios("", 1, "I")
            Linea = Linea & PonerEspacios("", 9, "I")
            Linea = Linea & PonerEspacios("", 12, "I")
            Linea = Linea & PonerEspacios("", 12, "I")
            Linea = Linea & PonerEspacios("F", 1, "I")
            Linea = Linea & PonerEspacios("", 12, "I")
            EscribirFichero(NombreFichApunte, Linea)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EscribirLineaCliente", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Writes the sales posting: the sales account with the customer as counterpart and the base
    ''' after the concept, then a record for the sales account with its description and blank
    ''' details. The two CFGEMPRESA reads run before the Try, so their errors skip this method's
    ''' message and go straight to the outer handler.
    ''' </summary>
    Private Sub EscribirLinea705(ByVal Fila As DataRow)


        Dim CuentaVentas As String = ""
        Dim ConceptoVentas As String = ""

        If Not IsDBNull(Fila.Item("CCVentas")) Then
            CuentaVentas = CuentaVentas & PonerEspacios(Fila.Item("CCVentas"), 12, "D")
        Else
            CuentaVentas = NegFichas.EjecutarSelect(" SELECT CCVentas FROM CFGEMPRESA", NEGGeneral.General.tipoAcceso.SQLServer).Rows(0).Item("CCVentas").ToString
        End If

        ' The description always comes from the first CFGEMPRESA row, even when the invoice
        ' supplies its own CCVentas.
        ConceptoVentas = NegFichas.EjecutarSelect(" SELECT DesCCVentas FROM CFGEMPRESA", NEGGeneral.General.tipoAcceso.SQLServer).Rows(0).Item("DesCCVentas").ToString

        Try

            Linea = PonerEspacios(NumAsiento, 6, "I")
            Linea = Linea & PonerEspacios(Format(CDate(Fila.Item("Fecha")), "yyyyMMdd"), 8, "I")

            Linea = Linea & PonerEspacios(CuentaVentas, 12, "D")

            ' Same counterpart fallback as the customer line: row CCCliente, then EmpContabilidad
            ' 1, then blanks.
            If Not IsDBNull(Fila.Item("CCCliente")) Then
                Linea = Linea & PonerEspacios(Fila.Item("CCCliente"), 12, "D")
            Else
                Dim DTCentro As New DataTable
                DTCentro = NegFichas.EjecutarSelect("SELECT * FROM EmpContabilidad WHERE idEmpContabilidad=1", NEGGeneral.General.tipoAcceso.SQLServer)
                If DTCentro.Rows.Count > 0 Then
                    Linea = Linea & PonerEspacios(DTCentro.Rows(0).Item("CCCliente"), 12, "D")
                Else
                    Linea = Linea & PonerEspacios("", 12, "D")
                End If
            End If

            Linea = Linea & PonerEspacios("0.00", 16, "I") 'importe euros
            Linea = Linea & PonerEspacios(Left((Fila.Item("NumOficial") & "-" & Fila.Item("Cliente")), 25), 25, "D")

            ' Base times 166.386, placed after the concept: 100.00 becomes 16638.60.
            Linea = Linea & PonerEspacios(Replace(Format(Fila.Item("BaseImponible") * 166.386, "0.00"), ",", "."), 16, "I")

            Linea = Linea & PonerEspacios("0", 8, "I") 'Codigo concepto
            Linea = Linea & PonerEspacios("0.00", 16, "I") 'Importeen divisa
            Linea = Linea & PonerEspacios("0.00", 5, "I") 'entero
            Linea = Linea & PonerEspacios("0.00", 5, "I") 'decimal
            Linea = Linea & PonerEspacios(Right(Fila.Item("NumOficial"), 10), 10, "I") 'documento
            Linea = Linea & PonerEspacios("", 3, "I") 'diario
            Linea = Linea & PonerEspacios("", 6, "I") 'factura
            Linea = Linea & PonerEspacios("", 1, "I") 'bik
            Linea = Linea & PonerEspacios("", 6, "I") 'base imponible
            Linea = Linea & PonerEspacios("", 1, "I") 'iva
            Linea = Linea & PonerEspacios("", 6, "I") 'recargo de equivalencia
            Linea = Linea & PonerEspacios("0.000000", 16, "I") 'coeficiente
            Linea = Linea & PonerEspacios("0.00", 16, "I") 'importe iva
            Linea = Linea & PonerEspacios("0.00", 16, "I") 'importe re
            Linea = Linea & PonerEspacios("", 1, "I") 'medio pago
            Linea = Linea & PonerEspacios("0.00", 1, "I") '% deduccion iva
            Linea = Linea & PonerEspacios("0.00", 4, "I") '% deduccion iva
            Linea = Linea & PonerEspacios("0.00", 5, "I") 'lineas factura
            Linea = Linea & PonerEspacios("0.00", 16, "I") 'contrapartida
            Linea = Linea & PonerEspacios("2", 1, "I") 'tipo factura
            Linea = Linea & PonerEspacios("0.00", 16, "I") 'importe iva
            Linea = Linea & PonerEspacios(Replace(Format(Fila.Item("BaseImponible"), "0.00"), ",", "."), 16, "I") 'importe re
            Linea = Linea & PonerEspacios("0.00", 16, "I") 'tipo retencion
            Linea = Linea & PonerEspacios("", 1, "I") 'pro-rata
            Linea = Linea & PonerEspacios("", 10, "I") 'NumInter
            Linea = Linea & PonerEspacios("F", 1, "I") 'ejer fact
            Linea = Linea & PonerEspacios("0", 8, "I") 'nume
            Linea = Linea & PonerEspacios("0.00", 16, "I") 'renc
            Linea = Linea & PonerEspacios("0.00", 16, "I") 'reno
            Linea = Linea & PonerEspacios("", 1, "I") 'serie
            Linea = Linea & PonerEspacios("", 8, "I") 'faco
            Linea = Linea & PonerEspacios("", 1, "I") 'dnec
            Linea = Linea & PonerEspacios("", 1, "I") 'biva
            Linea = Linea & PonerEspacios("", 6, "I") 'nref
            Linea = Linea & PonerEspacios("", 1, "I") 'siva
            Linea = Linea & PonerEspacios("", 6, "I") 'dbas
            Linea = Linea & PonerEspacios("", 6, "I")
            Linea = Linea & PonerEspacios("", 1, "I")
            Linea = Linea & PonerEspacios("", 8, "I")
            EscribirFichero(NombreFichDiario, Linea)

            ' An account record is appended for each invoice handled, so a batch repeats the same
            ' sales account record once per invoice.
            Linea = PonerEspacios(CuentaVentas, 12, "D")
            Linea = Linea & PonerEspacios(ConceptoVentas, 40, "D")
            Linea = Linea & PonerEspacios("", 15, "I")
            Linea = Linea & PonerEspacios("", 35, "I")
            Linea = Linea & PonerEspacios("", 25, "I")
            Linea = Linea & PonerEspacios("", 20, "I")
            Linea = Linea & PonerEspacios("", 5, "I")
            Linea = Linea & PonerEspacios("F", 1, "I")
            Linea = Linea & PonerEspacios("", 5, "I")
            Linea = Linea & PonerEspacios("F", 1, "I")
            Linea = Linea & PonerEspacios("F", 1, "I")
            Linea = Linea & PonerEspacios("", 1, "I")
            Linea = Linea & PonerEspacios("", 9, "I")
            Linea = Linea & PonerEspacios("", 12, "I")
            Linea = Linea & PonerEspacios("", 12, "I")
            Linea = Linea & PonerEspacios("F", 1, "I")
            Linea = Linea & PonerEspacios("", 12, "I")
            EscribirFichero(NombreFichApunte, Linea)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EscribirLinea705", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Throw

        End Try

    End Sub

    ''' <summary>
    ''' Writes the VAT posting on CCIVAVenta with the customer as counterpart, then a record for
    ''' that VAT account; with no Try of its own, its errors show only the outer message.
    ''' </summary>
    Private Sub EscribirLineaIVA(ByVal Fila As DataRow)

        Linea = PonerEspacios(NumAsiento, 6, "I")
        Linea = Linea & PonerEspacios(Format(CDate(Fila.Item("Fecha")), "yyyyMMdd"), 8, "I")
        Linea = Linea & PonerEspacios(Fila.Item("CCIVAVenta"), 12, "D")

        ' Here an empty CCCliente also falls back, while the customer and sales lines fall back
        ' only on null.
        If Not IsDBNull(Fila.Item("CCCliente")) AndAlso Not Fila.Item("CCCliente").ToString = "" Then
            Linea = Linea & PonerEspacios(Fila.Item("CCCliente"), 12, "D")
        Else
            Dim DTCentro As New DataTable
            DTCentro = NegFichas.EjecutarSelect("SELECT * FROM EmpContabilidad WHERE idEmpContabilidad=1", NEGGeneral.General.tipoAcceso.SQLServer)
            If DTCentro.Rows.Count > 0 Then
                Linea = Linea & PonerEspacios(DTCentro.Rows(0).Item("CCCliente"), 12, "D")
            Else
                Linea = Linea & PonerEspacios("", 12, "D")
            End If
        End If

        Linea = Linea & PonerEspacios("0.00", 16, "I") 'importe euros
        Linea = Linea & PonerEspacios(Left((Fila.Item("NumOficial") & "-" & Fila.Item("Cliente")), 25), 25, "D")
        ' VAT times 166.386, placed after the concept: 35.99 becomes 5988.23.
        Linea = Linea & PonerEspacios(Replace(Format(Fila.Item("IVA €") * 166.386, "0.00"), ",", "."), 16, "I")
        ' Where the other lines write 0 in this eight-character column, this one puts the first
        ' eight characters of NumOficial.
        Linea = Linea & PonerEspacios(Left(Fila.Item("NumOficial"), 8), 8, "I")

        ' The converted base goes in the 16-character column the other lines fill with 0.00,
        ' followed by the rate: TipoIVA 21 formats as 21.00, exactly five characters, and 4 as "
        ' 4.00".
        Linea = Linea & PonerEspacios(Replace(Format(Fila.Item("BaseImponible") * 166.386, "0.00"), ",", "."), 16, "I")
        Linea = Linea & PonerEspacios(Replace(Format(Fila.Item("TipoIVA"), "0.00"), ",", "."), 5, "I")
        Linea = Linea & PonerEspacios("0.00", 5, "I")
        Linea = Linea & PonerEspacios(Right(Fila.Item("NumOficial"), 10), 10, "I")
        Linea = Linea & PonerEspacios("", 3, "I")
        Linea = Linea & PonerEspacios("", 6, "I")
        Linea = Linea & PonerEspacios("", 1, "I")
        Linea = Linea & PonerEspacios("", 6, "I")
        Linea = Linea & PonerEspacios("", 1, "I")
        Linea = Linea & PonerEspacios("", 6, "I")
        Linea = Linea & PonerEspacios("0.000000", 16, "I")
        Linea = Linea & PonerEspacios("0.00", 16, "I")
        Linea = Linea & PonerEspacios("0.00", 16, "I")
        Linea = Linea & PonerEspacios("", 1, "I")
        Linea = Linea & PonerEspacios("0.00", 1, "I")
        Linea = Linea & PonerEspacios("0.00", 4, "I")
        Linea = Linea & PonerEspacios("0.00", 5, "I")
        Linea = Linea & PonerEspacios("0.00", 16, "I")
        Linea = Linea & PonerEspacios("2", 1, "I")
        Linea = Linea & PonerEspacios("0.00", 16, "I")
        ' Euro VAT and base fill the second and third amounts after the type flag.
        Linea = Linea & PonerEspacios(Replace(Format(Fila.Item("IVA €"), "0.00"), ",", "."), 16, "I")
        Linea = Linea & PonerEspacios(Replace(Format(Fila.Item("BaseImponible"), "0.00"), ",", "."), 16, "I")
        Linea = Linea & PonerEspacios("", 1, "I")
        Linea = Linea & PonerEspacios("", 10, "I")
        Linea = Linea & PonerEspacios("F", 1, "I")
        Linea = Linea & PonerEspacios("0", 8, "I")
        Linea = Linea & PonerEspacios("0.00", 16, "I")
        Linea = Linea & PonerEspacios("0.00", 16, "I")
        Linea = Linea & PonerEspacios("", 1, "I")
        Linea = Linea & PonerEspacios("", 8, "I")
        Linea = Linea & PonerEspacios("", 1, "I")
        Linea = Linea & PonerEspacios("", 1, "I")
        Linea = Linea & PonerEspacios("", 6, "I")
        Linea = Linea & PonerEspacios("", 1, "I")
        Linea = Linea & PonerEspacios("", 6, "I")
        Linea = Linea & PonerEspacios("", 6, "I")
        Linea = Linea & PonerEspacios("", 1, "I")
        Linea = Linea & PonerEspacios("", 8, "I")
        EscribirFichero(NombreFichDiario, Linea)

        Linea = PonerEspacios(Fila.Item("CCIVAVenta"), 12, "D")
        ' The rate is appended as the raw TipoIVA value, and the whole description is cut to 40
        ' characters.
        Linea = Linea & PonerEspacios("H.P. Iva Devengado " & Fila.Item("TipoIVA") & "%", 40, "D")
        Linea = Linea & PonerEspacios("", 15, "I")
        Linea = Linea & PonerEspacios("", 35, "I")
        Linea = Linea & PonerEspacios("", 25, "I")
        Linea = Linea & PonerEspacios("", 20, "I")
        Linea = Linea & PonerEspacios("", 5, "I")
        Linea = Linea & PonerEspacios("F", 1, "I")
        Linea = Linea & PonerEspacios("", 5, "I")
        Linea = Linea & PonerEspacios("F", 1, "I")
        Linea = Linea & PonerEspacios("F", 1, "I")
        ' This account record carries G in the column the customer and sales records leave blank.
        Linea = Linea & PonerEspacios("G", 1, "I")
        Linea = Linea & PonerEspacios("", 9, "I")
        Linea = Linea & PonerEspacios("", 12, "I")
        Linea = Linea & PonerEspacios("", 12, "I")
        Linea = Linea & PonerEspacios("F", 1, "I")
        Linea = Linea & PonerEspacios("", 12, "I")
        EscribirFichero(NombreFichApunte, Linea)

    End Sub

    ''' <summary>
    ''' Writes the withholding posting from IRPFEur as balanced by CuadrarAsientos, on the CCVenta
    ''' column (not CCVentas) or blanks, with no counterpart and no document number; no account
    ''' record is written for it.
    ''' </summary>
    Private Sub EscribirLineaIRPF(ByVal Fila As DataRow)
        Try

            Linea = PonerEspacios(NumAsiento, 6, "I")
            Linea = Linea & PonerEspacios(Format(CDate(Fila.Item("Fecha")), "yyyyMMdd"), 8, "I")

            If Not IsDBNull(Fila.Item("CCVenta")) Then
                Linea = Linea & PonerEspacios(Fila.Item("CCVenta"), 12, "D")
            Else
                Linea = Linea & PonerEspacios("", 12, "D")
            End If

            Linea = Linea & PonerEspacios("", 12, "I")
            ' The converted amount sits before the concept, on the same side as the customer
            ' total: 15.00 gives 2495.79.
            Linea = Linea & PonerEspacios(Replace(Format(IRPFEur * 166.386, "0.00"), ",", "."), 16, "I")

            Linea = Linea & PonerEspacios(Left((Fila.Item("NumOficial") & "-" & Fila.Item("Cliente")), 25), 25, "D")

            Linea = Linea & PonerEspacios("0.00", 16, "I")
            Linea = Linea & PonerEspacios("0", 8, "I")
            Linea = Linea & PonerEspacios("0.00", 16, "I")
            Linea = Linea & PonerEspacios("0.00", 5, "I")
            Linea = Linea & PonerEspacios("0.00", 5, "I")
            Linea = Linea & PonerEspacios("", 10, "I")
            Linea = Linea & PonerEspacios("", 3, "I")
            Linea = Linea & PonerEspacios("", 6, "I")
            Linea = Linea & PonerEspacios("", 1, "I")
            Linea = Linea & PonerEspacios("", 6, "I")
            Linea = Linea & PonerEspacios("", 1, "I")
            Linea = Linea & PonerEspacios("", 6, "I")
            Linea = Linea & PonerEspacios("0.000000", 16, "I")
            Linea = Linea & PonerEspacios("0.00", 16, "I")
            Linea = Linea & PonerEspacios("0.00", 16, "I")
            Linea = Linea & PonerEspacios("", 1, "I")
            Linea = Linea & PonerEspacios("0.00", 1, "I")
            Linea = Linea & PonerEspacios("0.00", 4, "I")
            Linea = Linea & PonerEspacios("0.00", 5, "I")
            Linea = Linea & PonerEspacios("0.00", 16, "I")
            Linea = Linea & PonerEspacios("2", 1, "I")
            ' The euro withholding fills the first amount after the type flag, the slot the
            ' customer line uses for its total.
            Linea = Linea & PonerEspacios(Replace(Format(IRPFEur, "0.00"), ",", "."), 16, "I")
            Linea = Linea & PonerEspacios("0.00", 16, "I")
            Linea = Linea & PonerEspacios("0.00", 16, "I")
            Linea = Linea & PonerEspacios("", 1, "I")
            Linea = Linea & PonerEspacios("", 10, "I")
            Linea = Linea & PonerEspacios("F", 1, "I")
            Linea = Linea & PonerEspacios("0", 8, "I")
            Linea = Linea & PonerEspacios("0.00", 16, "I")
            Linea = Linea & PonerEspacios("0.00", 16, "I")
            Linea = Linea & PonerEspacios("", 1, "I")
            Linea = Linea & PonerEspacios("", 8, "I")
            Linea = Linea & PonerEspacios("", 1, "I")
            Linea = Linea & PonerEspacios("", 1, "I")
            Linea = Linea & PonerEspacios("", 6, "I")
            Linea = Linea & PonerEspacios("", 1, "I")
            Linea = Linea & PonerEspacios("", 6, "I")
            Linea = Linea & PonerEspacios("", 6, "I")
            Linea = Linea & PonerEspacios("", 1, "I")
            Linea = Linea & PonerEspacios("", 8, "I")
            EscribirFichero(NombreFichDiario, Linea)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EscribirLineaIRPF", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Marks one FaVenta row as posted; errors are shown and swallowed, so the loop goes on and the
    ''' invoice stays unmarked while its lines remain in the files.
    ''' </summary>
    Private Sub ActualizarFactura(ByVal pidFaVenta As Integer)

        Try
            cadenaSQL = " UPDATE FaVenta  SET Contabilizado=1  WHERE idFaVenta=" & pidFaVenta & " "
            NegFichas.EjecutarSQL(cadenaSQL, NEGGeneral.General.tipoAcceso.SQLServer)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ActualizarFactura", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub

    ''' <summary>
    ''' Returns texto fitted to NumeroEspacios characters: longer text keeps its first characters,
    ''' and shorter text is padded on the left for "I" or on the right for "D". Any other Donde
    ''' returns Nothing. Numbers are converted to text by the call, so NumAsiento 900000 arrives as
    ''' "900000".
    ''' </summary>
    Private Function PonerEspacios(ByVal texto As String, ByVal NumeroEspacios As Integer, Optional ByVal Donde As String = "I") As String

        Dim longitudtexto As Integer
        Dim resultado As String = Nothing

        ' Len of Nothing is 0, so a Nothing texto yields all spaces.
        longitudtexto = Len(texto)

        If longitudtexto > NumeroEspacios Then
            resultado = Left(texto, NumeroEspacios)
        Else
            Select Case Donde
                Case "I"
                    resultado = Space(NumeroEspacios - longitudtexto) & texto
                Case "D"
                    resultado = texto & Space(NumeroEspacios - longitudtexto)
            End Select
        End If

        Return resultado
    End Function
    ''' <summary>
    ''' Opens in append mode, creating the file if needed, writes one line ending in the platform
    ''' newline and closes at once, so no handle stays open between records. Encoding.ASCII turns
    ''' each character outside ASCII, such as ñ, accented letters or €, into ?, which keeps one byte
    ''' per character and the fixed widths intact.
    ''' </summary>
    Private Sub EscribirFichero(ByVal Fichero As String, ByVal Texto As String)
        Dim SWFichero As StreamWriter
        SWFichero = New StreamWriter(Fichero, True, System.Text.Encoding.ASCII)
        SWFichero.WriteLine(Texto)
        SWFichero.Close()
    End Sub

End Class
