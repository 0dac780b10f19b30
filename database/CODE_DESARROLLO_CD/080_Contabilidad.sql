-- Accounting exports (area 080): the sales invoices not yet posted (PREEAGolden.EA_Golden_T_General) with the columns
-- the Golden export writes (NEGExportarContabilidad.Golden): customer's tax id and accounts (CliAnexo), VAT rate, the
-- company's sales and VAT accounts (EmpContabilidad) and the withholding (FaVentaRetencion).
CREATE PROCEDURE PEA_EA_Golden_T_General AS
SELECT FaVenta.idFaVenta, FaVenta.NumOficial, FaVenta.Fecha, FaVenta.RazonSocial AS Cliente, CliAnexo.Identificacion AS CIF,
    FaVenta.Direccion AS Domicilio, FaVenta.CP, FaVenta.Poblacion, FaVenta.BaseImponible, TipIva.ValorReal AS TipoIVA,
    FaVenta.IvaEuros AS [IVA €], ISNULL(FaVenta.RecargEquivPor, 0) AS RecargEquivPor, ISNULL(FaVenta.RecargEquivEur, 0) AS RecargEquivEur,
    FaVenta.Total AS [Total Factura], ISNULL(CliAnexo.CCVentas, EmpContabilidad.ccventas) AS CCVentas, CliAnexo.CCCliente,
    EmpContabilidad.CCIVAVenta, ISNULL((SELECT SUM(r.RetencionEur) FROM FaVentaRetencion r WHERE r.idFaVenta = FaVenta.idFaVenta), 0) AS IRPFEur,
    TipIva.ValorReal
FROM FaVenta LEFT OUTER JOIN CliAnexo ON CliAnexo.idCliAnexo = (SELECT MIN(a.idCliAnexo) FROM CliAnexo a WHERE a.idCliente = FaVenta.idCliente)
    LEFT OUTER JOIN TipIva ON FaVenta.idTipIva = TipIva.idTipIva
    LEFT OUTER JOIN EmpContabilidad ON EmpContabilidad.idEmpContabilidad = 1
WHERE ISNULL(FaVenta.Contabilizado, 0) = 0 ORDER BY FaVenta.idFaVenta
GO
-- The company's accounting folder and accounts, and the first customer's accounts (the second has none: its invoice
-- is the one the export's check stops).
UPDATE EmpContabilidad SET DirRutaConta = '/tmp/contabilidad', ccventas = '70000000', CCIVAVenta = '47700000' WHERE idEmpContabilidad = 1
GO
UPDATE CliAnexo SET CCCliente = '43000001', CCVentas = '70000001' WHERE idCliAnexo = 1
GO
-- The purchase VAT and withholding accounts of each type, which the Golden purchases export checks before it writes.
UPDATE TipIva SET CCIVACompra = '47200000'
GO
UPDATE TipIRPF SET CCCompra = '47510000'
GO
