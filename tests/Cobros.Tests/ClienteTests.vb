Imports PRECliente

''' <summary>The customers' record form (037 Cliente_F_General) as the main window opens it from the list.</summary>
<Collection("BaseDatosCobros")>
Public Class ClienteTests
    Private ReadOnly mBD As BaseDatosCobros

    Public Sub New(ByVal bd As BaseDatosCobros)
        mBD = bd
    End Sub

    Private Shared Function Caja(ByVal ficha As Form, ByVal nombre As String) As Control
        Return ficha.Controls.Find(nombre, True).Single()
    End Function

    <Fact>
    Public Sub FichaMuestraCabeceraYBancosDelCliente()
        EnHiloUI(Sub()
                     Dim ficha As New Cliente_F_General
                     ficha.estadoPrincipal = PREFormFicha.FormFicha.tipestadoPrincipal.modificar
                     ficha.idTabla = 1
                     ficha.CargaFormulario(mBD.Seguridad(), 1)
                     ficha.Show()
                     Application.DoEvents()
                     Assert.Equal("Construcciones Lema", Caja(ficha, "text_1").Text)
                     Assert.Equal("clianexo", ficha.tablaRel)
                     Assert.Equal("B15000001", Caja(ficha, "txtclianexo_3").Text)

                     ficha.TDBGridBTN.Row = 3
                     GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ficha.TDBGridBTN, {EventArgs.Empty})
                     Assert.Equal("clibanco", ficha.tablaRel)
                     Assert.Equal("0200051332", Caja(ficha, "txtclibanco_5").Text)
                     ficha.Close()
                 End Sub)
    End Sub
End Class

''' <summary>A billable concept's record form (001 CntFacturable_F_General), as its list opens it.</summary>
<Collection("BaseDatosCobros")>
Public Class CntFacturableTests
    Private ReadOnly mBD As BaseDatosCobros

    Public Sub New(ByVal bd As BaseDatosCobros)
        mBD = bd
    End Sub

    <Fact>
    Public Sub FichaGrabaElPrecioDelConcepto()
        EnHiloUI(Sub()
                     Dim ficha As New EvdeLia.CntFacturable_F_General
                     ficha.estadoPrincipal = PREFormFicha.FormFicha.tipestadoPrincipal.modificar
                     ficha.idTabla = 2
                     ficha.CargaFormulario(mBD.Seguridad(), 1)
                     ficha.Show()
                     Assert.Equal("Desplazamiento", ficha.Controls.Find("text_1", True).Single().Text)
                     ficha.Controls.Find("text_2", True).Single().Text = "18"
                     ficha.MetodoBotonAceptar()
                     ficha.Close()
                 End Sub)
        Assert.Equal(18.0, CDbl(BaseDatosCobros.Valor("SELECT Precio FROM CntFacturable WHERE idCntFacturable = 2")))
    End Sub
End Class
