''' <summary>The delivery note line's buttons its twins have in the invoice and the order: projects and serials.</summary>
Partial Public Class AlVentaTests

    <Fact>
    Public Sub LosBotonesDeLaLineaAbrenSusDialogosParaLaLinea()
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PREAlVenta.AlVenta_F_General, 2, mBD.Seguridad())
                     Dim abiertos As New List(Of String)
                     Dim reloj As New Timer With {.Interval = 200}
                     AddHandler reloj.Tick, Sub()
                                                For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToList()
                                                    abiertos.Add(f.GetType.Name & ": " & f.Text)
                                                    f.Close()
                                                Next
                                            End Sub
                     ficha.editarRelacion()
                     reloj.Start()
                     For Each boton In {"BtnAsignarProyecto", "Btn_VerNSeries"}
                         CType(ficha.Controls.Find(boton, True).Single(), ComponentFactory.Krypton.Toolkit.KryptonButton).PerformClick()
                     Next
                     reloj.Dispose()
                     Assert.Equal({"frmAsignacionProyectos", "FrmNSerieTrazabilidad"}, abiertos.Select(Function(a) a.Split(":"c)(0)).ToArray())
                     Assert.Contains("Llave inglesa (cantidad 2)", abiertos(0))
                     ficha.Close()
                 End Sub)
    End Sub

End Class
