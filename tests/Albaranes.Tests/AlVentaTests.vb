' The delivery note record form (PREAlVenta's AlVenta_F_General on PREFormFichaFinanciero's FormFichaFinanciero): a new note takes its counter's
' number and is saved with its line; a note is read back and the "Actualizar Stock" item of its menu takes its lines
' out of their warehouse once (NEGFichas.Almacen).
<Collection("BaseDatosAlbaranes")>
Public Class AlVentaTests

    Private ReadOnly mBD As BaseDatosAlbaranes

    Public Sub New(ByVal bd As BaseDatosAlbaranes)
        mBD = bd
    End Sub

    Private Shared Function Stock(ByVal idMaterial As Integer) As Double
        Return BaseDatosAlbaranes.Numero("SELECT Stock FROM MatAlmacen WHERE idAlmacen=1 AND idMaterial=" & idMaterial)
    End Function

    ''' <summary>The menu's ItemClicked, as a click on the item raises it.</summary>
    Public Shared Sub Pulsar(ByVal menu As ToolStrip, ByVal item As String)
        GetType(ToolStrip).GetMethod("OnItemClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(menu, {New ToolStripItemClickedEventArgs(menu.Items(item))})
    End Sub

    <Fact>
    Public Sub ActualizarStockDescuentaLasLineasUnaSolaVez()
        EnHiloUI(Sub()
                     Dim antes1 = Stock(1), antes2 = Stock(2)
                     Dim ficha = Abrir(New PREAlVenta.AlVenta_F_General, 1, mBD.Seguridad())
                     Assert.Equal("AV00001", ficha.Controls.Find("text_1", True).Single().Text)
                     Pulsar(ficha.CMTbtnImprimirCuadricula, "StockTStripMItem")
                     Assert.Equal(antes1 - 20, Stock(1))
                     Assert.Equal(antes2 - 2, Stock(2))
                     Assert.Equal(2.0, BaseDatosAlbaranes.Numero("SELECT COUNT(*) FROM AlVentaLin WHERE idAlVenta=1 AND idTipEstadoStock=1"))
                     ficha.Close()
                 End Sub)
    End Sub

    ''' <summary>The collections' seed note AV-0002 opens with its counter, with no box.</summary>
    <Fact>
    Public Sub ElAlbaranDeLosCobrosSeAbreConSuContador()
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PREAlVenta.AlVenta_F_General, 3002, mBD.Seguridad())
                     Assert.Equal("AV-0002", Caja(ficha, "text_1").Text)
                     ficha.Close()
                 End Sub)
    End Sub

    ''' <summary>A new note's record form, as the list's Nuevo opens it.</summary>
    Private Function NuevoAlbaran() As PREAlVenta.AlVenta_F_General
        Dim ficha As New PREAlVenta.AlVenta_F_General
        ficha.estadoPrincipal = PREFormFicha.FormFicha.tipestadoPrincipal.Nuevo
        ficha.CargaFormulario(mBD.Seguridad(), 1)
        ficha.Show()
        Application.DoEvents()
        Return ficha
    End Function

    <Fact>
    Public Sub AlbaranNuevoGrabaCabeceraYLinea()
        EnHiloUI(Sub()
                     Dim ficha = NuevoAlbaran()
                     Dim id As Integer = ficha.idTabla
                     For Each par In {("text_4", "1"), ("text_5", "Construcciones Lema"), ("text_6", "Construcciones Lema S.L.")}
                         ficha.Controls.Find(par.Item1, True).Single().Text = par.Item2
                     Next
                     ' The client search's fill: Giro a 30 dias (2 % prompt payment) and VAT type 1 (21 %).
                     ficha.GetType.GetMethod("EnlazarFormaCondicionPago", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ficha, Nothing)
                     ficha.NuevaRelacion()
                     For Each par In {("txtalventalin_3", "1"), ("txtalventalin_5", "Tuerca M8"), ("txtalventalin_6", "10"), ("txtalventalin_7", "0,55"), ("txtalventalin_8", "5,5"), ("txtalventalin_13", "5,5"), ("txtalventalin_19", "1")}
                         ficha.JTab.TabPages("alventalin").Controls(par.Item1).Text = par.Item2
                     Next
                     ficha.btnAceptar.PerformClick()
                     ' 5,5 less 2 % = 5,39, with 21 % VAT and the VAT type's 5,2 % R.E.: 6,80.
                     Assert.Equal(6.8, CDbl(ficha.Controls.Find("text_21", True).Single().Text), 2)
                     ficha.MetodoBotonAceptar()
                     ficha.Close()
                     Dim cabecera As DataRow = mBD.Consultar("SELECT NumOficial, idCliente, idCfgContador FROM AlVenta WHERE idAlVenta = " & id).Rows(0)
                     Assert.StartsWith("AV", cabecera("NumOficial").ToString)
                     Assert.Equal(1, CInt(cabecera("idCliente")))
                     Dim linea As DataRow = mBD.Consultar("SELECT DesLinea, Cantidad, Total, idAlmacen FROM AlVentaLin WHERE idAlVenta = " & id).Rows(0)
                     Assert.Equal("Tuerca M8", linea("DesLinea").ToString)
                     Assert.Equal(10.0, CDbl(linea("Cantidad")))
                     Assert.Equal(5.5, CDbl(linea("Total")))
                     Assert.Equal(1, CInt(linea("idAlmacen")))
                 End Sub)
    End Sub

    ''' <summary>
    ''' A new note takes its client's own VAT type: Talleres Ruiz (General 21 %, with its payment method and terms), and a
    ''' client whose anexo holds only its keys and VAT type (Reducido 10 %), as the client form's Nuevo makes it.
    ''' </summary>
    <Fact>
    Public Sub UnAlbaranNuevoTomaElIvaDeSuCliente()
        mBD.Ejecutar("INSERT INTO Cliente (idCliente, Nombre, RazonSocial, idTipCliente, Activo) VALUES (2130, 'Ferreteria Sol', 'Ferreteria Sol S.A.', 1, 1)")
        mBD.Ejecutar("INSERT INTO CliAnexo (idCliAnexo, idCliente, idTipIva) VALUES (2130, 2130, 2)")
        EnHiloUI(Sub()
                     Dim ficha = NuevoAlbaran()
                     For Each par In {(2000, 1), (2130, 2)}
                         Caja(ficha, "text_4").Text = CStr(par.Item1)
                         ficha.GetType.GetMethod("EnlazarFormaCondicionPago", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ficha, Nothing)
                         Assert.Equal(par.Item2, CInt(CType(Caja(ficha, "text_15"), ComboBox).SelectedValue))
                     Next
                     ficha.Close()
                 End Sub)
    End Sub

    ''' <summary>A line removed with Eliminar (answered Yes), then Guardar: the note's total is rebuilt from the line left, Tuerca M8 20 x 0,50 = 10 with 21 % VAT: 12,10.</summary>
    <Fact>
    Public Sub EliminarUnaLineaRecalculaLaCabecera()
        mBD.Ejecutar("INSERT INTO AlVenta (idAlVenta, NumOficial, idCliente, idTipEstadoAlVenta, idCfgContador, idTipIva, DescPor, DescProPagoPor, RecargEquivPor, RecargFinanPor, SubTotal, Total) VALUES (2210, 'AV02210', 2000, 0, 2000, 1, 0, 0, 0, 0, 13, 15.73)")
        For Each linea In {"2210, 1, 2, 'Tornillo M8', 10, 0.3, 3", "2211, 2, 1, 'Tuerca M8', 20, 0.5, 10"}
            mBD.Ejecutar("INSERT INTO AlVentaLin (idAlVentaLin, Orden, idMaterial, DesLinea, Cantidad, PreUni, Total, idAlVenta, idAlmacen, idTipEstadoStock) VALUES (" & linea & ", 2210, 1, 0)")
        Next
        Assert.Equal({"Eliminar"}, Respuestas.EliminarLineaYAceptar(Abrir(New PREAlVenta.AlVenta_F_General, 2210, mBD.Seguridad())))
        Assert.Equal(12.1, BaseDatosAlbaranes.Numero("SELECT Total FROM AlVenta WHERE idAlVenta = 2210"), 6)
    End Sub

    ''' <summary>The note's Anexo (third row of its relations): Nuevo, two dates and the four choices, Aceptar, Guardar;
    ''' stored, and shown again when the note is opened anew.</summary>
    <Fact>
    Public Sub ElAnexoDelAlbaranSeGrabaYSeVuelveAMostrar()
        mBD.Ejecutar("INSERT INTO AlVenta (idAlVenta, NumOficial, idCliente, idTipEstadoAlVenta, idCfgContador, idTipIva, DescPor, DescProPagoPor, RecargEquivPor, RecargFinanPor, SubTotal, Total) VALUES (2230, 'AV02230', 2000, 0, 2000, 1, 0, 0, 0, 0, 0, 0)")
        Dim combos = {"cmbalventaanexo_7", "cmbalventaanexo_8", "cmbalventaanexo_9", "cmbalventaanexo_10"}
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PREAlVenta.AlVenta_F_General, 2230, mBD.Seguridad())
                     MostrarRelacion(ficha, 2)
                     ficha.TBtnNuevo.PerformClick()
                     CType(Caja(ficha, "txtalventaanexo_2"), DateTimePicker).Value = #3/10/2025#
                     CType(Caja(ficha, "txtalventaanexo_4"), DateTimePicker).Value = #3/20/2025#
                     For Each combo In combos
                         CType(Caja(ficha, combo), ComboBox).SelectedValue = 1
                     Next
                     ficha.btnAceptar.PerformClick()
                     ficha.TBtnGuardar.PerformClick()
                     ficha.Close()
                     ficha = Abrir(New PREAlVenta.AlVenta_F_General, 2230, mBD.Seguridad())
                     MostrarRelacion(ficha, 2)
                     Assert.Equal({"20/03/2025", "Abierta", "Firmado", "Revisado", "Aprobado"}, {"txtalventaanexo_4"}.Concat(combos).Select(Function(c) CStr(Caja(ficha, c).Text)))
                     ficha.Close()
                 End Sub)
        Dim fila As DataRow = mBD.Consultar("SELECT FechaPrevistaEntrega, idTipEstado, idTipFirmReal, idTipFirmRev, idTipFirmAprob FROM AlVentaAnexo WHERE idAlVenta = 2230").Rows(0)
        Assert.Equal({#3/10/2025#, 1, 1, 1, 1}, fila.ItemArray.Select(Function(v) If(TypeOf v Is Date, v, CInt(v))))
    End Sub

    ''' <summary>The note's NIF button (BtnNIFCliVarios) opens frmNIFCliVarios; a changed NIF goes on to the note's order.</summary>
    <Fact>
    Public Sub ElNIFDelClienteVariosPasaAlPedidoDelAlbaran()
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PREAlVenta.AlVenta_F_General, 2, mBD.Seguridad())
                     For Each nif In {"11111111H", "22222222J"}
                         Using reloj As New Timer With {.Interval = 100}
                             AddHandler reloj.Tick, Sub()
                                                        Dim f = Application.OpenForms.OfType(Of PREAlVenta.frmNIFCliVarios).FirstOrDefault()
                                                        If f Is Nothing Then Return
                                                        reloj.Stop()
                                                        f.Controls.Find("txtNIFCliVarios", True).Single().Text = nif
                                                        CType(f.Controls.Find("TBtnAceptar", True).Single(), ComponentFactory.Krypton.Toolkit.KryptonButton).PerformClick()
                                                    End Sub
                             reloj.Start()
                             CType(ficha.Controls.Find("BtnNIFCliVarios", True).Single(), ComponentFactory.Krypton.Toolkit.KryptonButton).PerformClick()
                         End Using
                     Next
                     ficha.Close()
                 End Sub)
        Assert.Equal("22222222J", BaseDatosAlbaranes.Valor(BaseDatosAlbaranes.Datos, "SELECT NIF FROM CliVariosNIF WHERE idAlVenta = 2"))
        Assert.Equal("22222222J", BaseDatosAlbaranes.Valor(BaseDatosAlbaranes.Datos, "SELECT NIF FROM CliVariosNIF WHERE idPedVenta = 2000"))
    End Sub

End Class
