''' <summary>
''' The record forms of area 080 as the main window opens them from their lists (estado modificar, idTabla,
''' CargaFormulario): the staff member (105 Personal_F_General).
''' </summary>
<Collection("BaseDatosPersonal")>
Public Class FichasTests
    Private ReadOnly mBD As BaseDatosPersonal

    Public Sub New(ByVal bd As BaseDatosPersonal)
        mBD = bd
    End Sub

    <Fact>
    Public Sub VacacionesCuentanDiasHabilesSinFinesDeSemanaNiFestivos()
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PREPersonal.Personal_F_General, 8000, mBD.Seguridad())
                     Assert.Equal("Lucia", Caja(ficha, "text_1").Text)
                     MostrarRelacion(ficha, 10)
                     Assert.Equal("pervacaciones", ficha.tablaRel)
                     Assert.Equal("10", Caja(ficha, "txtpervacaciones_6").Text)
                     ficha.NuevaRelacion()
                     Caja(ficha, "txtpervacaciones_2").Value = New Date(2026, 12, 21)
                     Caja(ficha, "txtpervacaciones_3").Value = New Date(2027, 1, 1)
                     Caja(ficha, "txtpervacaciones_5").Text = "Navidad"
                     ' 12 days, a weekend (26-27) and two holidays of TipFestivos (25/12, 1/1).
                     Assert.Equal("12", Caja(ficha, "txtpervacaciones_4").Text)
                     Assert.Equal("8", Caja(ficha, "txtpervacaciones_6").Text)
                     ficha.GrabarRelacion()
                     ficha.Close()
                 End Sub)
        Assert.Equal(8, CInt(BaseDatosPersonal.Dato("SELECT DiasHabiles FROM PerVacaciones WHERE idPersonal = 8000 AND Descripcion = @p0", "Navidad")))
    End Sub
End Class
