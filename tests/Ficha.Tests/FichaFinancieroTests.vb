' The record cycle of a financial ficha (PREFormFichaFinanciero.FormFichaFinanciero) through a real one, PREOftRecibida's
' ofertas recibidas (OftRecibida_F_General): new record, header saved through NEGFichas.Financiero, read back.
Public Class FichaFinancieroTests
    Implements IClassFixture(Of BaseDatosFinanciero)

    ''' <summary>
    ''' A single BaseDatosFinanciero is shared by the three tests of this class through
    ''' IClassFixture. The CntFacturable row and its search procedure exist only from the last test
    ''' on.
    ''' </summary>
    Private ReadOnly mBD As BaseDatosFinanciero

    Public Sub New(ByVal bd As BaseDatosFinanciero)
        mBD = bd
    End Sub

    ''' <summary>
    ''' Opens the ficha the way the main window does: state and record id first, then
    ''' CargaFormulario with the permission table and user 1, then Show. DoEvents lets pending load
    ''' work run before the caller touches the controls.
    ''' </summary>
    Private Function Abrir(ByVal estado As PREFormFicha.FormFicha.tipestadoPrincipal, ByVal id As Integer) As PREOftRecibida.OftRecibida_F_General
        Dim ficha As New PREOftRecibida.OftRecibida_F_General
        ficha.estadoPrincipal = estado
        ficha.idTabla = id
        ficha.CargaFormulario(mBD.Seguridad(), 1)
        ficha.Show()
        Application.DoEvents()
        Return ficha
    End Function

    ''' <summary>
    ''' Finds a control by name anywhere in the form. Single fails the test if the name is missing
    ''' or repeated.
    ''' </summary>
    Private Shared Function Caja(ByVal ficha As Form, ByVal nombre As String) As Control
        Return ficha.Controls.Find(nombre, True).Single()
    End Function

    <Fact>
    Public Sub OfertaNuevaSeGrabaYSeVuelveALeer()
        EnHiloUI(Sub()
                     Dim nueva = Abrir(PREFormFicha.FormFicha.tipestadoPrincipal.Nuevo, 0)
                     Dim id As Integer = nueva.idTabla
                     ' Opening in Nuevo state already inserts the row, so its id is read from the
                     ' form and found in the table before anything is saved.
                     Assert.Equal(1, mBD.Consultar("SELECT idOftRecibida FROM OftRecibida WHERE idOftRecibida = @p0", id).Rows.Count)
                     Caja(nueva, "text_1").Text = "15"
                     CType(Caja(nueva, "text_2"), DateTimePicker).Value = New Date(2027, 1, 15)
                     Caja(nueva, "text_5").Text = "5"
                     nueva.MetodoBotonAceptar()
                     nueva.Close()

                     Dim fila As DataRow = mBD.Consultar("SELECT NumOficial, Fecha, DescPorcen FROM OftRecibida WHERE idOftRecibida = @p0", id).Rows(0)
                     ' The stored number is only required to begin with what was typed, not to
                     ' equal it.
                     Assert.StartsWith("15", fila("NumOficial").ToString)
                     Assert.Equal(New Date(2027, 1, 15), CDate(fila("Fecha")))
                     Assert.Equal(5.0, CDbl(fila("DescPorcen")))

                     ' Reopening in modificar state with the new id checks the read path: the
                     ' boxes come back filled from the stored row.
                     Dim otra = Abrir(PREFormFicha.FormFicha.tipestadoPrincipal.modificar, id)
                     Assert.Equal(fila("NumOficial").ToString, Caja(otra, "text_1").Text)
                     Assert.Equal(New Date(2027, 1, 15), CType(Caja(otra, "text_2"), DateTimePicker).Value.Date)
                     otra.Close()
                 End Sub)
    End Sub

    <Fact>
    Public Sub UnaOfertaQueLaBaseNoGrabaSeQuedaAbierta()
        Dim avisos As New List(Of String)
        EnHiloUI(Sub()
                     Dim ficha = Abrir(PREFormFicha.FormFicha.tipestadoPrincipal.Nuevo, 0)
                     ' NumOficial is NVARCHAR(50): the UPDATE of the header is refused, Aceptar leaves the form open.
                     Caja(ficha, "text_1").Text = New String("9"c, 60)
                     ' The first press is expected to fail and keep the form open. The second,
                     ' with a short number, saves and disposes it, and the single collected
                     ' message must be the save error.
                     ficha.TBtnAceptar.PerformClick()
                     Assert.False(ficha.Continuar)
                     Assert.False(ficha.IsDisposed)
                     Caja(ficha, "text_1").Text = "16"
                     ficha.TBtnAceptar.PerformClick()
                     Assert.True(ficha.IsDisposed)
                     Assert.StartsWith("16", mBD.Consultar("SELECT NumOficial FROM OftRecibida WHERE idOftRecibida = @p0", ficha.idTabla).Rows(0)(0).ToString)
                 End Sub, avisos)
        Assert.Single(avisos)
        Assert.StartsWith("Grabar datos", avisos(0))
    End Sub

    <Fact>
    Public Sub ElConceptoFacturableTomaSuPrecioSinProveedor()
        mBD.Ejecutar("INSERT INTO CntFacturable (idCntFacturable, Descripcion, Precio, idTipIva) VALUES (1, 'Transporte', 30, 1)")
        ' Gives the special search a PBuscar_CntFacturable procedure that returns the inserted
        ' concept with its price of 30.
        mBD.Ejecutar("CREATE PROCEDURE PBuscar_CntFacturable @opcional INT = 0, @caso NVARCHAR(50) = '' AS SELECT idCntFacturable, Precio, Descripcion FROM CntFacturable")
        EnHiloUI(Sub()
                     Dim ficha = Abrir(PREFormFicha.FormFicha.tipestadoPrincipal.Nuevo, 0)
                     ficha.NuevaRelacion()
                     CType(Caja(ficha, "RadioButConceptosFacturables"), RadioButton).Checked = True
                     ' The special search lists the concepts and Transporte is accepted; no supplier is chosen.
                     Dim reloj As New Timer With {.Interval = 200}
                     ' PerformClick below does not return until the search dialog closes, so a 200
                     ' ms timer polls the open forms and accepts the dialog once it appears.
                     ' Stopping the timer first keeps it from firing again.
                     AddHandler reloj.Tick, Sub()
                                                Dim dlg = Application.OpenForms.OfType(Of PREHerramientaBuscar.FRMBuscar)().FirstOrDefault()
                                                If dlg Is Nothing Then Return
                                                reloj.Stop()
                                                dlg.Aceptar()
                                            End Sub
                     reloj.Start()
                     CType(Caja(ficha, "BtnBusquedaEspecial"), ComponentFactory.Krypton.Toolkit.KryptonButton).PerformClick()
                     reloj.Dispose()
                     ' The accepted concept fills the line with id 1, price 30 and its
                     ' description. CancelarRelacion then drops the unsaved line.
                     Assert.Equal("1", Caja(ficha, "txtoftlinea_4").Text)
                     Assert.Equal(30.0, CDbl(Caja(ficha, "txtoftlinea_7").Text))
                     Assert.Equal("Transporte", Caja(ficha, "txtoftlinea_5").Text)
                     ficha.CancelarRelacion()
                     ficha.Close()
                 End Sub)
    End Sub

End Class
