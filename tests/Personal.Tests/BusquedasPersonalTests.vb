''' <summary>The staff record's searches on new rows: the nómina's bank (PBuscar_tipbanco) and the profile's job (PBuscar_puesto).</summary>
Partial Public Class FichasTests

    <Fact>
    Public Sub BancoDeUnaNominaNuevaSeEligeEnSuBusqueda()
        EnHiloUI(Sub()
                     ' This opens record 8000. Relation 13 is the payroll tab (pernominas), as
                     ' NominaNuevaGrabaCadaImporteEnSuColumna checks.
                     Dim ficha = Abrir(New PREPersonal.Personal_F_General, 8000, mBD.Seguridad())
                     MostrarRelacion(ficha, 13)
                     ficha.NuevaRelacion()
                     Caja(ficha, "txtpernominas_6").Text = "1700"
                     ' Picking bank 2 in the search must fill the bank name box before the row is
                     ' saved.
                     ElegirEnFicha(ficha, "BtnBuscarTipBanco", 2)
                     Assert.Equal("Caja Sur", Caja(ficha, "Banco_1").Text)
                     ficha.GrabarRelacion()
                     ficha.Close()
                 End Sub)
        ' ImporteBruto 1700 picks out the row saved here from employee 8000's other payrolls.
        Assert.Equal(2, CInt(BaseDatosPersonal.Dato("SELECT idTipBanco FROM PerNominas WHERE idPersonal = 8000 AND ImporteBruto = @p0", 1700)))
    End Sub

    ' The position's price per hour and its courses (RlPueCur) go to the profile's boxes 7 and 8.
    <Fact>
    Public Sub PuestoDeUnPerfilNuevoTraeSuPrecioYSusCursos()
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PREPersonal.Personal_F_General, 8000, mBD.Seguridad())
                     MostrarRelacion(ficha, 9)
                     ' The assert confirms that relation 9 is the profile tab before the job
                     ' search is used on it.
                     Assert.Equal("perperfil", ficha.tablaRel)
                     ficha.NuevaRelacion()
                     ElegirEnFicha(ficha, "KryptonButton1", 8000)
                     Assert.Equal("Tecnico de taller", Caja(ficha, "puesto_2").Text)
                     ficha.GrabarRelacion()
                     ficha.Close()
                 End Sub)
        ' Job 8000's hourly price and required courses must have been copied into the profile row,
        ' not only its id.
        Dim perfil As DataRow = mBD.Consultar("SELECT idPuesto, PrecioHoraCliente, CursosRequeridos FROM PerPerfil WHERE idPersonal = 8000").Rows(0)
        Assert.Equal({"8000", "24", "Prevencion de riesgos"}, perfil.ItemArray.Select(Function(v) v.ToString).ToArray())
    End Sub
End Class
