Imports System.Windows.Forms
Imports NEGGeneralAdvGrid
Imports System.IO

''' <summary>
''' Builds two fixed-width text files per run. The diary file gets one line per posting: customer,
''' sales, VAT, and withholding when present. The subaccount file gets one record per posting except
''' withholding. Every field width is fixed, so changing one width shifts every later column.
''' </summary>
Public Class SPContaPlus2009Release07

    Dim NegFichas As New NEGFichas.General
    Dim cadenaSQL As String
    Dim DirFicherosConta As String
    ''' <summary>
    ''' This is the shared line buffer. Each writer starts it with a plain assignment, so nothing
    ''' carries over from the previous line.
    ''' </summary>
    Dim Linea As String
    Dim NGSql As New NEGGeneralAdvGrid.SQL
    Dim FichAsiento As Integer
    Dim FichApunte As Integer
    Dim NombreFichDiario As String
    Dim NombreFichApunte As String
    ''' <summary>
    ''' Entry number shared by every line of one invoice, which makes those lines a single entry.
    ''' </summary>
    Dim NumAsiento As Long
    ''' <summary>
    ''' Withholding amount set by CuadrarAsientos and read by EscribirLineaIRPF for the same
    ''' invoice. The withholding line uses this field, not the row's IRPFEur column.
    ''' </summary>
    Dim IRPFEur As Double
    ''' <summary>
    ''' Set when one of the current invoice's lines could not be written.
    ''' </summary>
    Dim LineaFallida As Boolean

    ''' <summary>
    ''' Each row needs the columns the writers read: Fecha, NumOficial, Cliente, CCCliente,
    ''' CCVentas, CCVenta, CCIVAVenta, Total Factura, BaseImponible, IVA €, IRPFEur, TipoIVA,
    ''' ValorReal, idFaVenta, Razon Social, CIF, domicilio, Poblacion, Provincia and CP. With no
    ''' rows nothing is written, and no file is created, because files appear only on their first
    ''' append.
    ''' </summary>
    Public Sub ExportarAContaplus2009(ByRef DTFacturas As DataTable)
        'Exporta a contaplus 2009
        Dim MTDRutasConta As New DataTable
        Dim Indice As Integer
        Try
            'Averiguamos donde estan los ficheros de contaplus
            MTDRutasConta = NegFichas.EjecutarSelect("Select DirRutaConta from CfgEmpresa", NEGGeneral.General.tipoAcceso.PermisoLectura)
            If MTDRutasConta.Rows.Count <= 0 Then
                MessageBox.Show("No tiene configurada la ruta para exportar a contabilidad. Se guardaran los ficheros en C:", "Exportar a ContaPlus 2009", MessageBoxButtons.OK, MessageBoxIcon.Information)
                DirFicherosConta = "C:\"
            Else
                If Not IsDBNull(MTDRutasConta.Rows(0).Item(0)) Then
                    DirFicherosConta = MTDRutasConta.Rows(0).Item(0)
                Else
                    MessageBox.Show("No tiene configurada la ruta para exportar a contabilidad. Se guardaran los ficheros en C:", "Exportar a ContaPlus 2009", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    DirFicherosConta = "C:\"
                End If
            End If
            'Averiguamos si existe el directorio
            If Dir(DirFicherosConta, FileAttribute.Directory) = "" Then MkDir(DirFicherosConta)
            FichAsiento = FreeFile()
            ' Both names carry a timestamp to the second, so each run starts a new pair of files.
            ' HH is the 24-hour clock. Nothing is created here;
            ' EscribirFichero creates each file on its first append.
            NombreFichDiario = DirFicherosConta & "\SPConta2009_Diario" & Format(Date.Now, "yyyyMMdd") & "H" & Format(Now, "HHmmss") & ".txt"
            FichApunte = FreeFile()
            NombreFichApunte = DirFicherosConta & "\SPConta2009_SubCuenta" & Format(Date.Now, "yyyyMMdd") & "H" & Format(Now, "HHmmss") & ".txt"
            ' Entry numbers start at 900000. The 6-wide field holds up to 999999; PonerEspacios
            ' cuts longer numbers to their first six digits, so 1000000 is written as 100000.
            NumAsiento = 900000
            ' CuadrarAsientos must run before the writers because it sets IRPFEur for the
            ' withholding line. Each step below catches its own errors; an invoice whose line
            ' writing fails is left unmarked. Only failures outside those handlers
            ' reach the Catch below and stop the remaining invoices: reading ValorReal, and the
            ' account lookups at the top of EscribirLinea705.
            For Indice = 0 To DTFacturas.Rows.Count - 1
                LineaFallida = False
                'Cliente
                CuadrarAsientos(DTFacturas.Rows(Indice))
                EscribirLineaCliente(DTFacturas.Rows(Indice))
                'Datos 705
                EscribirLinea705(DTFacturas.Rows(Indice))
                'Datos del IVA
                EscribirLineaIVA(DTFacturas.Rows(Indice))
                'Datos IRPF
                If DTFacturas.Rows(Indice).Item("ValorReal") <> "0" Then
                    ' Written only when ValorReal differs from "0". This posting has no subaccount
                    ' record.
                    EscribirLineaIRPF(DTFacturas.Rows(Indice))
                End If
                'Actualizamos la factura
                If Not LineaFallida Then ActualizarFactura(DTFacturas.Rows(Indice).Item("idFaVenta"))
                ' Incremented only after the invoice is handled, so all of its lines share the
                ' current number.
                NumAsiento = NumAsiento + 1
            Next
        Catch ex As Exception
            ' Invoices handled before the error stay marked, and their lines stay in the files.
            ' The remaining rows are not exported.
            MessageBox.Show(ex.Message, "NEG - ExportarAContaplus2009", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Checks that invoice total plus withholding equals base plus VAT. A gap of up to one cent is
    ''' absorbed into the withholding, both in FaVenta and in IRPFEur. A larger gap only shows a
    ''' warning, and the invoice is still written and marked.
    ''' </summary>
    Private Sub CuadrarAsientos(ByVal Fila As DataRow)
        Try
            Dim Ingreso As Double
            Dim TotalFactura As Double
            Dim Diferencia As Double
            IRPFEur = 0
            If Not IsDBNull(Fila.Item("IRPFEur")) Then IRPFEur = Fila.Item("IRPFEur")
            ' Example: total 106.00 + withholding 15.00 = 121.00, and base 100.00 + VAT 21.00 =
            ' 121.00, so the invoice balances.
            TotalFactura = Fila.Item("Total Factura") + Fila.Item("IRPFEur")
            Ingreso = Fila.Item("BaseImponible") + Fila.Item("IVA €")

            ' Diferencia is the gap rounded to two decimals, formatted and read back as Double, so
            ' a residue that rounds to 0.00 counts as balanced.
            Diferencia = Format(TotalFactura - Ingreso, "#,##0.00")
            If Diferencia <> 0 Then
                If TotalFactura > Ingreso Then
                    ' A rounded gap of 0.01 moves a full cent. With total 106.01 and
                    ' withholding 15.00 against 121.00, the withholding drops to 14.99.
                    If Diferencia <= 0.01 Then
                        ' The update is relative to the stored value. The DataRow keeps its old
                        ' IRPFEur, so later steps must use the IRPFEur field.
                        NGSql.EjecutarSQL(" UPDATE FaVenta  SET IRPFEur=" & "IRPFEur-0.01" & "  WHERE idFaVenta=" & Fila("idFaVenta") & " ", NEGGeneralAdvGrid.Grid.tipoAcceso.PermisoLectura)
                        IRPFEur = Fila.Item("IRPFEur") - 0.01
                    Else
                        ' IRPFEur keeps the row's value on this path.
                        MessageBox.Show("¡¡¡ Atencion !!! Asiento descuadrado Nº de Factura : " & Fila("NumOficial").ToString, "Asiento descuadrado", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                Else
                    Diferencia = Format(Ingreso - TotalFactura, "#,##0.00")
                    ' Tests the rounded gap; a gap that rounds to 0.00 never reaches here.
                    If Diferencia <= 0.01 Then
                        NGSql.EjecutarSQL(" UPDATE FaVenta  SET IRPFEur=" & "IRPFEur + 0.01" & "  WHERE idFaVenta=" & Fila("idFaVenta") & " ", NEGGeneralAdvGrid.Grid.tipoAcceso.PermisoLectura)
                        IRPFEur = Fila.Item("IRPFEur") + 0.01
                    Else
                        MessageBox.Show("¡¡¡ Atencion !!! Asiento descuadrado Nº de Factura : " & Fila("NumOficial").ToString, "Asiento descuadrado", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                End If
            Else
                ' Balanced invoice: the row's withholding is used unchanged.
                IRPFEur = Fila.Item("IRPFEur")
            End If
        Catch ex As Exception
            ' After an error here, IRPFEur holds the row's value, or 0 when it is null.
            MessageBox.Show(ex.Message, "NEG - CuadrarAsientos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Customer line: subaccount is the customer account, counter-account is the sales account, and
    ''' the amount is the invoice total. It then appends the customer's subaccount record.
    ''' </summary>
    Private Sub EscribirLineaCliente(ByVal Fila As DataRow)
        'Linea del cliente
        Dim CtaVentas As String
        Dim DesCtaVentas As String
        'CCVentas
        CtaVentas = ""
        DesCtaVentas = ""

        Try
            ' Amounts are multiplied by 166.386 and formatted with two decimals. The decimal comma
            ' that Format gives under a comma culture is replaced by a dot, so a total of 121.00
            ' is written as 20132.71. The unscaled total goes in the later ImpuestoI slot.
            Linea = PonerEspacios(NumAsiento, 6)
            'Fecha
            Linea = Linea & PonerEspacios(Format(CDate(Fila("Fecha")), "yyyyMMdd"), 8)
            'Codigo Subcuenta
            If Not IsDBNull(Fila.Item("CCCliente")) Then
                ' Account order: the row's CCCliente, then the EmpContabilidad row with
                ' idEmpContabilidad=1, then 12 blanks.
                Linea = Linea & PonerEspacios(Fila.Item("CCCliente"), 12, "D")
            Else
                'Miraremos la config de la empresa
                Dim MTEmpresa As New DataTable
                ' Only idEmpContabilidad=1 is consulted. With no such row the subaccount is 12
                ' blanks.
                MTEmpresa = NegFichas.EjecutarSelect("SELECT * FROM EmpContabilidad WHERE idEmpContabilidad=1", NEGGeneral.General.tipoAcceso.PermisoLectura)
                If MTEmpresa.Rows.Count > 0 Then
                    Linea = Linea & PonerEspacios(MTEmpresa.Rows(0).Item("CCCliente"), 12, "D")
                Else
                    Linea = Linea & PonerEspacios("", 12, "D")
                End If
            End If
            'Contrapartida
            If Not IsDBNull(Fila.Item("CCVentas")) Then
                ' The fallback takes the first CFGEMPRESA row. An empty table makes Rows(0) throw,
                ' which ends this line through the Catch before anything is written.
                CtaVentas = CtaVentas & PonerEspacios(Fila.Item("CCVentas"), 12, "D")
            Else
                'Miramos la cuenta de contabilidad
                CtaVentas = NegFichas.EjecutarSelect(" SELECT CCVentas FROM CFGEMPRESA", NEGGeneral.General.tipoAcceso.PermisoLectura).Rows(0).Item("CCVentas").ToString
            End If
            ' Padding here also brings the CFGEMPRESA value to 12 characters. The already padded
            ' row value is unchanged.
            Linea = Linea & PonerEspacios(CtaVentas, 12, "D")
            'Importe de la perdida TotalFactura
            Linea = Linea & PonerEspacios(Replace(Format(Fila.Item("Total Factura") * 166.386, "0.00"), ",", "."), 16)
            'Documento
            Linea = Linea & PonerEspacios(Microsoft.VisualBasic.Left(Fila.Item("NumOficial") & "-" & Fila.Item("Cliente"), 25), 25, "D")
            'Punteo
            Linea = Linea & PonerEspacios("0.00", 16)
            'FecPunteo
            Linea = Linea & PonerEspacios("0", 8)
            'Ctrl
            Linea = Linea & PonerEspacios("0.00", 16)
            'Canal
            Linea = Linea & PonerEspacios("0.00", 5)
            'Clave de la perdida Dejar en blanco
            Linea = Linea & PonerEspacios("0.00", 5)
            'Numero de la factura
            Linea = Linea & PonerEspacios(Microsoft.VisualBasic.Right(Fila("NumOficial"), 10), 10)
            'Opcion30
            Linea = Linea & PonerEspacios("", 3)
            'ConceptoEx
            Linea = Linea & PonerEspacios("", 6)
            'TipoRetencion
            Linea = Linea & PonerEspacios("", 1)
            'ConceptoR
            Linea = Linea & PonerEspacios("", 6)
            'TipoGasto
            Linea = Linea & PonerEspacios("", 1)
            'BasesRetencion
            Linea = Linea & PonerEspacios("", 6)
            'CambioM
            Linea = Linea & PonerEspacios("0.000000", 16)
            'Moneda
            Linea = Linea & PonerEspacios("0.00", 16)
            'Divisa
            Linea = Linea & PonerEspacios("0.00", 16)
            'Inversion
            Linea = Linea & PonerEspacios("", 1)
            'TipoIVA
            Linea = Linea & PonerEspacios("0.00", 1)
            'PorcenRe
            Linea = Linea & PonerEspacios("0.00", 4)
            'CuotaRe
            Linea = Linea & PonerEspacios("0.00", 5)
            'IVADEduc
            Linea = Linea & PonerEspacios("0.00", 16)
            'NumSerieD
            Linea = Linea & PonerEspacios("2", 1)
            'ImpuestoI
            Linea = Linea & PonerEspacios(Replace(Format(Fila.Item("Total Factura"), "0.00"), ",", "."), 16)
            'BImpIva
            Linea = Linea & PonerEspacios("0.00", 16)
            'Recargo
            Linea = Linea & PonerEspacios("0.00", 16)
            'EsInversion
            Linea = Linea & PonerEspacios("", 1)
            'CodTrascen
            Linea = Linea & PonerEspacios("", 10)
            'SuplidoCS
            Linea = Linea & PonerEspacios("F", 1)
            'CodCta
            Linea = Linea & PonerEspacios("0", 8)
            'ImporteSu
            Linea = Linea & PonerEspacios("0.00", 16)
            'IvaDeduci
            Linea = Linea & PonerEspacios("0.00", 16)
            'NumFactATR
            Linea = Linea & PonerEspacios("", 1)
            'FechaOPAT
            Linea = Linea & PonerEspacios("", 8)
            'ClaveOpPAT
            Linea = Linea & PonerEspacios("", 1)
            'TipoRectif
            Linea = Linea & PonerEspacios("", 1)
            'FechaFDesde
            Linea = Linea & PonerEspacios("", 6)
            'FechaFHasta
            Linea = Linea & PonerEspacios("", 1)
            'FechaFC
            Linea = Linea & PonerEspacios("", 6)
            'FechaDUA
            Linea = Linea & PonerEspacios("", 6)
            'EjercicioF
            Linea = Linea & PonerEspacios("", 1)
            'BaseryDu
            Linea = Linea & PonerEspacios("", 8)
            'CuotasySo
            Linea = Linea & PonerEspacios("", 8)
            'IdentificC
            Linea = Linea & PonerEspacios("", 5)
            'IdFiscal
            Linea = Linea & PonerEspacios("", 10)
            'RE
            Linea = Linea & PonerEspacios("0.00", 5)
            'CuotaRequi
            Linea = Linea & PonerEspacios("0.00", 5)
            'Factura exp
            Linea = Linea & PonerEspacios("", 6)
            'Compensaci
            Linea = Linea & PonerEspacios("0.00", 16)
            'Descripcio
            Linea = Linea & PonerEspacios("", 100)

            '-->Analitica
            '-->NumDoc1
            Linea = Linea & PonerEspacios("", 50)
            '-->NumDoc2
            Linea = Linea & PonerEspacios("", 50)
            '-->BienInv
            Linea = Linea & PonerEspacios("", 1)
            '-->Fech_Real
            Linea = Linea & PonerEspacios("", 8)
            '-->Proyecto
            Linea = Linea & PonerEspacios("", 40)
            '-->Destino
            Linea = Linea & PonerEspacios("", 40)
            '-->PorcenterP
            Linea = Linea & PonerEspacios("", 1)
            '-->Modo
            Linea = Linea & PonerEspacios("", 15)
            '-->DescMovi
            Linea = Linea & PonerEspacios("", 40)
            '-->AccDelegac
            Linea = Linea & PonerEspacios("", 9)
            '-->NumDocum2
            Linea = Linea & PonerEspacios("", 1)
            '-->DelegDoc
            Linea = Linea & PonerEspacios("", 10)
            '-->DelegDest
            Linea = Linea & PonerEspacios("", 1)
            '-->AccDest
            Linea = Linea & PonerEspacios("", 1)
            '-->ImporteEx
            Linea = Linea & PonerEspacios("0.00", 16)
            '-->TImpue2
            Linea = Linea & PonerEspacios("", 12)
            '-->Iva13
            Linea = Linea & PonerEspacios("", 1)
            '-->WebId/Ref
            Linea = Linea & PonerEspacios("", 40)
            '-->Tipo Cambio2
            Linea = Linea & PonerEspacios("", 1)
            '-->Moneda2
            Linea = Linea & PonerEspacios("", 1)

            'Fichero Asientos Datos Redondeados
            EscribirFichero(NombreFichDiario, Linea)

            'Fichero de subcuentas
            'Si estan con cta de ventas directamente a cliente
            If Not IsDBNull(Fila.Item("CCCliente")) Then
                ' The customer's record is keyed by the customer account, then the company's.
                Linea = PonerEspacios(Fila.Item("CCCliente"), 12, "D")
            ElseIf Not IsDBNull(Fila.Item("CCCliente")) And Fila.Item("CCVentas").ToString = "" Then
                ' Never taken: a non-null CCCliente is taken by the test above.
                Linea = PonerEspacios(Fila.Item("CCCliente"), 12, "D")
            Else
                'Miramos la cuenta de contabilidad
                Dim MTEmpresa As New DataTable
                ' Same fallback as the journal line: company account or 12 blanks.
                MTEmpresa = NegFichas.EjecutarSelect("SELECT * FROM EmpContabilidad WHERE idEmpContabilidad=1", NEGGeneral.General.tipoAcceso.PermisoLectura)
                If MTEmpresa.Rows.Count > 0 Then
                    Linea = PonerEspacios(MTEmpresa.Rows(0).Item("CCCliente"), 12, "D")
                Else
                    Linea = PonerEspacios("", 12, "D")
                End If
            End If
            'Nombre Subcuenta
            Linea = Linea & PonerEspacios(Fila.Item("Razon Social"), 40, "D")
            'Domicilio
            'NIF
            Linea = Linea & PonerEspacios(Fila.Item("CIF"), 15, "D")
            ' Record order is name (40), tax id (15), address (35), town (25), province (20),
            ' postcode (5). A DBNull in any of these columns fails the conversion to String. That
            ' ends this method through its Catch after the journal line was already appended.
            Linea = Linea & PonerEspacios(Fila.Item("domicilio"), 35, "D")
            'Poblacion
            Linea = Linea & PonerEspacios(Fila.Item("Poblacion"), 25, "D")
            'Provincia
            Linea = Linea & PonerEspacios(Fila.Item("Provincia"), 20, "D")
            'CP
            Linea = Linea & PonerEspacios(Fila.Item("CP"), 5, "D")
            'Diferido
            Linea = Linea & PonerEspacios("F", 1)
            'GrupoCongl
            Linea = Linea & PonerEspacios("", 5)
            'NIF
            Linea = Linea & PonerEspacios("F", 1)
            'Tipo de Diferido
            Linea = Linea & PonerEspacios("F", 1)
            'Valor en Riesgo
            Linea = Linea & PonerEspacios("", 1)
            'idTesoFactoring
            Linea = Linea & PonerEspacios("", 9)
            'CtaPuente Normalización SEPA
            Linea = Linea & PonerEspacios("", 12)
            'Cod IBAN
            Linea = Linea & PonerEspacios("", 12)
            'Banco SEPA
            Linea = Linea & PonerEspacios("F", 1)
            'Ruta XML SEPA
            Linea = Linea & PonerEspacios("", 12)
            'C.PresupTe
            Linea = Linea & PonerEspacios("0.00", 5)
            'CuotaPresupTe
            Linea = Linea & PonerEspacios("0.00", 5)
            'Cod BarrasCta
            Linea = Linea & PonerEspacios("", 15)
            '-->DirDoc/Liquid
            Linea = Linea & PonerEspacios("", 50)
            '-->DirDocTer
            Linea = Linea & PonerEspacios("", 100)
            '-->BienInv
            Linea = Linea & PonerEspacios("", 1)
            '-->Fech_Real
            Linea = Linea & PonerEspacios("", 2)
            '-->Proyecto
            Linea = Linea & PonerEspacios("", 9)
            '-->Destino
            Linea = Linea & PonerEspacios("", 40)
            '-->PorcenterP
            Linea = Linea & PonerEspacios("", 1)
            '-->Modo
            Linea = Linea & PonerEspacios("", 1)
            ' One record is appended per invoice, so a customer with several invoices appears once
            ' per invoice.
            EscribirFichero(NombreFichApunte, Linea)
        Catch ex As Exception
            LineaFallida = True
            MessageBox.Show(ex.Message, "NEG - EscribirLineaCliente", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Sales line: subaccount is the sales account, counter-account is the customer account, and
    ''' the amount is the taxable base.
    ''' </summary>
    Private Sub EscribirLinea705(ByVal Fila As DataRow)
        Dim CtaVentas As String
        Dim DesCtaVentas As String
        'CCVentas
        CtaVentas = ""
        DesCtaVentas = ""
        ' These lookups sit outside the Try. A failure here, such as an empty CFGEMPRESA, reaches
        ' the caller's Catch and stops the whole export.
        If Not IsDBNull(Fila.Item("CCVentas")) Then
            CtaVentas = CtaVentas & PonerEspacios(Fila.Item("CCVentas"), 12, "D")
        Else
            'Miramos la cuenta de contabilidad
            CtaVentas = NegFichas.EjecutarSelect(" SELECT CCVentas FROM CFGEMPRESA", NEGGeneral.General.tipoAcceso.PermisoLectura).Rows(0).Item("CCVentas").ToString
        End If
        ' The description always comes from CFGEMPRESA, even when the row supplies its own
        ' CCVentas.
        DesCtaVentas = NegFichas.EjecutarSelect(" SELECT DesCCVentas FROM CFGEMPRESA", NEGGeneral.General.tipoAcceso.PermisoLectura).Rows(0).Item("DesCCVentas").ToString

        Try
            ' Same widths as the customer line. The first 16-wide amount slot is "0.00", and the
            ' scaled base goes in the 16-wide slot after the document field: base 100.00 is
            ' written as 16638.60.
            Linea = PonerEspacios(NumAsiento, 6)
            'Fecha
            Linea = Linea & PonerEspacios(Format(CDate(Fila("Fecha")), "yyyyMMdd"), 8)
            'Codigo Subcuenta
            Linea = Linea & PonerEspacios(CtaVentas, 12, "D")
            'Contrapartida
            If Not IsDBNull(Fila.Item("CCCliente")) Then
                Linea = Linea & PonerEspacios(Fila.Item("CCCliente"), 12, "D")
            Else
                'Miramos la config de la empresa
                Dim MTEmpresa As New DataTable
                MTEmpresa = NegFichas.EjecutarSelect("SELECT * FROM EmpContabilidad WHERE idEmpContabilidad=1", NEGGeneral.General.tipoAcceso.PermisoLectura)
                If MTEmpresa.Rows.Count > 0 Then
                    Linea = Linea & PonerEspacios(MTEmpresa.Rows(0).Item("CCCliente"), 12, "D")
                Else
                    Linea = Linea & PonerEspacios("", 12, "D")
                End If
            End If
            'Contrapartida
            Linea = Linea & PonerEspacios("0.00", 16)
            'Documento
            Linea = Linea & PonerEspacios(Microsoft.VisualBasic.Left(Fila.Item("NumOficial") & "-" & Fila.Item("Cliente"), 25), 25, "D")
            'Importe de la perdida TotalFactura
            Linea = Linea & PonerEspacios(Replace(Format(Fila.Item("BaseImponible") * 166.386, "0.00"), ",", "."), 16)
            'Punteo
            Linea = Linea & PonerEspacios("0", 8)
            'FecPunteo
            Linea = Linea & PonerEspacios("0.00", 16)
            'Ctrl
            Linea = Linea & PonerEspacios("0.00", 5)
            'Canal
            Linea = Linea & PonerEspacios("0.00", 5)
            'Clave de la perdida Dejar en blanco
            'Numero de la factura
            Linea = Linea & PonerEspacios(Microsoft.VisualBasic.Right(Fila("NumOficial"), 10), 10)
            'Opcion30
            Linea = Linea & PonerEspacios("", 3)
            'ConceptoEx
            Linea = Linea & PonerEspacios("", 6)
            'TipoRetencion
            Linea = Linea & PonerEspacios("", 1)
            'ConceptoR
            Linea = Linea & PonerEspacios("", 6)
            'TipoGasto
            Linea = Linea & PonerEspacios("", 1)
            'BasesRetencion
            Linea = Linea & PonerEspacios("", 6)
            'CambioM
            Linea = Linea & PonerEspacios("0.000000", 16)
            'Moneda
            Linea = Linea & PonerEspacios("0.00", 16)
            'Divisa
            Linea = Linea & PonerEspacios("0.00", 16)
            'Inversion
            Linea = Linea & PonerEspacios("", 1)
            'TipoIVA
            Linea = Linea & PonerEspacios("0.00", 1)
            'PorcenRe
            Linea = Linea & PonerEspacios("0.00", 4)
            'CuotaRe
            Linea = Linea & PonerEspacios("0.00", 5)
            'IVADEduc
            Linea = Linea & PonerEspacios("0.00", 16)
            'NumSerieD
            Linea = Linea & PonerEspacios("2", 1)
            'ImpuestoI
            Linea = Linea & PonerEspacios("0.00", 16)
            'BImpIva
            Linea = Linea & PonerEspacios(Replace(Format(Fila.Item("BaseImponible"), "0.00"), ",", "."), 16)
            'Recargo
            Linea = Linea & PonerEspacios("0.00", 16)
            'EsInversion
            Linea = Linea & PonerEspacios("", 1)
            'CodTrascen
            Linea = Linea & PonerEspacios("", 10)
            'SuplidoCS
            Linea = Linea & PonerEspacios("F", 1)
            'CodCta
            Linea = Linea & PonerEspacios("0", 8)
            'ImporteSu
            Linea = Linea & PonerEspacios("0.00", 16)
            'IvaDeduci
            Linea = Linea & PonerEspacios("0.00", 16)
            'NumFactATR
            Linea = Linea & PonerEspacios("", 1)
            'FechaOPAT
            Linea = Linea & PonerEspacios("", 8)
            'ClaveOpPAT
            Linea = Linea & PonerEspacios("", 1)
            'TipoRectif
            Linea = Linea & PonerEspacios("", 1)
            'FechaFDesde
            Linea = Linea & PonerEspacios("", 6)
            'FechaFHasta
            Linea = Linea & PonerEspacios("", 1)
            'FechaFC
            Linea = Linea & PonerEspacios("", 6)
            'FechaDUA
            Linea = Linea & PonerEspacios("", 6)
            'EjercicioF
            Linea = Linea & PonerEspacios("", 1)
            'BaseryDu
            Linea = Linea & PonerEspacios("", 8)
            'CuotasySo
            Linea = Linea & PonerEspacios("", 8)
            'IdentificC
            Linea = Linea & PonerEspacios("", 5)
            'IdFiscal
            Linea = Linea & PonerEspacios("", 10)
            'RE
            Linea = Linea & PonerEspacios("0.00", 5)
            'CuotaRequi
            Linea = Linea & PonerEspacios("0.00", 5)
            'Factura exp
            Linea = Linea & PonerEspacios("", 6)
            'Compensaci
            Linea = Linea & PonerEspacios("0.00", 16)
            'Descripcio
            Linea = Linea & PonerEspacios("", 100)

            '-->Analitica
            '-->NumDoc1
            Linea = Linea & PonerEspacios("", 50)
            '-->NumDoc2
            Linea = Linea & PonerEspacios("", 50)
            '-->BienInv
            Linea = Linea & PonerEspacios("", 1)
            '-->Fech_Real
            Linea = Linea & PonerEspacios("", 8)
            '-->Proyecto
            Linea = Linea & PonerEspacios("", 40)
            '-->Destino
            Linea = Linea & PonerEspacios("", 40)
            '-->PorcenterP
            Linea = Linea & PonerEspacios("", 1)
            '-->Modo
            Linea = Linea & PonerEspacios("", 15)
            '-->DescMovi
            Linea = Linea & PonerEspacios("", 40)
            '-->AccDelegac
            Linea = Linea & PonerEspacios("", 9)
            '-->NumDocum2
            Linea = Linea & PonerEspacios("", 1)
            '-->DelegDoc
            Linea = Linea & PonerEspacios("", 10)
            '-->DelegDest
            Linea = Linea & PonerEspacios("", 1)
            '-->AccDest
            Linea = Linea & PonerEspacios("", 1)
            '-->ImporteEx
            Linea = Linea & PonerEspacios("0.00", 16)
            '-->TImpue2
            Linea = Linea & PonerEspacios("", 12)
            '-->Iva13
            Linea = Linea & PonerEspacios("", 1)
            '-->WebId/Ref
            Linea = Linea & PonerEspacios("", 40)
            '-->Tipo Cambio2
            Linea = Linea & PonerEspacios("", 1)
            '-->Moneda2
            Linea = Linea & PonerEspacios("", 1)

            'Fichero Asientos Datos Redondeados
            EscribirFichero(NombreFichDiario, Linea)

            'Fichero de subcuentas
            'Codigo Subcuenta
            Linea = PonerEspacios(CtaVentas, 12, "D")
            'Nombre Subcuenta
            Linea = Linea & PonerEspacios(DesCtaVentas, 40, "D")
            'Domicilio
            'NIF
            Linea = Linea & PonerEspacios("", 15)
            ' Sales and VAT records leave tax id and address blank but keep the same widths: 15
            ' then 35.
            Linea = Linea & PonerEspacios("", 35)
            'Poblacion
            Linea = Linea & PonerEspacios("", 25)
            'Provincia
            Linea = Linea & PonerEspacios("", 20)
            'CP
            Linea = Linea & PonerEspacios("", 5)
            'Diferido
            Linea = Linea & PonerEspacios("F", 1)
            'GrupoCongl
            Linea = Linea & PonerEspacios("", 5)
            'NIF
            Linea = Linea & PonerEspacios("F", 1)
            'Tipo de Diferido
            Linea = Linea & PonerEspacios("F", 1)
            'Valor en Riesgo
            Linea = Linea & PonerEspacios("", 1)
            'idTesoFactoring
            Linea = Linea & PonerEspacios("", 9)
            'CtaPuente Normalización SEPA
            Linea = Linea & PonerEspacios("", 12)
            'Cod IBAN
            Linea = Linea & PonerEspacios("", 12)
            'Banco SEPA
            Linea = Linea & PonerEspacios("F", 1)
            'Ruta XML SEPA
            Linea = Linea & PonerEspacios("", 12)
            'C.Presupuesto
            Linea = Linea & PonerEspacios("0.00", 5)
            'CuotaPresupuesto
            Linea = Linea & PonerEspacios("0.00", 5)
            'Cod BarrasCta
            Linea = Linea & PonerEspacios("", 15)
            '-->DirDoc/Liquid
            Linea = Linea & PonerEspacios("", 50)
            '-->DirDocTer
            Linea = Linea & PonerEspacios("", 100)
            '-->BienInv
            Linea = Linea & PonerEspacios("", 1)
            '-->Fech_Real
            Linea = Linea & PonerEspacios("", 2)
            '-->Proyecto
            Linea = Linea & PonerEspacios("", 9)
            '-->Destino
            Linea = Linea & PonerEspacios("", 40)
            '-->PorcenterP
            Linea = Linea & PonerEspacios("", 1)
            '-->Modo
            Linea = Linea & PonerEspacios("", 1)
            ' Appended once per invoice, so the same sales account recurs in the file.
            EscribirFichero(NombreFichApunte, Linea)
        Catch ex As Exception
            LineaFallida = True
            MessageBox.Show(ex.Message, "NEG - EscribirLinea705", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' VAT line: subaccount is CCIVAVenta, counter-account is the customer. There is one record,
    ''' named after the rate.
    ''' </summary>
    Private Sub EscribirLineaIVA(ByVal Fila As DataRow)
        Try
            ' The scaled VAT goes in the slot after the document, followed by the first 8
            ' characters of NumOficial, the scaled base, and the rate in 5 characters. A rate of
            ' 21 gives "21.00"; a rate of 4 gives " 4.00".
            Linea = PonerEspacios(NumAsiento, 6)
            'Fecha
            Linea = Linea & PonerEspacios(Format(CDate(Fila("Fecha")), "yyyyMMdd"), 8)
            'Codigo Subcuenta
            Linea = Linea & PonerEspacios(Fila.Item("CCIVAVenta"), 12, "D")
            'Contrapartida
            If Not IsDBNull(Fila.Item("CCCliente")) AndAlso Fila.Item("CCCliente").ToString <> "" Then
                ' A null or empty CCCliente falls back to the company's account.
                Linea = Linea & PonerEspacios(Fila.Item("CCCliente"), 12, "D")
            Else
                'Miramos la config de la empresa
                Dim MTEmpresa As New DataTable
                MTEmpresa = NegFichas.EjecutarSelect("SELECT * FROM EmpContabilidad WHERE idEmpContabilidad=1", NEGGeneral.General.tipoAcceso.PermisoLectura)
                If MTEmpresa.Rows.Count > 0 Then
                    Linea = Linea & PonerEspacios(MTEmpresa.Rows(0).Item("CCCliente"), 12, "D")
                Else
                    Linea = Linea & PonerEspacios("", 12, "D")
                End If
            End If
            'Importe de la perdida TotalFactura
            Linea = Linea & PonerEspacios("0.00", 16)
            'Documento
            Linea = Linea & PonerEspacios(Microsoft.VisualBasic.Left(Fila.Item("NumOficial") & "-" & Fila.Item("Cliente"), 25), 25, "D")
            'Punteo
            Linea = Linea & PonerEspacios(Replace(Format(Fila.Item("IVA €") * 166.386, "0.00"), ",", "."), 16)
            'FecPunteo
            Linea = Linea & PonerEspacios(Microsoft.VisualBasic.Left(Fila("NumOficial"), 8), 8)
            'Ctrl
            Linea = Linea & PonerEspacios(Replace(Format(Fila.Item("BaseImponible") * 166.386, "0.00"), ",", "."), 16)
            'Canal
            Linea = Linea & PonerEspacios(Replace(Format(Fila.Item("TipoIVA"), "0.00"), ",", "."), 5)
            'Clave de la perdida Dejar en blanco
            Linea = Linea & PonerEspacios("0.00", 5)
            'Numero de la factura
            Linea = Linea & PonerEspacios(Microsoft.VisualBasic.Right(Fila("NumOficial"), 10), 10)
            'Opcion30
            Linea = Linea & PonerEspacios("", 3)
            'ConceptoEx
            Linea = Linea & PonerEspacios("", 6)
            'TipoRetencion
            Linea = Linea & PonerEspacios("", 1)
            'ConceptoR
            Linea = Linea & PonerEspacios("", 6)
            'TipoGasto
            Linea = Linea & PonerEspacios("", 1)
            'BasesRetencion
            Linea = Linea & PonerEspacios("", 6)
            'CambioM
            Linea = Linea & PonerEspacios("0.000000", 16)
            'Moneda
            Linea = Linea & PonerEspacios("0.00", 16)
            'Divisa
            Linea = Linea & PonerEspacios("0.00", 16)
            'Inversion
            Linea = Linea & PonerEspacios("", 1)
            'TipoIVA
            Linea = Linea & PonerEspacios("0.00", 1)
            'PorcenRe
            Linea = Linea & PonerEspacios("0.00", 4)
            'CuotaRe
            Linea = Linea & PonerEspacios("0.00", 5)
            'IVADEduc
            Linea = Linea & PonerEspacios("0.00", 16)
            'NumSerieD
            Linea = Linea & PonerEspacios("2", 1)
            'ImpuestoI
            Linea = Linea & PonerEspacios("0.00", 16)
            'BImpIva
            Linea = Linea & PonerEspacios(Replace(Format(Fila.Item("IVA €"), "0.00"), ",", "."), 16)
            'Recargo
            Linea = Linea & PonerEspacios(Replace(Format(Fila.Item("BaseImponible"), "0.00"), ",", "."), 16)
            'EsInversion
            Linea = Linea & PonerEspacios("", 1)
            'CodTrascen
            Linea = Linea & PonerEspacios("", 10)
            'SuplidoCS
            Linea = Linea & PonerEspacios("F", 1)
            'CodCta
            Linea = Linea & PonerEspacios("0", 8)
            'ImporteSu
            Linea = Linea & PonerEspacios("0.00", 16)
            'IvaDeduci
            Linea = Linea & PonerEspacios("0.00", 16)
            'NumFactATR
            Linea = Linea & PonerEspacios("", 1)
            'FechaOPAT
            Linea = Linea & PonerEspacios("", 8)
            'ClaveOpPAT
            Linea = Linea & PonerEspacios("", 1)
            'TipoRectif
            Linea = Linea & PonerEspacios("", 1)
            'FechaFDesde
            Linea = Linea & PonerEspacios("", 6)
            'FechaFHasta
            Linea = Linea & PonerEspacios("", 1)
            'FechaFC
            Linea = Linea & PonerEspacios("", 6)
            'FechaDUA
            Linea = Linea & PonerEspacios("", 6)
            'EjercicioF
            Linea = Linea & PonerEspacios("", 1)
            'BaseryDu
            Linea = Linea & PonerEspacios("", 8)
            'CuotasySo
            Linea = Linea & PonerEspacios("", 8)
            'IdentificC
            Linea = Linea & PonerEspacios("", 5)
            'IdFiscal
            Linea = Linea & PonerEspacios("", 10)
            'RE
            Linea = Linea & PonerEspacios("0.00", 5)
            'CuotaRequi
            Linea = Linea & PonerEspacios("0.00", 5)
            'Factura exp
            Linea = Linea & PonerEspacios("", 6)
            'Compensaci
            Linea = Linea & PonerEspacios("0.00", 16)
            'Descripcio
            Linea = Linea & PonerEspacios("", 100)

            '-->Analitica
            '-->NumDoc1
            Linea = Linea & PonerEspacios("", 50)
            '-->NumDoc2
            Linea = Linea & PonerEspacios("", 50)
            '-->BienInv
            Linea = Linea & PonerEspacios("", 1)
            '-->Fech_Real
            Linea = Linea & PonerEspacios("", 8)
            '-->Proyecto
            Linea = Linea & PonerEspacios("", 40)
            '-->Destino
            Linea = Linea & PonerEspacios("", 40)
            '-->PorcenterP
            Linea = Linea & PonerEspacios("", 1)
            '-->Modo
            Linea = Linea & PonerEspacios("", 15)
            '-->DescMovi
            Linea = Linea & PonerEspacios("", 40)
            '-->AccDelegac
            Linea = Linea & PonerEspacios("", 9)
            '-->NumDocum2
            Linea = Linea & PonerEspacios("", 1)
            '-->DelegDoc
            Linea = Linea & PonerEspacios("", 10)
            '-->DelegDest
            Linea = Linea & PonerEspacios("", 1)
            '-->AccDest
            Linea = Linea & PonerEspacios("", 1)
            '-->ImporteEx
            Linea = Linea & PonerEspacios("0.00", 16)
            '-->TImpue2
            Linea = Linea & PonerEspacios("", 12)
            '-->Iva13
            Linea = Linea & PonerEspacios("", 1)
            '-->WebId/Ref
            Linea = Linea & PonerEspacios("", 40)
            '-->Tipo Cambio2
            Linea = Linea & PonerEspacios("", 1)
            '-->Moneda2
            Linea = Linea & PonerEspacios("", 1)

            'Fichero Asientos Datos Redondeados
            EscribirFichero(NombreFichDiario, Linea)

            'Fichero de subcuentas
            'Codigo Subcuenta
            Linea = PonerEspacios(Fila.Item("CCIVAVenta"), 12, "D")
            'Nombre Subcuenta
            Linea = Linea & PonerEspacios("H.P. Iva Devengado " & Fila.Item("TipoIVA") & "%", 40, "D")
            'Domicilio
            'NIF
            Linea = Linea & PonerEspacios("", 15)
            ' Same record order as the sales record. The name is the fixed text plus the rate, so
            ' a rate of 21 gives "H.P. Iva Devengado 21%", cut to 40.
            Linea = Linea & PonerEspacios("", 35)
            'Poblacion
            Linea = Linea & PonerEspacios("", 25)
            'Provincia
            Linea = Linea & PonerEspacios("", 20)
            'CP
            Linea = Linea & PonerEspacios("", 5)
            'Diferido
            Linea = Linea & PonerEspacios("F", 1)
            'GrupoCongl
            Linea = Linea & PonerEspacios("", 5)
            'NIF
            Linea = Linea & PonerEspacios("F", 1)
            'Tipo de Diferido
            Linea = Linea & PonerEspacios("F", 1)
            'Valor en Riesgo
            Linea = Linea & PonerEspacios("G", 1)
            'idTesoFactoring
            Linea = Linea & PonerEspacios("", 9)
            'CtaPuente Normalización SEPA
            Linea = Linea & PonerEspacios("", 12)
            'Cod IBAN
            Linea = Linea & PonerEspacios("", 12)
            'Banco SEPA
            Linea = Linea & PonerEspacios("F", 1)
            'Ruta XML SEPA
            Linea = Linea & PonerEspacios("", 12)
            'C.Presupuesto
            Linea = Linea & PonerEspacios("0.00", 5)
            'CuotaPresupuesto
            Linea = Linea & PonerEspacios("0.00", 5)
            'Cod BarrasCta
            Linea = Linea & PonerEspacios("", 15)
            '-->DirDoc/Liquid
            Linea = Linea & PonerEspacios("", 50)
            '-->DirDocTer
            Linea = Linea & PonerEspacios("", 100)
            '-->BienInv
            Linea = Linea & PonerEspacios("", 1)
            '-->Fech_Real
            Linea = Linea & PonerEspacios("", 2)
            '-->Proyecto
            Linea = Linea & PonerEspacios("", 9)
            '-->Destino
            Linea = Linea & PonerEspacios("", 40)
            '-->PorcenterP
            Linea = Linea & PonerEspacios("", 1)
            '-->Modo
            Linea = Linea & PonerEspacios("", 1)
            EscribirFichero(NombreFichApunte, Linea)
        Catch ex As Exception
            LineaFallida = True
            MessageBox.Show(ex.Message, "NEG - EscribirLineaIVA", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Withholding line, written to the diary only. The subaccount comes from column CCVenta, with
    ''' no counter-account and no invoice number. The scaled IRPFEur goes in the slot before the
    ''' document, and the unscaled one in ImpuestoI.
    ''' </summary>
    Private Sub EscribirLineaIRPF(ByVal Fila As DataRow)
        Try
            Linea = PonerEspacios(NumAsiento, 6)
            'Fecha
            Linea = Linea & PonerEspacios(Format(CDate(Fila("Fecha")), "yyyyMMdd"), 8)
            'Codigo Subcuenta
            If Not IsDBNull(Fila.Item("CCVenta")) Then
                ' A DBNull here leaves the subaccount as 12 blanks.
                Linea = Linea & PonerEspacios(Fila.Item("CCVenta"), 12, "D")
            Else
                Linea = Linea & PonerEspacios("", 12, "D")
            End If
            'Contrapartida
            Linea = Linea & PonerEspacios("", 12)
            'Importe de la perdida TotalFactura
            Linea = Linea & PonerEspacios(Replace(Format(IRPFEur * 166.386, "0.00"), ",", "."), 16)
            'Documento
            Linea = Linea & PonerEspacios(Microsoft.VisualBasic.Left(Fila.Item("NumOficial") & "-" & Fila.Item("Cliente"), 25), 25, "D")
            'Punteo
            Linea = Linea & PonerEspacios("0.00", 16)
            'FecPunteo
            Linea = Linea & PonerEspacios("0", 8)
            'Ctrl
            Linea = Linea & PonerEspacios("0.00", 16)
            'Canal
            Linea = Linea & PonerEspacios("0.00", 5)
            'Clave de la perdida Dejar en blanco
            Linea = Linea & PonerEspacios("0.00", 5)
            'Numero de la factura
            Linea = Linea & PonerEspacios("", 10)
            'Opcion30
            Linea = Linea & PonerEspacios("", 3)
            'ConceptoEx
            Linea = Linea & PonerEspacios("", 6)
            'TipoRetencion
            Linea = Linea & PonerEspacios("", 1)
            'ConceptoR
            Linea = Linea & PonerEspacios("", 6)
            'TipoGasto
            Linea = Linea & PonerEspacios("", 1)
            'BasesRetencion
            Linea = Linea & PonerEspacios("", 6)
            'CambioM
            Linea = Linea & PonerEspacios("0.000000", 16)
            'Moneda
            Linea = Linea & PonerEspacios("0.00", 16)
            'Divisa
            Linea = Linea & PonerEspacios("0.00", 16)
            'Inversion
            Linea = Linea & PonerEspacios("", 1)
            'TipoIVA
            Linea = Linea & PonerEspacios("0.00", 1)
            'PorcenRe
            Linea = Linea & PonerEspacios("0.00", 4)
            'CuotaRe
            Linea = Linea & PonerEspacios("0.00", 5)
            'IVADEduc
            Linea = Linea & PonerEspacios("0.00", 16)
            'NumSerieD
            Linea = Linea & PonerEspacios("2", 1)
            'ImpuestoI
            Linea = Linea & PonerEspacios(Replace(Format(IRPFEur, "0.00"), ",", "."), 16)
            'BImpIva
            Linea = Linea & PonerEspacios("0.00", 16)
            'Recargo
            Linea = Linea & PonerEspacios("0.00", 16)
            'EsInversion
            Linea = Linea & PonerEspacios("", 1)
            'CodTrascen
            Linea = Linea & PonerEspacios("", 10)
            'SuplidoCS
            Linea = Linea & PonerEspacios("F", 1)
            'CodCta
            Linea = Linea & PonerEspacios("0", 8)
            'ImporteSu
            Linea = Linea & PonerEspacios("0.00", 16)
            'IvaDeduci
            Linea = Linea & PonerEspacios("0.00", 16)
            'NumFactATR
            Linea = Linea & PonerEspacios("", 1)
            'FechaOPAT
            Linea = Linea & PonerEspacios("", 8)
            'ClaveOpPAT
            Linea = Linea & PonerEspacios("", 1)
            'TipoRectif
            Linea = Linea & PonerEspacios("", 1)
            'FechaFDesde
            Linea = Linea & PonerEspacios("", 6)
            'FechaFHasta
            Linea = Linea & PonerEspacios("", 1)
            'FechaFC
            Linea = Linea & PonerEspacios("", 6)
            'FechaDUA
            Linea = Linea & PonerEspacios("", 6)
            'EjercicioF
            Linea = Linea & PonerEspacios("", 1)
            'BaseryDu
            Linea = Linea & PonerEspacios("", 8)
            'CuotasySo
            Linea = Linea & PonerEspacios("", 8)
            'IdentificC
            Linea = Linea & PonerEspacios("", 5)
            'IdFiscal
            Linea = Linea & PonerEspacios("", 10)
            'RE
            Linea = Linea & PonerEspacios("0.00", 5)
            'CuotaRequi
            Linea = Linea & PonerEspacios("0.00", 5)
            'Factura exp
            Linea = Linea & PonerEspacios("", 6)
            'Compensaci
            Linea = Linea & PonerEspacios("0.00", 16)
            'Descripcio
            Linea = Linea & PonerEspacios("", 100)

            '-->Analitica
            '-->NumDoc1
            Linea = Linea & PonerEspacios("", 50)
            '-->NumDoc2
            Linea = Linea & PonerEspacios("", 50)
            '-->BienInv
            Linea = Linea & PonerEspacios("", 1)
            '-->Fech_Real
            Linea = Linea & PonerEspacios("", 8)
            '-->Proyecto
            Linea = Linea & PonerEspacios("", 40)
            '-->Destino
            Linea = Linea & PonerEspacios("", 40)
            '-->PorcenterP
            Linea = Linea & PonerEspacios("", 1)
            '-->Modo
            Linea = Linea & PonerEspacios("", 15)
            '-->DescMovi
            Linea = Linea & PonerEspacios("", 40)
            '-->AccDelegac
            Linea = Linea & PonerEspacios("", 9)
            '-->NumDocum2
            Linea = Linea & PonerEspacios("", 1)
            '-->DelegDoc
            Linea = Linea & PonerEspacios("", 10)
            '-->DelegDest
            Linea = Linea & PonerEspacios("", 1)
            '-->AccDest
            Linea = Linea & PonerEspacios("", 1)
            '-->ImporteEx
            Linea = Linea & PonerEspacios("0.00", 16)
            '-->TImpue2
            Linea = Linea & PonerEspacios("", 12)
            '-->Iva13
            Linea = Linea & PonerEspacios("", 1)
            '-->WebId/Ref
            Linea = Linea & PonerEspacios("", 40)
            '-->Tipo Cambio2
            Linea = Linea & PonerEspacios("", 1)
            '-->Moneda2
            Linea = Linea & PonerEspacios("", 1)

            'Fichero Asientos Datos Redondeados
            EscribirFichero(NombreFichDiario, Linea)
        Catch ex As Exception
            LineaFallida = True
            MessageBox.Show(ex.Message, "NEG - EscribirLineaIRPF", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Sets Contabilizado=1. The caller skips it when one of the invoice's lines failed.
    ''' </summary>
    Private Sub ActualizarFactura(ByVal pidFaVenta As Integer)
        'Marcamos la factura como contablizada
        Try
            cadenaSQL = " UPDATE FaVenta  SET Contabilizado=1  WHERE idFaVenta=" & pidFaVenta & " "
            NegFichas.EjecutarSQL(cadenaSQL, NEGGeneral.General.tipoAcceso.PermisoLectura)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "NEG - ActualizarFactura", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Pads to exactly NumeroEspacios characters. "I" right-aligns by padding on the left; "D"
    ''' left-aligns by padding on the right. Longer text is cut from the right, so ("42", 6) gives "
    ''' 42" and ("42", 6, "D") gives "42    ".
    ''' </summary>
    Private Function PonerEspacios(ByVal texto As String, ByVal NumeroEspacios As Integer, Optional ByVal Donde As String = "I") As String
        'Donde = I Colocaremos los espacios por la izquierda
        'Donde = D Colocaremos los espacios por la derecha
        Dim Longitud As Integer
        Try
            Longitud = Len(texto)
            ' Truncation keeps the leftmost characters: "0.00" in a 1-wide field becomes "0", and
            ' "0.00" in 4 stays "0.00".
            If Longitud > NumeroEspacios Then
                'Cortamos el texto
                PonerEspacios = Microsoft.VisualBasic.Left(texto, NumeroEspacios)
            Else
                ' Any Donde other than "I" or "D" returns Nothing when the text fits.
                Select Case Donde
                    Case "I"
                        PonerEspacios = Space(NumeroEspacios - Longitud) & texto
                    Case "D"
                        PonerEspacios = texto & Space(NumeroEspacios - Longitud)
                End Select
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "NEG - PonerEspacios", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

    Private Sub EscribirFichero(ByVal Fichero As String, ByVal Texto As String)
        Try
            ' Opens in append mode, creating the file if absent, so each call adds one line to the
            ' run's file. ASCII writes no byte order mark, and characters outside ASCII, such as
            ' accented letters, become "?". WriteLine ends each line with the platform newline.
            Dim FS As New StreamWriter(Fichero, True, System.Text.Encoding.ASCII)
            FS.WriteLine(Texto)
            FS.Close()
        Catch ex As Exception
            LineaFallida = True
            MessageBox.Show(ex.Message, "NEG - EscribirFichero", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class
