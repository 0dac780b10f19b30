''' <summary>
''' The accounting exports (066 NEGExportarContabilidad) on invoices of the database: Golden from its dialog (054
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
        EnHiloUI(Sub()
                     Using f As New PREEAGolden.frmNombreEmpresa(Facturas(8000))
                         f.Show()
                         Caja(f, "TxtNomEmpresa").Text = empresa
                         Caja(f, "TBtnAceptar").PerformClick()
                     End Using
                 End Sub, avisos)
        Assert.Contains(avisos, Function(a) a.Contains("La exportación se ha realizado con éxito"))
        Dim ruta As String = mBD.Consultar("SELECT DirRutaConta FROM EmpContabilidad").Rows(0)(0).ToString
        Assert.StartsWith("E      FV-0001V080000511051126    43000001", File.ReadAllText(Path.Combine(ruta, "I" & empresa & ".FAC")))
        Assert.Contains("B15000001", File.ReadAllText(Path.Combine(ruta, "I" & empresa & ".CUE")))
        Assert.True(CBool(BaseDatosPersonal.Dato("SELECT Contabilizado FROM FaVenta WHERE idFaVenta = 8000")))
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
        Dim facturas As DataTable = mBD.Consultar("SELECT FaVenta.idFaVenta, FaVenta.NumOficial, FaVenta.Fecha, FaVenta.RazonSocial AS Cliente, " &
            "FaVenta.RazonSocial AS [Razon Social], CliAnexo.Identificacion AS CIF, ISNULL(FaVenta.Direccion, '') AS domicilio, ISNULL(FaVenta.Poblacion, '') AS Poblacion, " &
            "ISNULL(FaVenta.Provincia, '') AS Provincia, ISNULL(FaVenta.CP, '') AS CP, CliAnexo.CCCliente, CliAnexo.CCVentas, CliAnexo.CCVentas AS CCVenta, 'Ventas' AS DesCCVentas, '47700000' AS CCIVAVenta, " &
            "FaVenta.Total AS [Total Factura], FaVenta.BaseImponible, FaVenta.IvaEuros AS [IVA €], 0 AS IRPFEur, TipIva.ValorReal AS TipoIVA, 0 AS ValorReal " &
            "FROM FaVenta INNER JOIN CliAnexo ON CliAnexo.idCliente = FaVenta.idCliente LEFT OUTER JOIN TipIva ON FaVenta.idTipIva = TipIva.idTipIva " &
            "WHERE FaVenta.idFaVenta = @p0", 3003)
        EnHiloUI(Sub() Call New NEGExportarContabilidad.SPContaPlus2009Release07().ExportarAContaplus2009(facturas))
        Dim diario As String = File.ReadAllText(Directory.GetFiles(carpeta, "SPConta2009_Diario*").Single())
        Assert.Contains("43000001", diario)
        Assert.Contains("FV-0003", diario)
        Assert.True(CBool(BaseDatosPersonal.Dato("SELECT Contabilizado FROM FaVenta WHERE idFaVenta = 3003")))
    End Sub
End Class
