''' <summary>
''' The accounting exports (NEGExportarContabilidad) on invoices of the database: Golden from its dialog (PREEAGolden's
''' frmNombreEmpresa, as the action form hands it the rows ticked in PEA_EA_Golden_T_General); ContaPlus 2009, which no
''' screen calls.
''' </summary>
<Collection("BaseDatosPersonal")>
Public Class ContabilidadTests
    Private ReadOnly mBD As BaseDatosPersonal

    Public Sub New(ByVal bd As BaseDatosPersonal)
        mBD = bd
    End Sub

    ''' <summary>The rows of the action form's grid for the invoices given.</summary>
    Private Function Facturas(ByVal ParamArray ids() As Integer) As DataTable
        Dim dt As DataTable = mBD.Consultar("EXEC PEA_EA_Golden_T_General")
        For Each fila As DataRow In dt.Select("idFaVenta NOT IN (" & String.Join(",", ids) & ")")
            dt.Rows.Remove(fila)
        Next
        Return dt
    End Function

    <Fact>
    Public Sub GoldenEscribeLasFacturasYLasDaPorContabilizadas()
        Dim empresa As String = "P" & Date.Now.ToString("HHmmssfff")
        Dim avisos As New List(Of String)
        ' An invoice of the first customer (its tax id and accounts are set in 080_Contabilidad.sql).
        BaseDatosPruebas.Ejecutar(BaseDatosPersonal.BaseDatos, "INSERT INTO FaVenta (idFaVenta, NumOficial, Fecha, idCliente, Nombre, RazonSocial, idTipEstadoFaVenta, " &
            "idTipFormaPago, SubTotal, BaseImponible, idTipIva, IvaEuros, Total) VALUES (8000, @p0, @p1, 1, @p2, @p3, 0, 2, 1000, 1000, 1, 210, 1210)",
            "FV-0001", New Date(2026, 11, 5), "Construcciones Lema", "Construcciones Lema S.L.")
        BaseDatosPruebas.Ejecutar(BaseDatosPersonal.BaseDatos, "INSERT INTO FaVenta (idFaVenta, NumOficial, Fecha, idCliente, Nombre, RazonSocial, idTipEstadoFaVenta, " &
            "idTipFormaPago, SubTotal, BaseImponible, idTipIva, IvaEuros, Total) SELECT 8001, @p0, Fecha, idCliente, Nombre, RazonSocial, 0, idTipFormaPago, SubTotal, BaseImponible, idTipIva, IvaEuros, Total FROM FaVenta WHERE idFaVenta = 8000", "FV-0801")
        ' The second export, under the same name, finds the first one's files: the notice is closed (not Sí), which stops it.
        For Each id As Integer In {8000, 8001}
            EnHiloUI(Sub()
                         Using f As New PREEAGolden.frmNombreEmpresa(Facturas(id))
                             f.Show()
                             Caja(f, "TxtNomEmpresa").Text = empresa
                             Caja(f, "TBtnAceptar").PerformClick()
                         End Using
                     End Sub, avisos)
        Next
        Assert.Contains(avisos, Function(a) a.Contains("La exportación se ha realizado con éxito"))
        Assert.Contains(avisos, Function(a) a.StartsWith("Aviso Importación VisualConta"))
        Dim ruta As String = mBD.Consultar("SELECT DirRutaConta FROM EmpContabilidad").Rows(0)(0).ToString
        Assert.StartsWith("E      FV-0001V080000511051126    43000001", File.ReadAllText(Path.Combine(ruta, "I" & empresa & ".FAC")))
        Assert.DoesNotContain("FV-0801", File.ReadAllText(Path.Combine(ruta, "I" & empresa & ".FAC")))
        ' After the 100 characters of the header, five tax blocks of 53, each ending in S1 (the empty ones too).
        Dim factura As String = File.ReadAllLines(Path.Combine(ruta, "I" & empresa & ".FAC"))(0)
        Assert.All(Enumerable.Range(0, 5), Sub(k) Assert.Equal("S1", factura.Substring(151 + 53 * k, 2)))
        Assert.Contains("B15000001", File.ReadAllText(Path.Combine(ruta, "I" & empresa & ".CUE")))
        Assert.True(CBool(BaseDatosPersonal.Dato("SELECT Contabilizado FROM FaVenta WHERE idFaVenta = 8000")))
        Assert.NotEqual(Of Object)(True, BaseDatosPersonal.Dato("SELECT Contabilizado FROM FaVenta WHERE idFaVenta = 8001"))
        ' An invoice with no VAT type: its record fails, the error is shown and the invoice is not posted.
        BaseDatosPruebas.Ejecutar(BaseDatosPersonal.BaseDatos, "INSERT INTO FaVenta (idFaVenta, NumOficial, Fecha, idCliente, Nombre, RazonSocial, idTipEstadoFaVenta, " &
            "idTipFormaPago, SubTotal, BaseImponible, idTipIva, IvaEuros, Total) SELECT 8002, 'FV-0802', Fecha, idCliente, Nombre, RazonSocial, 0, idTipFormaPago, SubTotal, BaseImponible, NULL, IvaEuros, Total FROM FaVenta WHERE idFaVenta = 8000")
        EnHiloUI(Sub()
                     Using f As New PREEAGolden.frmNombreEmpresa(Facturas(8002))
                         f.Show()
                         Caja(f, "TxtNomEmpresa").Text = empresa & "B"
                         Caja(f, "TBtnAceptar").PerformClick()
                     End Using
                 End Sub, avisos)
        Assert.Contains(avisos, Function(a) a.StartsWith("EscribirFicheroFAC"))
        Assert.NotEqual(Of Object)(True, BaseDatosPersonal.Dato("SELECT Contabilizado FROM FaVenta WHERE idFaVenta = 8002"))
    End Sub

    <Fact>
    Public Sub GoldenNoExportaUnaFacturaSinCuentaDelCliente()
        Dim ventanas As List(Of String) = Nothing
        EnHiloUI(Sub()
                     ' The list of the invoice's empty fields (FrmCamposVacios) opens instead of the export.
                     Using todas As New Mensajes(True), f As New PREEAGolden.frmNombreEmpresa(Facturas(3002))
                         ventanas = todas.Textos
                         f.Show()
                         Caja(f, "TxtNomEmpresa").Text = "SINCUENTA"
                         Caja(f, "TBtnAceptar").PerformClick()
                     End Using
                 End Sub)
        Assert.Contains(ventanas, Function(a) a.StartsWith("Errores encontrados"))
        Assert.DoesNotContain(ventanas, Function(a) a.Contains("éxito"))
        Assert.NotEqual(Of Object)(True, BaseDatosPersonal.Dato("SELECT Contabilizado FROM FaVenta WHERE idFaVenta = 3002"))
    End Sub

    <Fact>
    Public Sub ContaPlus2009EscribeElDiarioDeLaFacturaYLaDaPorContabilizada()
        Dim carpeta As String = Path.Combine(Path.GetTempPath(), "contaplus" & Date.Now.ToString("HHmmssfff"))
        BaseDatosPruebas.Ejecutar(BaseDatosPersonal.BaseDatos, "UPDATE CfgEmpresa SET DirRutaConta = @p0", carpeta)
        ' The rows a sales invoices' screen would hand over (the program has none for this export).
        Dim facturas As DataTable = Ventas(3003)
        EnHiloUI(Sub() Call New NEGExportarContabilidad.SPContaPlus2009Release07().ExportarAContaplus2009(facturas))
        Dim diario As String = File.ReadAllText(Directory.GetFiles(carpeta, "SPConta2009_Diario*").Single())
        Assert.Contains("43000001", diario)
        Assert.Contains("FV-0003", diario)
        Assert.True(CBool(BaseDatosPersonal.Dato("SELECT Contabilizado FROM FaVenta WHERE idFaVenta = 3003")))
    End Sub
    ''' <summary>The rows a sales invoices' screen would hand the exports (the program has none for these).</summary>
    Private Function Ventas(ByVal id As Integer) As DataTable
        Return mBD.Consultar("SELECT FaVenta.idFaVenta, FaVenta.NumOficial, FaVenta.Fecha, FaVenta.RazonSocial AS Cliente, FaVenta.RazonSocial AS Nombre, " &
            "FaVenta.RazonSocial AS [Razon Social], FaVenta.RazonSocial AS Residente, CliAnexo.Identificacion AS CIF, CliAnexo.Identificacion AS NIF, ISNULL(FaVenta.Direccion, '') AS domicilio, ISNULL(FaVenta.Poblacion, '') AS Poblacion, " &
            "ISNULL(FaVenta.Provincia, '') AS Provincia, ISNULL(FaVenta.CP, '') AS CP, CliAnexo.CCCliente, CliAnexo.CCCliente AS CCResidente, CliAnexo.CCVentas, CliAnexo.CCVentas AS CCVenta, CliAnexo.CCVentas AS CC705Res, 'Ventas' AS DesCCVentas, " &
            "'47700000' AS CCIVAVenta, '47700000' AS CCVentaIVA, FaVenta.Total AS [Total Factura], FaVenta.Total, FaVenta.BaseImponible, FaVenta.IvaEuros AS [IVA €], 0 AS IRPFEur, TipIva.ValorReal AS TipoIVA, 0 AS ValorReal " &
            "FROM FaVenta INNER JOIN CliAnexo ON CliAnexo.idCliente = FaVenta.idCliente LEFT OUTER JOIN TipIva ON FaVenta.idTipIva = TipIva.idTipIva " &
            "WHERE FaVenta.idFaVenta = @p0", id)
    End Function

    ''' <summary>The rows a purchase invoices' screen would hand the exports (the program has none for these).</summary>
    Private Function Compras(ByVal id As Integer) As DataTable
        Return mBD.Consultar("SELECT FaCompra.idFaCompra, FaCompra.NumOficial, FaCompra.Fecha, FaCompra.RazonSocial AS Proveedor, FaCompra.RazonSocial AS [Razon Social], " &
            "ProAnexo.OpcionIdentificacion AS CIF, '' AS domicilio, '' AS Poblacion, '' AS Provincia, '' AS CP, FaCompra.BaseImponible, TipIva.ValorReal AS TipoIVA, " &
            "FaCompra.IVAEuros AS [IVA €], FaCompra.Total AS [Total Factura], ProAnexo.CCCompras, ProAnexo.CCCompras AS CCCompra, ProAnexo.CCProveedor, " &
            "'47200000' AS CCIVACompra, 0 AS IRPFEur, TipIva.ValorReal, 0 AS RecargEquivPor, FaCompra.idTipIva " &
            "FROM FaCompra INNER JOIN ProAnexo ON ProAnexo.idProveedor = FaCompra.idProveedor LEFT OUTER JOIN TipIva ON FaCompra.idTipIva = TipIva.idTipIva " &
            "WHERE FaCompra.idFaCompra = @p0", id)
    End Function

    ''' <summary>A new folder for the export's files, as CfgEmpresa (and CfgResidencia) point at it; the supplier's accounts.</summary>
    Private Shared Function Carpeta(ByVal nombre As String) As String
        Dim ruta As String = Path.Combine(Path.GetTempPath(), nombre & Date.Now.ToString("HHmmssfff"))
        Directory.CreateDirectory(ruta)
        BaseDatosPruebas.Ejecutar(BaseDatosPersonal.BaseDatos, "UPDATE CfgEmpresa SET DirRutaConta = @p0, CCCompras = '60000000', DesCCCompras = 'Compras'", ruta)
        BaseDatosPruebas.Ejecutar(BaseDatosPersonal.BaseDatos, "UPDATE CfgResidencia SET DirRutaConta = @p0", ruta)
        BaseDatosPruebas.Ejecutar(BaseDatosPersonal.BaseDatos, "UPDATE ProAnexo SET OpcionIdentificacion = 'B27000002', CCProveedor = '40000002', CCCompras = '60000002' WHERE idProveedor = 2")
        Return ruta
    End Function

    <Fact>
    Public Sub ContaPlus2008VentasYComprasEscribenDiarioYSubcuentas()
        Dim ruta As String = Carpeta("contaplus2008")
        EnHiloUI(Sub()
                     Call New NEGExportarContabilidad.SPContaPlus2008().ExportarAContaplus2008(Ventas(3003))
                     Call New NEGExportarContabilidad.SPContaPlus2008Compra().ExportarAContaplus2008(Compras(1))
                 End Sub)
        Assert.Contains("FV-0003", File.ReadAllText(Directory.GetFiles(ruta, "SPConta2008_Diario*").Single()))
        Assert.Contains("40000002", File.ReadAllText(Directory.GetFiles(ruta, "SPConta2008_XDiario_*").Single()))
        Assert.True(CBool(BaseDatosPersonal.Dato("SELECT Contabilizado FROM FaCompra WHERE idFaCompra = 1")))
    End Sub

    <Fact>
    Public Sub ContaPlus2009ComprasEscribeElDiarioDelProveedor()
        Dim ruta As String = Carpeta("contaplus2009c")
        EnHiloUI(Sub() Call New NEGExportarContabilidad.SPContaPlus2009Release07Compra().ExportarAContaplus2009(Compras(1)))
        Assert.Contains("40000002", File.ReadAllText(Directory.GetFiles(ruta, "SPConta2009_XDiario_*").Single()))
    End Sub

    <Fact>
    Public Sub GoldenComprasEscribeLaFacturaDelProveedor()
        Dim ruta As String = Carpeta("goldencompra")
        BaseDatosPruebas.Ejecutar(BaseDatosPersonal.BaseDatos, "UPDATE EmpContabilidad SET DirRutaConta = @p0", ruta)
        ' A second invoice whose only line is free of charge (SubTotal 0) follows in the same export.
        BaseDatosPruebas.Ejecutar(BaseDatosPersonal.BaseDatos, "INSERT INTO FaCompra (idFaCompra, NumOficial, Fecha, idProveedor, RazonSocial, idTipIva, IVAEuros, BaseImponible, Total, DescPor) " &
            "SELECT 8100, 'FC08100', Fecha, idProveedor, RazonSocial, idTipIva, 0, 0, 0, 0 FROM FaCompra WHERE idFaCompra = 1")
        BaseDatosPruebas.Ejecutar(BaseDatosPersonal.BaseDatos, "INSERT INTO FaCompraLin (idFaCompraLin, idFaCompra, DesLinea, Cantidad, PreUni, SubTotal, idTipIva, IvaEuros, Total) VALUES (8100, 8100, 'Muestra', 1, 0, 0, 1, 0, 0)")
        Dim facturas As DataTable = Compras(1)
        facturas.Merge(Compras(8100))
        ' The first invoice carries no IRPF amount (IRPFEur empty, as FaCompra allows).
        facturas.Rows(0)("IRPFEur") = DBNull.Value
        Dim golden As New NEGExportarContabilidad.GoldenCompra
        Assert.Empty(golden.ComprobarDtFilasSeleccionadas(facturas).Rows)
        EnHiloUI(Sub() golden.ExportarAGolden(facturas, "COMPRAS"))
        ' Its journal still debits the base (14,00) to purchases and the IVA (2,94) to the IVA account.
        Dim asientos As String() = File.ReadAllLines(Path.Combine(ruta, "ICOMPRAS.ASI"))
        Assert.Contains(asientos, Function(l) l.StartsWith("DC00001") AndAlso l.Contains("60000002") AndAlso l.Contains("14,00"))
        Assert.Contains(asientos, Function(l) l.StartsWith("DC00001") AndAlso l.Contains("47200000") AndAlso l.Contains("2,94"))
        Dim lineas As String() = File.ReadAllLines(Path.Combine(ruta, "ICOMPRAS.FAC"))
        Assert.Contains("FC00001", lineas(0))
        ' The first invoice's base (11,06) is not carried into the second one's record.
        Assert.Contains("11,06", lineas(0))
        Assert.DoesNotContain("11,06", lineas(1))
        ' After the 100 characters of the header, five tax blocks of 53, each ending in S1 (the empty ones too).
        Assert.All(Enumerable.Range(0, 5), Sub(k) Assert.Equal("S1", lineas(0).Substring(151 + 53 * k, 2)))
        Assert.Contains("40000002", File.ReadAllText(Path.Combine(ruta, "ICOMPRAS.CUE")))
        ' An invoice whose only line has no VAT type: its record fails, the error is shown and the invoice is not posted.
        BaseDatosPruebas.Ejecutar(BaseDatosPersonal.BaseDatos, "INSERT INTO FaCompra (idFaCompra, NumOficial, Fecha, idProveedor, RazonSocial, idTipIva, IVAEuros, BaseImponible, Total, DescPor) " &
            "SELECT 8101, 'FC08101', Fecha, idProveedor, RazonSocial, idTipIva, 0, 5, 5, 0 FROM FaCompra WHERE idFaCompra = 1")
        BaseDatosPruebas.Ejecutar(BaseDatosPersonal.BaseDatos, "INSERT INTO FaCompraLin (idFaCompraLin, idFaCompra, DesLinea, Cantidad, PreUni, SubTotal, idTipIva, IvaEuros, Total) VALUES (8101, 8101, 'Portes', 1, 5, 5, NULL, 0, 5)")
        EnHiloUI(Sub() golden.ExportarAGolden(Compras(8101), "COMPRAS2"), "EscribirFicheroFAC")
        Assert.NotEqual(Of Object)(True, BaseDatosPersonal.Dato("SELECT Contabilizado FROM FaCompra WHERE idFaCompra = 8101"))
    End Sub

    <Fact>
    Public Sub TelmeToYVisualContaEscribenSusFicheros()  ' NEGExportarContabilidad's TelmeTo and VisualConta, NEGVisualConta
        Dim ruta As String = Carpeta("telmeto")
        EnHiloUI(Sub()
                     Call New NEGExportarContabilidad.TelmeTo().ExportarATelmeTo(Ventas(3002))
                     Call New NEGExportarContabilidad.VisualConta().ExportarAVisualConta(Ventas(3003), "VISUAL")
                     Call New NEGVisualConta.General().ExportarAVisualConta(Ventas(3003), "VISUAL73")
                 End Sub)
        Assert.Contains("|FV-0002|", File.ReadAllText(Path.Combine(ruta, "STI_Apuntes.txt")))
        Assert.Contains("FV-0003", File.ReadAllText(Path.Combine(ruta, "IVISUAL.VEN")))
        ' The invoice's line: the base (50.00) once, in the first VAT block, with its VAT amount (10.50).
        Dim factura As String = File.ReadAllLines(Path.Combine(ruta, "IVISUAL.FAC"))(0)
        Assert.Equal(1, Text.RegularExpressions.Regex.Matches(factura, "50\.00").Count)
        Assert.Contains("10.50", factura)
        ' The dates are the invoice's day as ddMMyyyy (01/12/2026), not the date as the culture writes it.
        Assert.EndsWith("01122026|", factura)
        Assert.DoesNotContain("01/12/2026", File.ReadAllText(Path.Combine(ruta, "IVISUAL.FAC")) & File.ReadAllText(Path.Combine(ruta, "IVISUAL.VEN")))
        Assert.Contains("FV-0003", File.ReadAllText(Path.Combine(ruta, "IVISUAL73.FAC")))
        Assert.Contains("10,50", File.ReadAllLines(Path.Combine(ruta, "IVISUAL73.FAC"))(0))
    End Sub
    ''' <summary>The TelmeTo settings (EvdeLia's CfgTelmeTo, the lookup tables' form): no menu entry, button or case of the
    ''' main window opens it (a type 2/7 entry casts to a list, 5/3 and 10 load DLLEXTERNAS), so it is shown as a class.</summary>
    <Fact>
    Public Sub AjustesTelmeToMuestranLasTablasTip()
        EnHiloUI(Sub()
                     Using f As New EvdeLia.CfgTelmeTo
                         f.Show()
                         Application.DoEvents()
                         Assert.StartsWith("Tip", f.tablaRel, StringComparison.OrdinalIgnoreCase)
                         Assert.NotEmpty(CType(f.TDBGrid1.DataSource, DataTable).Rows)
                     End Using
                 End Sub)
    End Sub
End Class
