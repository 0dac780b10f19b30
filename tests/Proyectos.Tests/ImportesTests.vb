''' <summary>
''' Figures the treasury forms work out as the user types: a new expense's annual amount (001 EA_CosteHoraInterno), the
''' fixed asset's total with VAT (056 Inmovilizado_F_General); and the project's quote button (014 PryGestion_F_General).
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

    <Fact>
    Public Sub ElInmovilizadoSumaElIvaAlTeclearLaCompra()
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PREInmovilizado.Inmovilizado_F_General, 2)
                     ficha.NuevaRelacion()
                     Dim iva = CType(Caja(ficha, "cmbinmanexo_8"), ComboBox)
                     iva.SelectedIndex = Enumerable.Range(0, iva.Items.Count).First(Function(i) Val(iva.Items(i)(2).ToString) = 21)
                     Caja(ficha, "txtinmanexo_7").Text = "1000"
                     GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Caja(ficha, "txtinmanexo_7"), {New KeyEventArgs(Keys.D0)})
                     Assert.Equal("1210", Caja(ficha, "txtinmanexo_10").Text)
                     ficha.Close()
                 End Sub)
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
