Imports System.Globalization
Imports System.Threading

' The official number of a new document from its counter, and the amounts of a line and of an invoice
' header, as the document screens compute them through NEGFichas.
<Collection("BaseDatosNEG")>
Public Class DocumentosTests

    Private ReadOnly mBase As BaseDatosNEG

    Public Sub New(ByVal base As BaseDatosNEG)
        mBase = base
        Thread.CurrentThread.CurrentCulture = New CultureInfo("es-ES")
    End Sub

    <Fact>
    Public Sub ElContadorDaElNumeroSiguienteConSuPrefijo()
        Using New SinMensajes
            Dim cd = mBase.Datos()
            cd.EjecutarSQL("INSERT INTO CfgContador (idCfgContador, Descripcion, Prefijo, Sufijo, Inicio, Longitud, idTipContador, Activo) VALUES (1, 'Pedidos', 'PVYY-', '', 1, 5, 1, 1)")
            Dim anio As String = Date.Now.ToString("yy")
            Dim fichas As New NEGFichas.General
            ' The first document of the counter starts at Inicio.
            Assert.Equal("PV" & anio & "-00001", fichas.Contador(1, "PedVenta"))
            cd.EjecutarSQL("INSERT INTO PedVenta (idPedVenta, NumOficial, idCfgContador) VALUES (1, 'PV" & anio & "-00007', 1)")
            cd.EjecutarSQL("INSERT INTO PedVenta (idPedVenta, NumOficial, idCfgContador) VALUES (2, 'PV" & anio & "-00009', 2)")
            ' Then the highest number of that counter plus one; another counter's documents do not count.
            Assert.Equal("PV" & anio & "-00008", fichas.Contador(1, "PedVenta"))
        End Using
    End Sub

    <Fact>
    Public Sub LineaYCabeceraDeUnaFacturaDeVenta()
        Using New SinMensajes
            Dim fin As New NEGFichas.Financiero
            ' 3 x 12,50 with 10 % discount and 21 % VAT.
            Dim linea As DataRow = fin.CalcularLineaFinanciero(3, 12.5, 10, 21, NEGFichas.Financiero.Entidad.FaVenta).Rows(0)
            Assert.Equal("37,50", linea("SUBTOTAL"))
            Assert.Equal("3,75", linea("DESCEUROS"))
            Assert.Equal("7,09", linea("IVAEUROS"))
            Assert.Equal("40,84", linea("TOTALLINEA"))

            Dim cd = mBase.Datos()
            cd.EjecutarSQL("INSERT INTO FaVentaLin (idFaVentaLin, idFaVenta, Total) VALUES (1, 5, 33.75)")
            cd.EjecutarSQL("INSERT INTO FaVentaLin (idFaVentaLin, idFaVenta, Total) VALUES (2, 5, 66.25)")
            cd.EjecutarSQL("INSERT INTO FaVentaLin (idFaVentaLin, idFaVenta, Total) VALUES (3, 6, 50)")
            Dim subTotal As Double = fin.CalcularSubTotalFactura("FaVenta", "FaVentaLin", 5)
            Assert.Equal(100.0, subTotal, 6)
            ' 10 % discount, then 2 % prompt payment on the rest, then 21 % VAT on the taxable base.
            Dim cab As DataRow = fin.CalcularCabeceraFinanciero(subTotal, 10, 21, 0, 0, 2).Rows(0)
            Assert.Equal("10,00", cab("DESCEUROS"))
            Assert.Equal("1,80", cab("PROPAGOEUROS"))
            Assert.Equal("88,20", cab("BASEIMPONIBLE"))
            Assert.Equal("18,52", cab("IVAEUROS"))
            Assert.Equal("106,72", cab("TOTALCAB"))
        End Using
    End Sub

End Class
