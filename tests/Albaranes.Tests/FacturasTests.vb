' Sales invoices (092): the record form (FaVenta_F_General) reads an invoice with its lines, a line's salesperson
' commission dialog (frmComercialComision) offers the client's salesperson and saves the percentage and euros, and the
' list's "+ Utilidades / Copiar Factura" (FaVenta_T_General) copies an invoice with its lines for the same client, as
' the user answers Yes to its question.
<Collection("BaseDatosAlbaranes")>
Public Class FacturasTests

    Private ReadOnly mBD As BaseDatosAlbaranes

    Public Sub New(ByVal bd As BaseDatosAlbaranes)
        mBD = bd
    End Sub

    <Fact>
    Public Sub FacturaSeLeeConSusLineas()
        EnHiloUI(Sub()
                     Dim ficha As New PREFaVenta.FaVenta_F_General
                     ficha.estadoPrincipal = PREFormFicha.FormFicha.tipestadoPrincipal.modificar
                     ficha.idTabla = 1
                     ficha.CargaFormulario(mBD.Seguridad(), 1)
                     ficha.Show()
                     Application.DoEvents()
                     Assert.Equal("FV00001", ficha.Controls.Find("text_1", True).Single().Text)
                     Assert.Equal("Talleres Ruiz S.L.", ficha.Controls.Find("text_5", True).Single().Text)
                     Assert.Equal(2, CType(GetType(PREFormFicha.FormFicha).GetField("dt", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(ficha), DataTable).Rows.Count)
                     ficha.Close()
                 End Sub)
    End Sub

    <Fact>
    Public Sub CopiarFacturaCopiaCabeceraYLineas()
        Dim antes = BaseDatosAlbaranes.Numero("SELECT COUNT(*) FROM FaVenta")
        Using respuestas As New Respuestas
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
                    If CInt(vista.GetRowCellValue(h, "idFaVenta")) = 1 Then vista.FocusedRowHandle = h
                Next
                AlVentaTests.Pulsar(CType(lista.GetType.GetProperty("CMSMasUtilidades", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(lista), ToolStrip), "ICopiarFactura")
            End Using
            Assert.Single(respuestas.Textos)
        End Using
        Dim copia = BaseDatosAlbaranes.Numero("SELECT MAX(idFaVenta) FROM FaVenta")
        Assert.Equal(antes + 1, BaseDatosAlbaranes.Numero("SELECT COUNT(*) FROM FaVenta"))
        Assert.Equal(2000.0, BaseDatosAlbaranes.Numero("SELECT idCliente FROM FaVenta WHERE idFaVenta = " & copia))
        Assert.Equal(2.0, BaseDatosAlbaranes.Numero("SELECT COUNT(*) FROM FaVentaLin WHERE idFaVenta = " & copia))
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
