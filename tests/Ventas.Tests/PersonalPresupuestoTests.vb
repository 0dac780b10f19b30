Imports System.Reflection

''' <summary>The quote's staff tab (PREPresupuesto's prepersonal): one Responsable a quote.</summary>
Partial Public Class VentasTests

    ''' <summary>
    ''' Staff 8000 and then 8001 are each saved on quote 2 with the Responsable box ticked. Only the
    ''' first may stay Responsable, and the second save raises exactly one message.
    ''' </summary>
    <Fact>
    Public Sub ElPresupuestoRechazaUnSegundoResponsable()
        Dim avisos As New List(Of String)
        EnHiloUI(Sub()
                     Dim ficha = Abrir(Of PREPresupuesto.Presupuesto_F_General)(PREFormFicha.FormFicha.tipestadoPrincipal.modificar, 2)
                     GetType(PREFormFicha.FormFicha).GetMethod("Metodo_TDBGridBTN_Click", BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {GetType(String), GetType(String)}, Nothing).Invoke(ficha, {"prepersonal", "Personal"})
                     For Each idPersonal In {"8000", "8001"}
                         ficha.NuevaRelacion()
                         Caja(ficha, "txtprepersonal_2").Text = idPersonal
                         CType(Caja(ficha, "chkprepersonal_3"), CheckBox).Checked = True
                         ficha.GrabarRelacion()
                     Next
                     ficha.Close()
                 End Sub, avisos)
        ' Only the caption before the first colon of each message is compared, so the wording
        ' after it can change without breaking the test.
        Assert.Equal({"Cambio de responsable"}, avisos.Select(Function(a) a.Split(":"c)(0)).ToArray())
        Assert.Equal(1, CInt(mBD.Valor("SELECT COUNT(*) FROM PrePersonal WHERE idPresupuesto = 2 AND Responsable = 1")))
        ' The remaining Responsable is 8000, so the rejected save does not replace the first one.
        Assert.Equal(8000, CInt(mBD.Valor("SELECT idPersonal FROM PrePersonal WHERE idPresupuesto = 2 AND Responsable = 1")))
    End Sub

End Class
