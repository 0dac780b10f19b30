Imports System.IO
Imports NEGGeneralAdvGrid.Grid

''' <summary>
''' Writes purchase invoices as fixed-width lines: one journal file with supplier, purchases, VAT
''' and withholding lines, and one subaccount file with one line per account used. Column positions
''' depend on every field keeping its exact width.
''' </summary>
Public Class SPContaPlus2008Compra
    Dim NegFichas As New NEGFichas.General
    Dim cadenaSQL As String
    Dim DirFicherosConta As String
    Dim NGSql As New NEGGeneralAdvGrid.SQL
    ''' <summary>
    ''' Shared buffer that each writer rebuilds from scratch before appending it to a file.
    ''' </summary>
    Dim Linea As String
    Dim FichAsiento As Integer
    Dim FichApunte As Integer
    Dim NombreFichDiario As String
    Dim NombreFichApunte As String
    Dim NumAsiento As Long
    ''' <summary>
    ''' Withholding amount for the current invoice, set by CuadrarAsientos and read by
    ''' EscribirLineaIRPF.
    ''' </summary>
    Dim IRPFEur As Double

    Sub ExportarAContaplus2008(ByRef DTFacturas As DataTable)
        Dim dt As New DataTable
        ' Only the first row of CfgEmpresa is read. An empty table or a null path both fall back
        ' to C:.
        dt = NegFichas.EjecutarSelect("Select DirRutaConta from CfgEmpresa")
        If dt.Rows.Count <= 0 Then
            MessageBox.Show("No tiene configurada la ruta para exportar a contabilidad. Se guardaran los ficheros en C:", "Exportar a ContaPlus 2008", MessageBoxButtons.OK, MessageBoxIcon.Information)
            DirFicherosConta = "C:\"
        Else
            If Not IsDBNull(dt.Rows(0)(0)) Then    'Si hay valor directorio, lo almaceno
                DirFicherosConta = dt.Rows(0)(0)
            Else
                MessageBox.Show("No tiene configurada la ruta para exportar a contabilidad. Se guardaran los ficheros en C:", "Exportar a ContaPlus 2008", MessageBoxButtons.OK, MessageBoxIcon.Information)
                DirFicherosConta = "C:\"
            End If
        End If
        'Si el directorio no existe, lo creamos
        If Dir(DirFicherosConta, FileAttribute.Directory) = "" Then
            MkDir(DirFicherosConta)
        End If

        FichAsiento = FreeFile()
        ' Both file names are built once per run, so every invoice of one export is appended to
        ' the same journal and subaccount pair.
        NombreFichDiario = DirFicherosConta & "\SPConta2008_XDiario_" & Format(Date.Now, "yyyyMMdd") & "H" & _
            Format(Now, "HHmmss") & ".txt"
        FichApunte = FreeFile()
        NombreFichApunte = DirFicherosConta & "\SPConta2008_XSubCta_" & Format(Date.Now, "yyyyMMdd") & "H" & _
            Format(Now, "HHmmss") & ".txt"
        ' Entry numbers start at 900000 and go up by one per invoice, whether or not it has
        ' withholding. They fill the six-character field up to 999999; a longer number is cut to
        ' its first six characters by PonerEspacios.
        NumAsiento = 900000
        For i As Integer = 0 To DTFacturas.Rows.Count - 1
            ' Only invoices with withholding get balanced and get a withholding line. Invoices
            ' without it produce the supplier, purchases and VAT lines only.
            If DTFacturas.Rows(i)("ValorReal") <> "0" Then
                CuadrarAsientos(DTFacturas.Rows.Item(i))
            End If
            EscribirLineaCliente(DTFacturas.Rows.Item(i))
            EscribirLinea705(DTFacturas.Rows.Item(i))
            EscribirLineaIVA(DTFacturas.Rows.Item(i))
            If DTFacturas.Rows(i)("ValorReal") <> "0" Then
                EscribirLineaIRPF(DTFacturas.Rows.Item(i))
            End If
            ' Contabilizado is set only after the invoice's lines are written. An exception from
            ' the supplier, purchases or VAT writers leaves this method before the update. Errors
            ' in the withholding line are caught there, so the invoice is still marked.
            ActualizarFactura(DTFacturas.Rows.Item(i)("idFaCompra"))
            NumAsiento = NumAsiento + 1
        Next


    End Sub

    ''' <summary>
    ''' Compares the two sides of the entry and adjusts the stored withholding by one cent when that
    ''' is the whole gap.
    ''' </summary>
    Private Sub CuadrarAsientos(ByVal Fila As DataRow)
        ' An entry balances when Total Factura plus IRPFEur equals BaseImponible plus IVA €. For
        ' example, base 100.00, VAT 21.00, withholding 15.00 and total 106.00 give 121.00 on both
        ' sides.
        IRPFEur = Fila("IRPFEur")
        Dim TotFacTmp As Double = Fila("Total Factura") + Fila("IRPFEur")
        Dim SumaTmp As Double = Fila("BaseImponible") + Fila("IVA €")
        ' The gap rounded to two decimals; a residue that rounds to 0.00 counts as balanced.
        Dim Hueco As Double = Format(TotFacTmp - SumaTmp, "#,##0.00")
        If Hueco <> 0 Then
            If TotFacTmp > SumaTmp Then     'Retenido más grande
                ' A gap of up to one cent is absorbed by lowering the stored withholding. The row
                ' itself is left unchanged, so the corrected figure travels only through IRPFEur.
                If Hueco <= 0.01 Then     'Retenido 1 centimo mas grande
                    NGSql.EjecutarSQL(" UPDATE Facompra " & _
                        " SET IRPFEur=IRPFEur-0.01 " & _
                        " WHERE idFaCompra=" & CInt(Fila("idFaCompra")) & " ")
                    ' EscribirLineaIRPF reads this field, so CuadrarAsientos must run before the
                    ' withholding line is written for the same invoice.
                    IRPFEur = Fila("IRPFEur") - 0.01
                Else
                    ' A larger gap only warns, and IRPFEur keeps the row's value. The invoice is
                    ' still exported and still marked as posted.
                    MessageBox.Show("¡¡¡ Atencion !!! Asiento descuadrado Nº de Factura : " & Fila("NumOficial").ToString, "Asiento descuadrado", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else
                ' Mirror case: total plus withholding falls short by up to one cent, so the stored
                ' withholding is raised by 0.01.
                If -Hueco <= 0.01 Then     'Retenido 1 centimo mas pequeño
                    NGSql.EjecutarSQL(" UPDATE Facompra " & _
                        " SET IRPFEur=IRPFEur + 0.01 " & _
                        " WHERE idFaCompra=" & CInt(Fila("idFaCompra")) & " ")
                    IRPFEur = Fila("IRPFEur") + 0.01
                Else
                    MessageBox.Show("¡¡¡ Atencion !!! Asiento descuadrado Nº de Factura : " & Fila("NumOficial").ToString, "Asiento descuadrado", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            End If
        Else
            IRPFEur = Fila("IRPFEur")
        End If
    End Sub

    ''' <summary>
    ''' Supplier line. The supplier account comes first and the purchases account second, and the
    ''' amount is the invoice total.
    ''' </summary>
    Private Sub EscribirLineaCliente(ByVal Fila As DataRow)
        'Cabecera
        Linea = PonerEspacios((NumAsiento), 6)  'Nºasiento
        Linea += PonerEspacios(Format(CDate(Fila.Item("Fecha")), "yyyyMMdd"), 8)  'Fecha
        Dim CCCompras As String
        Dim DesCCCompras As String
        If Not IsDBNull(Fila("CCProveedor")) Then
            Linea += PonerEspacios(Fila("CCProveedor"), 12, "D")            'D1 CC Cliente
        Else
            Dim dtCuenta As DataTable
            ' When the invoice has no supplier account, the one on EmpContabilidad row 1 is used.
            ' If that row is missing, twelve blanks keep the following columns in place.
            dtCuenta = NegFichas.EjecutarSelect("SELECT * FROM EmpContabilidad WHERE idEmpContabilidad=1")
            If dtCuenta.Rows.Count > 0 Then
                Linea += PonerEspacios(dtCuenta.Rows(0)("CCProveedor"), 12, "D")
            Else
                Linea += PonerEspacios("", 12, "D")
            End If
        End If
        CCCompras = ""
        DesCCCompras = ""
        ' Company default purchases account and its description, used when the invoice carries
        ' none.
        CCCompras = NegFichas.EjecutarSelect(" SELECT CCCompras FROM CFGEMPRESA").Rows(0)("CCCompras").ToString
        DesCCCompras = NegFichas.EjecutarSelect(" SELECT DesCCCompras FROM CFGEMPRESA").Rows(0)("DesCCCompras").ToString
        If Not IsDBNull(Fila("CCCompras")) Then
            Linea += PonerEspacios(Fila("CCCompras"), 12, "D")
        ElseIf Not IsDBNull(CCCompras) And Fila("CCCompras").ToString = "" Then
            Linea += PonerEspacios(CCCompras, 12, "D")
        End If
        Linea += PonerEspacios("0.00", 16) 'D1 divisa
        ' Concept is invoice number, a dash and the supplier, cut to 25 characters and padded on
        ' the right.
        Linea += PonerEspacios(Left(Fila("NumOficial") & "-" & Fila("Proveedor"), 25), 25, "D")    'LIBRE
        ' IMPORTE is the invoice total times 166.386 and IMPORTE TEXTO is the plain total. For
        ' example, 100.00 becomes "16638.60" here and "100.00" below.
        Linea += PonerEspacios(Replace(Format((Fila("Total Factura")) * 166.386, "0.00"), ",", "."), 16)    'IMPORTE
        Linea += PonerEspacios("0", 8)     'CONTRAPARTIDA
        Linea += PonerEspacios("0.00", 16)     'D1 CAMBIO
        Linea += PonerEspacios("0.00", 5)     'D1 IVA
        Linea += PonerEspacios("0.00", 5)    'D1 RECARGO
        ' The last ten characters of the invoice number.
        Linea += PonerEspacios(Right(Fila("NumOficial"), 10), 10)   'D1 DOCUMENTO
        Linea += PonerEspacios("", 3)    'D1 CLAVE PAIS
        Linea += PonerEspacios("", 6)   'D1 FECHA EXPEDICION
        Linea += PonerEspacios("", 1)   'D1 TIPO OPERACION
        Linea += PonerEspacios("", 6)   'D1 BASE DE RETENCION
        Linea += PonerEspacios("", 1) 'D1 TIPO DE RETENCION
        Linea += PonerEspacios("", 6) 'D1 RETENCION OPERACION
        Linea += PonerEspacios("0.000000", 16)   'D2 CAMBIO BOLSA
        Linea += PonerEspacios("0.00", 16)   'D2 IMPORTE DIVISA
        Linea += PonerEspacios("0.00", 16)    'D2 NUMERO FACTURA
        Linea += PonerEspacios("", 1)    'D2 SENTIDO IVA
        Linea += PonerEspacios("0.00", 1)   'D2 DESGLOSE IVA
        Linea += PonerEspacios("0.00", 4)    'D2 importe Bienes Inversion
        Linea += PonerEspacios("0.00", 5)   'D2 N moneda bienes inversión
        Linea += PonerEspacios("0.00", 16)    'D2 factura rectificativa
        Linea += PonerEspacios("2", 1)    'D2 Tipo rectificativa
        Linea += PonerEspacios("0.00", 16)  'D2 base imponible rectificativa
        Linea += PonerEspacios(Replace(Format((Fila("Total Factura")), "0.00"), ",", "."), 16)   'IMPORTE TEXTO
        Linea += PonerEspacios("0.00", 16)   'Total Divisa
        Linea += PonerEspacios("", 1)   'CLAVE3
        Linea += PonerEspacios("", 10)    'ASIENTO PREDEFINIDO
        Linea += PonerEspacios("F", 1)    'CLAVE4
        Linea += PonerEspacios("0", 8)      'CUENTA CONTRAPARTIDA
        Linea += PonerEspacios("0.00", 16)      'IMPORTE CONTRAVALOR
        Linea += PonerEspacios("0.00", 16)     'Cambio contravalor
        Linea += PonerEspacios("", 1)    'Cif a efectos de Facturas emitidas
        Linea += PonerEspacios("", 8)     'N factura rectificativa
        Linea += PonerEspacios("", 1)   'Fecha del asiento
        Linea += PonerEspacios("", 1)    'Prorrata
        Linea += PonerEspacios("", 6)     'Fecha de pago
        Linea += PonerEspacios("", 1)     'Fecha devengo
        Linea += PonerEspacios("", 6)     'Fecha Operación
        Linea += PonerEspacios("", 6)     'Opcion
        Linea += PonerEspacios("", 1)     'Libre
        Linea += PonerEspacios("", 8)     'Libre

        EscribirFichero(NombreFichDiario, Linea)

        'Fichero apuntes subcuenta
        If Not IsDBNull(Fila("CCProveedor")) Then
            Linea = PonerEspacios(Fila("CCProveedor"), 12, "D")            'S1 CC Cliente
        Else
            Dim dtCuenta As DataTable
            dtCuenta = NegFichas.EjecutarSelect("SELECT * FROM EmpContabilidad WHERE idEmpContabilidad=1")
            If dtCuenta.Rows.Count > 0 Then
                Linea = PonerEspacios(dtCuenta.Rows(0)("CCProveedor"), 12, "D")
            Else
                Linea = PonerEspacios("", 12, "D")
            End If
        End If
        Linea += PonerEspacios(Fila("Razon Social"), 40, "D")  'S1 razon social 
        Linea += PonerEspacios(Fila("CIF"), 15, "D")            'S1 CIF
        Linea += PonerEspacios(Fila("domicilio"), 35, "D")          'S1 direccion 
        Linea += PonerEspacios(Fila("Poblacion"), 25, "D")          'S1 poblacion
        Linea += PonerEspacios(Fila("Provincia"), 20, "D")          'S1 provincia
        Linea += PonerEspacios(Fila("CP"), 5, "D")         's1 cp
        Linea += PonerEspacios("F", 1)          'S1 porcentaje IVA individualizado
        Linea += PonerEspacios("", 5)          'S1 % retencion
        Linea += PonerEspacios("F", 1)            'S1 Fecha operacion S/N
        Linea += PonerEspacios("F", 1)          'S1 valor documento ajeno S/N
        Linea += PonerEspacios("", 1)            'S1 clase asiento predefinido
        Linea += PonerEspacios("", 9)            'S1 numero de invitaciones
        Linea += PonerEspacios("", 12)          'VALOR DOCUMENTO AJENO
        Linea += PonerEspacios("", 12)              '121 libre
        Linea += PonerEspacios("F", 1)            'S2 LIBRE
        Linea += PonerEspacios("", 12)          'S2 NUMERO DOCUMENTO

        EscribirFichero(NombreFichApunte, Linea)
    End Sub

    ''' <summary>
    ''' Purchases line. The account order is the reverse of the supplier line, with purchases first
    ''' and supplier second, and the amount is the taxable base.
    ''' </summary>
    Private Sub EscribirLinea705(ByVal Fila As DataRow)
        Dim CCCompras As String
        Dim DesCCCompras As String
        CCCompras = ""
        DesCCCompras = ""
        CCCompras = NegFichas.EjecutarSelect(" SELECT CCCompras FROM CFGEMPRESA").Rows(0)("CCCompras").ToString
        DesCCCompras = NegFichas.EjecutarSelect(" SELECT DesCCCompras FROM CFGEMPRESA").Rows(0)("DesCCCompras").ToString
        'Cabecera
        Linea = PonerEspacios((NumAsiento), 6)  'Nºasiento
        Linea += PonerEspacios(Format(CDate(Fila.Item("Fecha")), "yyyyMMdd"), 8)  'Fecha
        If Not IsDBNull(Fila("CCCompras")) Then
            Linea += PonerEspacios(Fila("CCCompras"), 12, "D")
        ElseIf Not IsDBNull(CCCompras) And Fila("CCCompras").ToString = "" Then
            Linea += PonerEspacios(CCCompras, 12, "D")
        End If
        If Not IsDBNull(Fila("CCProveedor")) Then   'Cuenta prov
            Linea += PonerEspacios(Fila("CCProveedor"), 12, "D")            'D1 CC Cliente
        Else
            Dim dtCuenta As DataTable
            dtCuenta = NegFichas.EjecutarSelect("SELECT * FROM EmpContabilidad WHERE idEmpContabilidad=1")
            If dtCuenta.Rows.Count > 0 Then
                Linea += PonerEspacios(dtCuenta.Rows(0)("CCProveedor"), 12, "D")
            Else
                Linea += PonerEspacios("", 12, "D")
            End If
        End If
        Linea += PonerEspacios(Replace(Format((Fila("BaseImponible")) * 166.386, "0.00"), ",", "."), 16)    'IMPORTE
        Linea += PonerEspacios(Left(Fila("NumOficial") & "-" & Fila("Proveedor"), 25), 25, "D")    'LIBRE
        Linea += PonerEspacios("0.00", 16) 'D1 divisa
        Linea += PonerEspacios("0", 8)     'CONTRAPARTIDA
        Linea += PonerEspacios("0.00", 16)     'D1 CAMBIO
        Linea += PonerEspacios("0.00", 5)     'D1 IVA
        Linea += PonerEspacios("0.00", 5)    'D1 RECARGO
        Linea += PonerEspacios(Right(Fila("NumOficial"), 10), 10)   'D1 DOCUMENTO
        Linea += PonerEspacios("", 3)    'D1 CLAVE PAIS
        Linea += PonerEspacios("", 6)   'D1 FECHA EXPEDICION
        Linea += PonerEspacios("", 1)   'D1 TIPO OPERACION
        Linea += PonerEspacios("", 6)   'D1 BASE DE RETENCION
        Linea += PonerEspacios("", 1) 'D1 TIPO DE RETENCION
        Linea += PonerEspacios("", 6) 'D1 RETENCION OPERACION
        Linea += PonerEspacios("0.000000", 16)   'D2 CAMBIO BOLSA
        Linea += PonerEspacios("0.00", 16)   'D2 IMPORTE DIVISA
        Linea += PonerEspacios("0.00", 16)    'D2 NUMERO FACTURA
        Linea += PonerEspacios("", 1)    'D2 SENTIDO IVA
        Linea += PonerEspacios("0.00", 1)   'D2 DESGLOSE IVA
        Linea += PonerEspacios("0.00", 4)    'D2 importe Bienes Inversion
        Linea += PonerEspacios("0.00", 5)   'D2 N moneda bienes inversión
        Linea += PonerEspacios("0.00", 16)    'D2 factura rectificativa
        Linea += PonerEspacios("2", 1)    'D2 Tipo rectificativa
        Linea += PonerEspacios(Replace(Format(Fila("BaseImponible"), "0.00"), ",", "."), 16)   'IMPORTE TEXTO
        Linea += PonerEspacios("0.00", 16)   'Total Divisa
        Linea += PonerEspacios("0.00", 16)   'CLAVE3
        Linea += PonerEspacios("", 1)   'CLAVE3
        Linea += PonerEspacios("", 10)    'ASIENTO PREDEFINIDO
        Linea += PonerEspacios("F", 1)    'CLAVE4
        Linea += PonerEspacios("0", 8)      'CUENTA CONTRAPARTIDA
        Linea += PonerEspacios("0.00", 16)      'IMPORTE CONTRAVALOR
        Linea += PonerEspacios("0.00", 16)     'Cambio contravalor
        Linea += PonerEspacios("", 1)    'Cif a efectos de Facturas emitidas
        Linea += PonerEspacios("", 8)     'N factura rectificativa
        Linea += PonerEspacios("", 1)   'Fecha del asiento
        Linea += PonerEspacios("", 1)    'Prorrata
        Linea += PonerEspacios("", 6)     'Fecha de pago
        Linea += PonerEspacios("", 1)     'Fecha devengo
        Linea += PonerEspacios("", 6)     'Fecha Operación
        Linea += PonerEspacios("", 6)     'Opcion
        Linea += PonerEspacios("", 1)     'Libre
        Linea += PonerEspacios("", 8)     'Libre

        EscribirFichero(NombreFichDiario, Linea)

        'Fichero apuntes subcuenta
        If Not IsDBNull(Fila("CCCompras")) Then
            ' The same null rule as the journal line: the row's account if present, otherwise the
            ' company default.
            Linea = PonerEspacios(Fila("CCCompras"), 12, "D")            'S1 CC Cliente
        ElseIf Not IsDBNull(CCCompras) And Fila("CCCompras").ToString = "" Then
            Linea = PonerEspacios(CCCompras, 12, "D")
        End If
        Linea += PonerEspacios(DesCCCompras, 40, "D")  'S1 razon social 
        Linea += PonerEspacios("", 15)            'S1 CIF
        Linea += PonerEspacios("", 35)          'S1 direccion 
        Linea += PonerEspacios("", 25)          'S1 poblacion
        Linea += PonerEspacios("", 20)          'S1 provincia
        Linea += PonerEspacios("", 5)         's1 cp
        Linea += PonerEspacios("F", 1)          'S1 porcentaje IVA individualizado
        Linea += PonerEspacios("", 5)          'S1 % retencion
        Linea += PonerEspacios("F", 1)            'S1 Fecha operacion S/N
        Linea += PonerEspacios("F", 1)          'S1 valor documento ajeno S/N
        Linea += PonerEspacios("", 1)            'S1 clase asiento predefinido
        Linea += PonerEspacios("", 9)            'S1 numero de invitaciones
        Linea += PonerEspacios("", 12)          'VALOR DOCUMENTO AJENO
        Linea += PonerEspacios("", 12)   'S2 LIBRE
        Linea += PonerEspacios("F", 1)   'S2 LIBRE
        Linea += PonerEspacios("", 12)          'S2 NUMERO DOCUMENTO

        EscribirFichero(NombreFichApunte, Linea)
    End Sub

    ''' <summary>
    ''' VAT line. It carries the VAT amount, the taxable base and the VAT rate, all with a dot
    ''' decimal separator.
    ''' </summary>
    Private Sub EscribirLineaIVA(ByVal Fila As DataRow)
        'Cabecera
        Linea = PonerEspacios((NumAsiento), 6)  'Nºasiento
        Linea += PonerEspacios(Format(CDate(Fila.Item("Fecha")), "yyyyMMdd"), 8)  'Fecha
        Linea += PonerEspacios(Fila("CCIVACompra"), 12, "D")          'D1 CC Cliente
        If Not IsDBNull(Fila("CCProveedor")) Then
            Linea += PonerEspacios(Fila("CCProveedor"), 12, "D")            'D1 CC Cliente
        Else
            Dim dtCuenta As DataTable
            dtCuenta = NegFichas.EjecutarSelect("SELECT * FROM EmpContabilidad WHERE idEmpContabilidad=1")
            If dtCuenta.Rows.Count > 0 Then
                Linea += PonerEspacios(dtCuenta.Rows(0)("CCProveedor"), 12, "D")
            Else
                Linea += PonerEspacios("", 12, "D")
            End If
        End If
        Linea += PonerEspacios(Replace(Format(Fila("IVA €") * 166.386, "0.00"), ",", "."), 16)       'D1 importe
        Linea += PonerEspacios(Left(Fila("NumOficial") & "-" & Fila("Proveedor"), 25), 25, "D")     'D1 concepto
        Linea += PonerEspacios("0.00", 16)       'D1 divisa
        ' The first eight characters of the invoice number.
        Linea += PonerEspacios(Left(Fila("NumOficial"), 8), 8)      'D1 Contrapartida
        Linea += PonerEspacios(Replace(Format(Fila("BaseImponible") * 166.386, "0.00"), ",", "."), 16)     'D1  Base Imponible
        ' Five characters, so a rate such as 21 becomes "21.00".
        Linea += PonerEspacios(Replace(Format(Fila("TipoIVA"), "0.00"), ",", "."), 5)        'D1 Iva %
        Linea += PonerEspacios("0.00", 5)      'D1 Recargo
        Linea += PonerEspacios(Right(Fila("NumOficial"), 10), 10)   'D1 Num Doc. 
        Linea += PonerEspacios("", 3)    'D1 CLAVE PAIS
        Linea += PonerEspacios("", 6)   'D1 FECHA EXPEDICION
        Linea += PonerEspacios("", 1)   'D1 TIPO OPERACION
        Linea += PonerEspacios("", 6)   'D1 BASE DE RETENCION
        Linea += PonerEspacios("", 1) 'D1 TIPO DE RETENCION
        Linea += PonerEspacios("", 6) 'D1 RETENCION OPERACION
        Linea += PonerEspacios("0.000000", 16)   'D2 CAMBIO BOLSA
        Linea += PonerEspacios("0.00", 16)   'D2 IMPORTE DIVISA
        Linea += PonerEspacios("0.00", 16)    'D2 NUMERO FACTURA
        Linea += PonerEspacios("", 1)    'D2 SENTIDO IVA
        Linea += PonerEspacios("0.00", 1)   'D2 DESGLOSE IVA
        Linea += PonerEspacios("0.00", 4)    'D2 importe Bienes Inversion
        Linea += PonerEspacios("0.00", 5)   'D2 N moneda bienes inversión
        Linea += PonerEspacios("0.00", 16)    'D2 factura rectificativa
        Linea += PonerEspacios("2", 1)    'D2 Tipo rectificativa
        Linea += PonerEspacios(Replace(Format(Fila("IVA €"), "0.00"), ",", "."), 16)  'D2 base imponible rectificativa
        Linea += PonerEspacios("0.00", 16)   'Total Divisa
        Linea += PonerEspacios(Replace(Format(Fila("BaseImponible"), "0.00"), ",", "."), 16)   'IMPORTE TEXTO
        Linea += PonerEspacios("", 1)   'CLAVE3
        Linea += PonerEspacios("", 10)    'ASIENTO PREDEFINIDO
        Linea += PonerEspacios("F", 1)    'CLAVE4
        Linea += PonerEspacios("0", 8)      'CUENTA CONTRAPARTIDA
        Linea += PonerEspacios("0.00", 16)      'IMPORTE CONTRAVALOR
        Linea += PonerEspacios("0.00", 16)     'Cambio contravalor
        Linea += PonerEspacios("", 1)    'Cif a efectos de Facturas emitidas
        Linea += PonerEspacios("", 8)     'N factura rectificativa
        Linea += PonerEspacios("", 1)   'Fecha del asiento
        Linea += PonerEspacios("", 1)    'Prorrata
        Linea += PonerEspacios("", 6)     'Fecha de pago
        Linea += PonerEspacios("", 1)     'Fecha devengo
        Linea += PonerEspacios("", 6)     'Fecha Operación
        Linea += PonerEspacios("", 6)     'Opcion
        Linea += PonerEspacios("", 1)     'Libre
        Linea += PonerEspacios("", 8)     'Libre

        EscribirFichero(NombreFichDiario, Linea)

        'Fichero apuntes subcuenta
        Linea = PonerEspacios(Fila("CCIVACompra"), 12, "D")                  'S1 Cta IVA
        ' For example, a rate of 21 gives "H.P. Iva Soportado 21%", cut to 40 characters if
        ' longer.
        Linea += PonerEspacios("H.P. Iva Soportado " & Fila("TipoIVA") & "%", 40, "D")          'S1 texto asiento
        Linea += PonerEspacios("", 15)             'S1 CIF
        Linea += PonerEspacios("", 35)             'S1 CIF
        Linea += PonerEspacios("", 25)             'S1 CIF
        Linea += PonerEspacios("", 20)             'S1 CIF
        Linea += PonerEspacios("", 5)             'S1 CIF
        Linea += PonerEspacios("F", 1)            'S1 CIF
        Linea += PonerEspacios("", 5)             'S1 CIF
        Linea += PonerEspacios("F", 1)             'S1 CIF
        Linea += PonerEspacios("F", 1)             'S1 CIF
        Linea += PonerEspacios("G", 1)             'S1 CIF
        Linea += PonerEspacios("", 9)             'S1 invitaciones
        Linea += PonerEspacios("", 12)             'S1 doc. ajeno
        Linea += PonerEspacios("", 12)             'S1 libre
        Linea += PonerEspacios("F", 1)              'S2 libre
        Linea += PonerEspacios("", 12)             'S2 num doc

        EscribirFichero(NombreFichApunte, Linea)
    End Sub

    ''' <summary>
    ''' Withholding line. It goes to the journal only; no subaccount line is written for it.
    ''' </summary>
    Private Sub EscribirLineaIRPF(ByVal Fila As DataRow)
        Try
            'Cabecera
            Linea = PonerEspacios(NumAsiento, 6)  'Nºasiento
            Linea += PonerEspacios(Format(CDate(Fila("Fecha")), "yyyyMMdd"), 8)  'Fecha
            If Not IsDBNull(Fila("CCCompra")) Then
                Linea += PonerEspacios(Fila("CCCompra"), 12, "D")            'D1 CC Cliente
            Else
                Linea += PonerEspacios("", 12, "D")
            End If
            Linea += PonerEspacios("", 12)          'D1 Libre
            Linea += PonerEspacios("0.00", 16)       'D1 Libre
            Linea += PonerEspacios(Left(Fila("NumOficial") & "-" & Fila("Proveedor"), 25), 25, "D")     'D1 concepto
            ' Uses the balanced value from CuadrarAsientos, not the row's IRPFEur column.
            Linea += PonerEspacios(Replace(Format(IRPFEur * 166.386, "0.00"), ",", "."), 16)      'D1 divisa
            Linea += PonerEspacios("0", 8)      'D1 contrapartida
            Linea += PonerEspacios("0.00", 16)      'D1 cambio euros
            Linea += PonerEspacios("0.00", 5)      'D1 Iva
            Linea += PonerEspacios("0.00", 5)      'D1 Recargo
            Linea += PonerEspacios("", 10)      'D1 num doc
            Linea += PonerEspacios("", 3)    'D1 CLAVE PAIS
            Linea += PonerEspacios("", 6)   'D1 FECHA EXPEDICION
            Linea += PonerEspacios("", 1)   'D1 TIPO OPERACION
            Linea += PonerEspacios("", 6)   'D1 BASE DE RETENCION
            Linea += PonerEspacios("", 1) 'D1 TIPO DE RETENCION
            Linea += PonerEspacios("", 6) 'D1 RETENCION OPERACION
            Linea += PonerEspacios("0.000000", 16)   'D2 CAMBIO BOLSA
            Linea += PonerEspacios("0.00", 16)   'D2 IMPORTE DIVISA
            Linea += PonerEspacios("0.00", 16)    'D2 NUMERO FACTURA
            Linea += PonerEspacios("", 1)    'D2 SENTIDO IVA
            Linea += PonerEspacios("0.00", 1)   'D2 DESGLOSE IVA
            Linea += PonerEspacios("0.00", 4)    'D2 importe Bienes Inversion
            Linea += PonerEspacios("0.00", 5)   'D2 N moneda bienes inversión
            Linea += PonerEspacios("0.00", 16)    'D2 factura rectificativa
            Linea += PonerEspacios("2", 1)    'D2 Tipo rectificativa
            Linea += PonerEspacios("0.00", 16)  'D2 base imponible rectificativa
            Linea += PonerEspacios(Replace(Format(IRPFEur, "0.00"), ",", "."), 16)  'IMPORTE TEXTO
            Linea += PonerEspacios("0.00", 16)   'Total Divisa
            Linea += PonerEspacios("", 1)   'CLAVE3
            Linea += PonerEspacios("", 10)    'ASIENTO PREDEFINIDO
            Linea += PonerEspacios("F", 1)    'CLAVE4
            Linea += PonerEspacios("0", 8)      'CUENTA CONTRAPARTIDA
            Linea += PonerEspacios("0.00", 16)      'IMPORTE CONTRAVALOR
            Linea += PonerEspacios("0.00", 16)     'Cambio contravalor
            Linea += PonerEspacios("", 1)    'Cif a efectos de Facturas emitidas
            Linea += PonerEspacios("", 8)     'N factura rectificativa
            Linea += PonerEspacios("", 1)   'Fecha del asiento
            Linea += PonerEspacios("", 1)    'Prorrata
            Linea += PonerEspacios("", 6)     'Fecha de pago
            Linea += PonerEspacios("", 1)     'Fecha devengo
            Linea += PonerEspacios("", 6)     'Fecha Operación
            Linea += PonerEspacios("", 6)     'Opcion
            Linea += PonerEspacios("", 1)     'Libre
            Linea += PonerEspacios("", 8)     'Libre

            EscribirFichero(NombreFichDiario, Linea)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EscribirLineaIRPF", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub ActualizarFactura(ByVal pidFaCompra As Integer)
        Try
            cadenaSQL = " UPDATE Facompra " & _
              " SET Contabilizado=1 " & _
              " WHERE idFaCompra=" & pidFaCompra & " "
            NegFichas.EjecutarSQL(cadenaSQL)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ActualizarFactura", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Fits text into a fixed width. Longer text is cut to the first NumeroEspacios characters. "I"
    ''' pads on the left, so "42" at width 6 becomes "    42". "D" pads on the right, so it becomes
    ''' "42    ".
    ''' </summary>
    Private Function PonerEspacios(ByVal texto As String, ByVal NumeroEspacios As Integer, _
    Optional ByVal Donde As String = "I") As String
        ' Donde: Quiere decir si lo ponemos a la (I)quierda o a la (D)erecha
        Dim TextoFinal As String
        Dim Tamano As Integer
        Tamano = Len(texto)
        ' Equal length falls to the padding branch with zero spaces added.
        If Tamano > NumeroEspacios Then
            ' si la longitud de la cadena es MAYOR que NumeroEspacios
            ' devuelve la cadena recortada a NumeroEspacios caracteres
            TextoFinal = Left(texto, NumeroEspacios)
        Else
            ' sino rellenamos con espacios
            Select Case Donde
                Case "I"
                    TextoFinal = Space(NumeroEspacios - Tamano) + texto
                Case "D"
                    TextoFinal = texto + Space(NumeroEspacios - Tamano)
            End Select
        End If
        PonerEspacios = TextoFinal
    End Function

    Private Sub EscribirFichero(ByVal Fichero As String, ByVal Texto As String)
        ' Opens in append mode for each line, so lines accumulate across calls and runs with the
        ' same name. ASCII encoding writes any non-ASCII character, such as accented letters, as
        ' "?".
        Dim sw As New StreamWriter(Fichero, True, System.Text.Encoding.ASCII)
        sw.WriteLine(Texto)
        sw.Close()
    End Sub
End Class
