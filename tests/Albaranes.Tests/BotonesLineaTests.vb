''' <summary>The delivery note line's buttons its twins have in the invoice and the order: projects and serials, factor and size.</summary>
Partial Public Class AlVentaTests

    ''' <summary>
    ''' The dialogs open as modal forms, so each PerformClick below returns only once the timer has
    ''' recorded and closed the form that click showed.
    ''' </summary>
    <Fact>
    Public Sub LosBotonesDeLaLineaAbrenSusDialogosParaLaLinea()
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PREAlVenta.AlVenta_F_General, 2, mBD.Seguridad())
                     Dim abiertos As New List(Of String)
                     ' The timer's ticks run inside each modal dialog's own message loop, which is
                     ' why it can close a dialog while the click that opened it is still waiting.
                     Dim reloj As New Timer With {.Interval = 200}
                     AddHandler reloj.Tick, Sub()
                                                ' ToList copies the open forms first, because
                                                ' closing one removes it from Application.OpenForms
                                                ' while the loop is still walking it.
                                                For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToList()
                                                    abiertos.Add(f.GetType.Name & ": " & f.Text)
                                                    f.Close()
                                                Next
                                            End Sub
                     ' The relation is put into edit mode before the timer starts, so only the
                     ' buttons' dialogs are caught.
                     ficha.editarRelacion()
                     reloj.Start()
                     For Each boton In {"Btn_Pry", "Btn_VerNSeries"}
                         CType(ficha.Controls.Find(boton, True).Single(), ComponentFactory.Krypton.Toolkit.KryptonButton).PerformClick()
                     Next
                     reloj.Dispose()
                     ' Each entry's type name is the text before its first colon; the order
                     ' follows the clicks, projects first, then serials.
                     Assert.Equal({"frmAsignacionProyectos", "FrmNSerieTrazabilidad"}, abiertos.Select(Function(a) a.Split(":"c)(0)).ToArray())
                     ' The projects dialog's title names the line it was opened for, with its
                     ' quantity.
                     Assert.Contains("Llave inglesa (cantidad 2)", abiertos(0))
                     ficha.Close()
                 End Sub)
    End Sub

    ''' <summary>
    ''' On a new line of a material kept in CAJA and sold by the unit (6 U a CAJA), Factor shows 1 = 6 and 1 = 1/6 and
    ''' hides again; the size search takes M10 into the line, saved as its idMtrTalla and shown again from the line's row,
    ''' with the name of the line's store (almacen_1, Tag 22).
    ''' </summary>
    <Fact>
    Public Sub ElFactorYLaTallaDeUnaLineaNueva()
        ' Material 3 is sold and bought in unit type 1 (U) and kept internally in type 2 (CAJA).
        mBD.Ejecutar("INSERT INTO RLMatUdMedida (idRLMatUdMedida, idMaterial, idTipUnidadMedida, Venta, Compra, Interna) VALUES (9001, 3, 1, 1, 1, 0)")
        mBD.Ejecutar("INSERT INTO RLMatUdMedida (idRLMatUdMedida, idMaterial, idTipUnidadMedida, Venta, Compra, Interna) VALUES (9002, 3, 2, 0, 0, 1)")
        ' One CAJA is 6 U, so the Factor box shows 6 for 1 CAJA, and 1/6 ≈ 0.1667, checked to 4
        ' decimals, for 1 U.
        mBD.Ejecutar("INSERT INTO MatUdMedidaAB (idMatUdMedidaAB, idMaterial, idTipUniMedA, UnidadA, idTipUniMedB, UnidadB, Factor) VALUES (9001, 3, 2, 'CAJA', 1, 'U', 6)")
        ' Starting at -1 lets the Finally block run its DELETE even if the form fails before
        ' NuevaRelacion sets the new line's id.
        Dim idLinea As Integer = -1
        Try
            EnHiloUI(Sub()
                         Dim ficha = Abrir(New PREAlVenta.AlVenta_F_General, 2, mBD.Seguridad())
                         ficha.NuevaRelacion()
                         idLinea = CInt(ficha.idTablaRel)
                         For Each par In {("txtalventalin_2", "2"), ("txtalventalin_3", "3"), ("txtalventalin_5", "Llave inglesa"), ("txtalventalin_6", "1"), ("txtalventalin_7", "12"), ("txtalventalin_8", "12"), ("txtalventalin_13", "12"), ("txtalventalin_19", "1")}
                             ficha.JTab.TabPages("alventalin").Controls(par.Item1).Text = par.Item2
                         Next
                         Dim factor = CType(Caja(ficha, "BtnFactor"), ComponentFactory.Krypton.Toolkit.KryptonButton)
                         ' BtnFactor toggles GBFactor: the first click shows it and the second
                         ' click hides it.
                         factor.PerformClick()
                         Assert.True(CType(Caja(ficha, "GBFactor"), Control).Visible)
                         Assert.Equal(6.0, CDbl(Caja(ficha, "FactorB_1").Text))
                         Assert.Equal(1 / 6, CDbl(Caja(ficha, "FactorB_2").Text), 4)
                         factor.PerformClick()
                         Assert.False(CType(Caja(ficha, "GBFactor"), Control).Visible)
                         Elegir(ficha, "BtnBuscarTalla", 2001)
                         Assert.Equal({"2001", "M10"}, {Caja(ficha, "txtalventalin_23").Text, Caja(ficha, "Talla_3").Text})
                         ' The line is saved, then grid row 1 is selected and the preview redrawn,
                         ' so Talla_3 and almacen_1 are refilled from the stored row rather than
                         ' from the typed text.
                         ficha.GrabarRelacion()
                         ficha.TDBGrid1.Row = 1
                         ficha.MostrarVistaPrevia()
                         Assert.Equal({"M10", "Central"}, {Caja(ficha, "Talla_3").Text, Caja(ficha, "almacen_1").Text})
                         ficha.Close()
                     End Sub)
            ' Read after EnHiloUI returns, so it checks what was written to the database.
            Assert.Equal(2001.0, BaseDatosAlbaranes.Numero("SELECT idMtrTalla FROM AlVentaLin WHERE idAlVentaLin = " & idLinea))
        Finally
            ' The line and the unit rows are removed by their fixed ids, so later tests sharing
            ' the collection's database see material 3 as seeded.
            mBD.Ejecutar("DELETE FROM AlVentaLin WHERE idAlVentaLin = " & idLinea)
            mBD.Ejecutar("DELETE FROM RLMatUdMedida WHERE idRLMatUdMedida IN (9001, 9002)")
            mBD.Ejecutar("DELETE FROM MatUdMedidaAB WHERE idMatUdMedidaAB = 9001")
        End Try
    End Sub

    ''' <summary>The line's store button checks the material's store against the STOCKNEGATIVO parameter (CfgParametro).</summary>
    <Fact>
    Public Sub ElAlmacenDeUnaLineaNuevaSeEligeConSuParametro()
        Dim idLinea As Integer = -1
        Try
            EnHiloUI(Sub()
                         Dim ficha = Abrir(New PREAlVenta.AlVenta_F_General, 2, mBD.Seguridad())
                         ficha.NuevaRelacion()
                         idLinea = CInt(ficha.idTablaRel)
                         Caja(ficha, "txtalventalin_3").Text = "3"
                         ' The store is chosen through the line's store button rather than typed,
                         ' so the button's own check against the parameter runs before store 2
                         ' reaches txtalventalin_19.
                         ElegirEnFicha(ficha, "BtnBuscarAlmacen", 2)
                         Assert.Equal("2", Caja(ficha, "txtalventalin_19").Text)
                         ficha.Close()
                     End Sub)
        Finally
            mBD.Ejecutar("DELETE FROM AlVentaLin WHERE idAlVentaLin = " & idLinea)
        End Try
    End Sub

End Class
