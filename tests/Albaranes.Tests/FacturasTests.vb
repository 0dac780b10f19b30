' Sales invoices (PREFaVenta): the record form (FaVenta_F_General) reads an invoice with its lines and closes, a line's salesperson
' commission dialog (frmComercialComision) offers the client's salesperson and saves the percentage and euros, and the
' list (FaVenta_T_General) prints an invoice with its due dates, and its "+ Utilidades" copies an invoice with its lines
' for the same client and emails an invoice, as the user answers Yes to their questions.
<Collection("BaseDatosAlbaranes")>
Public Class FacturasTests

    Private ReadOnly mBD As BaseDatosAlbaranes

    Public Sub New(ByVal bd As BaseDatosAlbaranes)
        mBD = bd
    End Sub

    <Fact>
    Public Sub FacturaSeLeeConSusLineas()
        mBD.Ejecutar("INSERT INTO FaVentaAnexo (idFaVentaAnexo, idFaVenta, NumPedCliente, idPersonal) VALUES (2300, 1, 'PC-1', 8000)")
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PREFaVenta.FaVenta_F_General, 1, mBD.Seguridad())
                     Assert.Equal("FV00001", ficha.Controls.Find("text_1", True).Single().Text)
                     Assert.Equal("Talleres Ruiz S.L.", ficha.Controls.Find("text_5", True).Single().Text)
                     Assert.Equal(2, CType(GetType(PREFormFicha.FormFicha).GetField("dt", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(ficha), DataTable).Rows.Count)
                     ' The Anexo tab shows its staff member's name (column 11); the warranty retention has its relation row.
                     Dim relacion = GetType(PREFormFicha.FormFicha).GetMethod("Metodo_TDBGridBTN_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {GetType(String), GetType(String)}, Nothing)
                     relacion.Invoke(ficha, {"faventaanexo", "Anexo"})
                     Assert.Equal("Lucia", ficha.Controls.Find("personal_1", True).Single().Text)
                     Assert.Single(mBD.Seguridad().Select("NombreInterno = 'faventaretencion'"))
                     ' Cerrar closes it, though a line's size box (a number) is empty.
                     ficha.TBtnCerrar.PerformClick()
                     Assert.True(ficha.IsDisposed)
                 End Sub)
    End Sub

    ''' <summary>Ana Torres on tariff Obras (Tuerca M8 0,40): a new line of her invoice takes the tariff's price from the material search.</summary>
    <Fact>
    Public Sub LineaNuevaTomaElPrecioDeLaTarifaDelCliente()
        mBD.Ejecutar("INSERT INTO TarClientes (idTarClientes, idTarifa, idCliente, NombreCliente, Orden) VALUES (2500, 6001, 2, 'Ana Torres', 0)")
        Try
            EnHiloUI(Sub()
                         Dim ficha = Abrir(New PREFaVenta.FaVenta_F_General, 3002, mBD.Seguridad())
                         ficha.NuevaRelacion()
                         Elegir(ficha, "BtnBusquedaEspecial", 1)
                         Assert.Equal({0.4, 0.0}, {CDbl(Caja(ficha, "txtfaventalin_7").Text), CDbl(Caja(ficha, "txtfaventalin_9").Text)})
                         ficha.CancelarRelacion()
                         ficha.Close()
                     End Sub)
        Finally
            mBD.Ejecutar("DELETE FROM TarClientes WHERE idTarClientes = 2500")
        End Try
    End Sub

    <Fact>
    Public Sub CopiarFacturaCopiaCabeceraYLineas()
        Dim antes = BaseDatosAlbaranes.Numero("SELECT COUNT(*) FROM FaVenta")
        Using respuestas As New Respuestas
            Utilidad(1, "ICopiarFactura")
            Assert.Single(respuestas.Textos)
        End Using
        Dim copia = BaseDatosAlbaranes.Numero("SELECT MAX(idFaVenta) FROM FaVenta")
        Assert.Equal(antes + 1, BaseDatosAlbaranes.Numero("SELECT COUNT(*) FROM FaVenta"))
        Assert.Equal(2000.0, BaseDatosAlbaranes.Numero("SELECT idCliente FROM FaVenta WHERE idFaVenta = " & copia))
        Assert.Equal(2.0, BaseDatosAlbaranes.Numero("SELECT COUNT(*) FROM FaVentaLin WHERE idFaVenta = " & copia))
    End Sub

    ''' <summary>FV-0001 has no discount nor surcharges (NULL): the copy writes them as '', which SQL Server takes as 0.
    ''' FV-0003 has no payment condition: its copy gets 0.</summary>
    <Fact>
    Public Sub CopiarFacturaSinDescuentoLosDejaACero()
        Using respuestas As New Respuestas
            Utilidad(3001, "ICopiarFactura")
            Assert.Single(respuestas.Textos)
        End Using
        Dim copia = BaseDatosAlbaranes.Numero("SELECT MAX(idFaVenta) FROM FaVenta")
        Assert.Equal(1000.0, BaseDatosAlbaranes.Numero("SELECT BaseImponible FROM FaVenta WHERE idFaVenta = " & copia))
        Assert.Equal(0.0, BaseDatosAlbaranes.Numero("SELECT DescPor + RecargEquivPor + IRPFEur FROM FaVenta WHERE idFaVenta = " & copia))
        Using respuestas As New Respuestas
            Utilidad(3003, "ICopiarFactura")
            Assert.Single(respuestas.Textos)
        End Using
        Assert.Equal(0.0, BaseDatosAlbaranes.Numero("SELECT idCnPago FROM FaVenta WHERE idFaVenta = " & copia + 1))
    End Sub

    ''' <summary>
    ''' A copy whose header is not written copies nothing else: another client asked for and the search closed with none
    ''' chosen; the same client, when another invoice is saved meanwhile under the copy's id (its insert fails, Abort).
    ''' </summary>
    <Fact>
    Public Sub CopiaSinCabeceraNoCopiaLasLineas()
        Dim lineas = BaseDatosAlbaranes.Numero("SELECT COUNT(*) FROM FaVentaLin")
        For Each respuesta In {"No", "Yes"}
            Dim titulos As New List(Of String)
            Using reloj As New Timer With {.Interval = 100}
                AddHandler reloj.Tick, Sub()
                                           For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(v) v.GetType.Name.Contains("MessageBox") OrElse TypeOf v Is PREHerramientaBuscarAG.frmBuscar).ToList()
                                               titulos.Add(f.Text)
                                               Dim boton = f.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text = respuesta OrElse b.Text = "Abort")
                                               If boton Is Nothing Then f.Close() : Continue For
                                               If boton.Text = "Yes" Then mBD.Ejecutar("INSERT INTO FaVenta (idFaVenta, NumOficial, idCliente, idTipEstadoFaVenta) SELECT MAX(idFaVenta) + 1, 'FV-OTRA', 2000, 0 FROM FaVenta")
                                               boton.PerformClick()
                                           Next
                                       End Sub
                reloj.Start()
                Utilidad(1, "ICopiarFactura")
            End Using
            Assert.Equal(lineas, BaseDatosAlbaranes.Numero("SELECT COUNT(*) FROM FaVentaLin"))
            Assert.Equal(If(respuesta = "No", 0, 1), titulos.FindAll(Function(t) t = "EjecutarSQL").Count)
        Next
    End Sub

    <Fact>
    Public Sub LaCopiaParaOtroClienteTomaSuDomicilioDeFacturacion()
        Using respuestas As New Respuestas, lista As New PREFaVenta.FaVenta_T_General
            Dim domicilio = CType(lista.GetType.GetMethod("domicilioCliente", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(lista, {2}), DataTable)
            Assert.Equal("Calle Mayor 3", domicilio.Rows(0)("Direccion").ToString)
        End Using
    End Sub

    ''' <summary>The invoices' list with one invoice chosen and an item of one of its menus pressed.</summary>
    Private Sub Utilidad(ByVal idFaVenta As Integer, ByVal item As String, Optional ByVal menu As String = "CMSMasUtilidades")
        Using lista As New PREFaVenta.FaVenta_T_General
            lista.NombreForm = "FaVenta_T_General"
            lista.idConsulta = 2010
            lista.DtSeguridad = mBD.Seguridad()
            lista.idUsuario = 1
            lista.idCfgCampo = 2010
            lista.RefrescarGrid()
            lista.Show()
            Dim vista = CType(lista.GC.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
            For h As Integer = 0 To vista.RowCount - 1
                If CInt(vista.GetRowCellValue(h, "idFaVenta")) = idFaVenta Then vista.FocusedRowHandle = h
            Next
            If menu = "CmBtnImprimir" Then CType(lista.Controls.Find("btnImprimir", True).Single(), Button).PerformClick()
            AlVentaTests.Pulsar(CType(lista.GetType.GetProperty(menu, Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(lista), ToolStrip), item)
        End Using
    End Sub

    ''' <summary>Imprimir / Factura: the invoice and, in its sub-report (TMPImpVencimiento), the due dates of its payment condition on its client's days of payment.</summary>
    <Fact>
    Public Sub ImprimirFacturaConSusVencimientos()
        EnHiloUI(Sub()
                     Utilidad(3001, "Factura.rpt", "CmBtnImprimir")
                     For Each informe In Application.OpenForms.OfType(Of PREFormTablaAdvGrid.frmReport).ToList()
                         informe.Close()
                     Next
                 End Sub)
        Assert.Equal("10/12/2026 , 10/01/2027 ", BaseDatosAlbaranes.Valor(BaseDatosAlbaranes.Datos, "SELECT FVencimiento FROM TMPImpVencimiento WHERE idFaVenta = 3001"))
    End Sub

    ''' <summary>Enviar Email: the invoice's PDF (its data and due dates, FacturaVenta_RPT) goes to the client's e-mail contact.</summary>
    <Fact>
    Public Sub EnviarEmailLlevaLaFacturaALaDireccionDelCliente()
        Dim carpeta As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Outbox")
        Dim antes As Integer = If(IO.Directory.Exists(carpeta), IO.Directory.GetFiles(carpeta).Length, 0)
        Using respuestas As New Respuestas
            Utilidad(1, "IEnviarEmail")
            Assert.Equal({"Enviar email"}, respuestas.Textos)
        End Using
        Assert.Equal(antes + 1, IO.Directory.GetFiles(carpeta).Length)
        Dim correo As String = IO.File.ReadAllText(IO.Directory.GetFiles(carpeta).OrderBy(Function(f) IO.File.GetLastWriteTime(f)).Last())
        Assert.Contains("To: compras@talleresruiz.example", correo)
        Assert.Contains("FV00001-Talleres Ruiz S.L..pdf", correo)
        ' An invoice with no customer: the tools say so and send nothing.
        mBD.Ejecutar("INSERT INTO FaVenta (idFaVenta, NumOficial, idTipEstadoFaVenta) VALUES (2450, 'FV02450', 0)")
        Using respuestas As New Respuestas
            Utilidad(2450, "IEnviarEmail")
            Assert.Equal({"Comprobar Cliente"}, respuestas.Textos)
        End Using
        Assert.Equal(antes + 1, IO.Directory.GetFiles(carpeta).Length)
    End Sub

    ''' <summary>The size box's own menu (Añadir Calibres / Tallas) opens frmCalibre on a size group, with its name.</summary>
    <Fact>
    Public Sub AnadirCalibresAbreLasTallasDeUnGrupo()
        Dim grupo As String = Nothing
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PREFaVenta.FaVenta_F_General, 1, mBD.Seguridad())
                     Using reloj As New Timer With {.Interval = 100}
                         AddHandler reloj.Tick, Sub()
                                                    Dim f = Application.OpenForms.OfType(Of PREFaVenta.frmCalibre).FirstOrDefault()
                                                    If f Is Nothing Then Return
                                                    reloj.Stop()
                                                    grupo = f.Controls.Find("txtDesMtrGrupoTalla", True).Single().Text
                                                    f.Close()
                                                End Sub
                         reloj.Start()
                         AlVentaTests.Pulsar(ficha.Controls.Find("Talla_3", True).Single().ContextMenuStrip, "AddCalibreItem")
                     End Using
                     ficha.Close()
                 End Sub)
        Assert.NotEmpty(grupo)
    End Sub

    ''' <summary>
    ''' A line changed and accepted (btnAceptar) rebuilds the invoice's totals from its lines, on screen and, saved, in the
    ''' database: Tornillo M8 10 -> 20 at 0,30 and Tuerca M8 20 at 0,50 make 6 + 10 = 16, with 21 % VAT 3,36: 19,36.
    ''' </summary>
    <Fact>
    Public Sub AceptarUnaLineaRecalculaLaCabecera()
        FacturaDeDosLineas(2500)
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PREFaVenta.FaVenta_F_General, 2500, mBD.Seguridad())
                     Dim lineas = CType(GetType(PREFormFicha.FormFicha).GetField("dt", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(ficha), DataTable)
                     ficha.TDBGrid1.Row = lineas.Rows.IndexOf(lineas.Select("idFaVentaLin = 2500")(0))
                     ficha.MostrarVistaPrevia()
                     ficha.editarRelacion()
                     For Each par In {("txtfaventalin_6", "20"), ("txtfaventalin_8", "6"), ("txtfaventalin_13", "6")}
                         ficha.JTab.TabPages("faventalin").Controls(par.Item1).Text = par.Item2
                     Next
                     ficha.btnAceptar.PerformClick()
                     Assert.Equal({16.0, 3.36, 19.36}, {"text_18", "text_20", "text_25"}.Select(Function(c) Math.Round(CDbl(Caja(ficha, c).Text), 2)).ToArray())
                     ficha.MetodoBotonAceptar()
                     ficha.Close()
                 End Sub)
        Assert.Equal(16.0, BaseDatosAlbaranes.Numero("SELECT BaseImponible FROM FaVenta WHERE idFaVenta = 2500"))
        Assert.Equal(19.36, BaseDatosAlbaranes.Numero("SELECT Total FROM FaVenta WHERE idFaVenta = 2500"), 6)
    End Sub

    ''' <summary>Invoice id: Tornillo M8 10 x 0,30 (line id) and Tuerca M8 20 x 0,50 (line id + 1), its header saved at 13 + 21 % VAT.</summary>
    Private Sub FacturaDeDosLineas(ByVal id As Integer)
        mBD.Ejecutar(String.Format("INSERT INTO FaVenta (idFaVenta, NumOficial, Fecha, idCliente, Nombre, RazonSocial, idCfgContador, idTipEstadoFaVenta, idTipFormaPago, idCnPago, SubTotal, DescPor, DescEur, BaseImponible, idTipIva, IvaEuros, RecargEquivPor, RecargEquivEur, RecargFinanPor, RecargFinanEur, Total, DescProPagoPor, DescProPagoEur, idTipIRPF, IRPFEur, TotalSinRetencion, Contabilizado, Hora, idTipDiaPago) " &
                     "VALUES ({0}, 'FV0{0}', '2026-12-15', 2000, 'Talleres Ruiz', 'Talleres Ruiz S.L.', 2001, 0, 2, 1, 13, 0, 0, 13, 1, 2.73, 0, 0, 0, 0, 15.73, 0, 0, 0, 0, 15.73, 0, '10:00:00', 0)", id))
        mBD.Ejecutar(String.Format("INSERT INTO FaVentaLin (idFaVentaLin, idFaVenta, Orden, idMaterial, idCntFacturable, DesLinea, Cantidad, PreUni, SubTotal, DescPor, DescEur, idTipIva, IvaEuros, Total, idAlVentaLin, idTipEstadoFaVentaLin, CantidadInterna) VALUES ({0}, {0}, 1, 2, -1, 'Tornillo M8', 10, 0.3, 3, 0, 0, 1, 0.63, 3, -1, 0, 10)", id))
        mBD.Ejecutar(String.Format("INSERT INTO FaVentaLin (idFaVentaLin, idFaVenta, Orden, idMaterial, idCntFacturable, DesLinea, Cantidad, PreUni, SubTotal, DescPor, DescEur, idTipIva, IvaEuros, Total, idAlVentaLin, idTipEstadoFaVentaLin, CantidadInterna) VALUES ({1}, {0}, 2, 1, -1, 'Tuerca M8', 20, 0.5, 10, 0, 0, 1, 2.1, 10, -1, 0, 20)", id, id + 1))
    End Sub

    ''' <summary>
    ''' The first line (Tornillo M8) removed with the record form's Eliminar (answered Yes) rebuilds the totals from the line
    ''' left, on screen and, saved, in the database: Tuerca M8 20 x 0,50 = 10, with 21 % VAT 2,10: 12,10.
    ''' </summary>
    <Fact>
    Public Sub EliminarUnaLineaRecalculaLaCabecera()
        FacturaDeDosLineas(2510)
        Assert.Equal({"Eliminar"}, Respuestas.EliminarLineaYAceptar(Abrir(New PREFaVenta.FaVenta_F_General, 2510, mBD.Seguridad())))
        Assert.Equal(12.1, BaseDatosAlbaranes.Numero("SELECT Total FROM FaVenta WHERE idFaVenta = 2510"), 6)
    End Sub

    ''' <summary>
    ''' A material with no tariff for the invoice's client, picked on a new line, takes its price for that client with that
    ''' price's discount: Martillo 10 for Talleres Ruiz; Llave inglesa 11 less 5 % (its RlMatCli row) for Construcciones Lema.
    ''' </summary>
    <Theory>
    <InlineData(1, "11000", 10.0, "0")>
    <InlineData(3001, "3", 11.0, "5")>
    Public Sub UnMaterialSinTarifaTomaSuPrecio(ByVal factura As Integer, ByVal material As String, ByVal precio As Double, ByVal descuento As String)
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PREFaVenta.FaVenta_F_General, factura, mBD.Seguridad())
                     ficha.NuevaRelacion()
                     Caja(ficha, "txtfaventalin_3").Text = material
                     ficha.GetType.GetMethod("AplicarTarifas", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ficha, Nothing)
                     Assert.Equal(precio, CDbl(Caja(ficha, "txtfaventalin_7").Text))
                     Assert.Equal(descuento, Caja(ficha, "txtfaventalin_9").Text)
                     ficha.CancelarRelacion()
                     ficha.Close()
                 End Sub)
    End Sub

    ''' <summary>The client's default bank for a new invoice (NEGFichas' BuscarBancoPredeterminado): Construcciones Lema's Banco Norte.</summary>
    <Fact>
    Public Sub ElBancoPredeterminadoDelCliente()
        Using avisos As New Mensajes
            Dim banco As DataRow = New NEGFichas.Financiero().BuscarBancoPredeterminado(1).Rows(0)
            Assert.Empty(avisos.Textos)
            Assert.Equal({"1", "Banco Norte"}, {banco(0).ToString, banco(1).ToString})
        End Using
    End Sub

    <Fact>
    Public Sub ComisionDelComercialDelCliente()
        Using avisos As New Mensajes, f As New PREFaVenta.frmComercialComision(2, 2, 1, 2000)
            f.Show()
            Assert.Equal("1", f.Controls.Find("TxtidPersonal", True).Single().Text)
            f.Controls.Find("txtComisionPor", True).Single().Text = "10"
            f.GetType.GetMethod("TBtnAceptar_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty})
            Assert.Empty(avisos.Textos)
        End Using
        Assert.Equal(10.0, BaseDatosAlbaranes.Numero("SELECT ComisionPor FROM PerComisionFaVenta WHERE idFaVentaLinea = 2"))
        Assert.Equal(0.2, BaseDatosAlbaranes.Numero("SELECT ComisionEur FROM PerComisionFaVenta WHERE idFaVentaLinea = 2"), 6)
    End Sub

End Class
