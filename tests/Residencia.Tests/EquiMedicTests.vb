''' <summary>
''' Medical equipment (EvdeLia's EquiMedic_F_General on FormFicha), opened from its list as the main window opens it: the
''' header shows the equipment with its fixed asset's name, the tab its checks, and a new check row belongs to it.
''' </summary>
<Collection("BaseDatosResidencia")>
Public Class EquiMedicTests

    Private ReadOnly mBD As BaseDatosResidencia

    Public Sub New(ByVal bd As BaseDatosResidencia)
        mBD = bd
    End Sub

    <Fact>
    Public Sub FichaEnsenaElEquipoYAnadeUnaComprobacion()
        EnHiloUI(Sub()
                     Dim ficha = AbrirFicha(New EvdeLia.EquiMedic_F_General, mBD, 1)
                     Assert.Equal("Tensiómetro digital", ficha.Controls.Find("text_6", True).Single().Text)
                     Assert.Equal("equcomprobacion", ficha.tablaRel)

                     ficha.NuevaRelacion()
                     Assert.Equal(2, mBD.Consultar("SELECT idEquComprobacion FROM EquComprobacion WHERE idEquiMedic = @p0", 1).Rows.Count)
                     ficha.Close()
                 End Sub)
    End Sub

End Class
