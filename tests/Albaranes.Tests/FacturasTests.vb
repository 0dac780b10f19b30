' Sales invoices (092): the record form (FaVenta_F_General) reads an invoice with its lines and closes, a line's salesperson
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
