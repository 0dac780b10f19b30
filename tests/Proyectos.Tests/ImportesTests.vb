''' <summary>
''' Figures the treasury forms work out as the user types: a new expense's annual amount (EvdeLia's EA_CosteHoraInterno), the
''' fixed asset's total with VAT (PREInmovilizado's Inmovilizado_F_General); and the project's quote button (PREPryGestion's PryGestion_F_General).
''' </summary>
Partial Public Class ProyectosTests

    <Fact>
    Public Sub ElGastoNuevoCalculaSuImporteAnual()
        EnHiloUI(Sub()
                     Dim f As New EvdeLia.EA_CosteHoraInterno_T_General
                     f.Show()
                     Application.DoEvents()
                     Pulsar(f, "BtnNewGasto")
                     Caja(f, "txtGastoAdd_4").Text = "250"
                     CType(Caja(f, "cmbGastoAdd_5"), ComboBox).SelectedItem = "Meses"
                     ' 250 a month, 12 months a year.
                     Assert.Equal("3000", Caja(f, "txtGastoAdd_6").Text)
                     f.Close()
                 End Sub)
    End Sub

    ' The purchase amount typed key by key, with its thousands point and cents, and saved with its total.
    <Fact>
    Public Sub ElInmovilizadoSumaElIvaAlTeclearLaCompra()
        BaseDatosPruebas.Ejecutar(BaseDatosProyectos.BaseDatos, "INSERT INTO Inmovilizado (idInmovilizado, Referencia, Nombre) VALUES (7055, 'SN-7055', 'Grua')")
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PREInmovilizado.Inmovilizado_F_General, 7055)
                     ficha.NuevaRelacion()
                     Caja(ficha, "txtinmanexo_2").Text = "2"
                     Dim iva = CType(Caja(ficha, "cmbinmanexo_8"), ComboBox)
                     iva.SelectedIndex = Enumerable.Range(0, iva.Items.Count).First(Function(i) Val(iva.Items(i)(2).ToString) = 21)
                     Dim compra = Caja(ficha, "txtinmanexo_7")
                     compra.Focus()
                     Teclear(compra, "2.352,94")
                     GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(compra, {New KeyEventArgs(Keys.D4)})
                     ficha.GrabarRelacion()
                     ficha.Close()
                 End Sub)
        Assert.Equal(2352.94, CDbl(BaseDatosProyectos.Dato("SELECT Compra FROM InmAnexo WHERE idInmovilizado = @p0", 7055)))
        ' 2352.94 with 21 % VAT.
        Assert.Equal(2847.06, Math.Round(CDbl(BaseDatosProyectos.Dato("SELECT Total FROM InmAnexo WHERE idInmovilizado = @p0", 7055)), 2))
    End Sub

    <Fact>
    Public Sub ElProyectoTomaUnPresupuestoLibreYSuCliente()
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PREPryGestion.PryGestion_F_General, 2)
                     ElegirEnFicha(ficha, "BtnPresupuesto", 2)
                     Assert.Equal("2", Caja(ficha, "text_17").Text)
                     Assert.Equal("Ana Torres Gil", Caja(ficha, "txtClientePre").Text)
                     Assert.Equal("2", Caja(ficha, "text_18").Text)
                     ficha.Close()
                 End Sub)
    End Sub

End Class
