' The delivery note record form (076 AlVenta_F_General on 093's FormFichaFinanciero): header read back, and the
' "Actualizar Stock" item of its menu taking the note's lines out of their warehouse once (NEGFichas.Almacen).
<Collection("BaseDatosAlbaranes")>
Public Class AlVentaTests

    Private ReadOnly mBD As BaseDatosAlbaranes

    Public Sub New(ByVal bd As BaseDatosAlbaranes)
        mBD = bd
    End Sub

    Private Shared Function Stock(ByVal idMaterial As Integer) As Double
        Return BaseDatosAlbaranes.Numero("SELECT Stock FROM MatAlmacen WHERE idAlmacen=1 AND idMaterial=" & idMaterial)
    End Function

    ''' <summary>The menu's ItemClicked, as a click on the item raises it.</summary>
    Public Shared Sub Pulsar(ByVal menu As ToolStrip, ByVal item As String)
        GetType(ToolStrip).GetMethod("OnItemClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(menu, {New ToolStripItemClickedEventArgs(menu.Items(item))})
    End Sub

    <Fact>
    Public Sub ActualizarStockDescuentaLasLineasUnaSolaVez()
        EnHiloUI(Sub()
                     Dim antes1 = Stock(1), antes2 = Stock(2)
                     Dim ficha As New PREAlVenta.AlVenta_F_General
                     ficha.estadoPrincipal = PREFormFicha.FormFicha.tipestadoPrincipal.modificar
                     ficha.idTabla = 1
                     ficha.CargaFormulario(mBD.Seguridad(), 1)
                     ficha.Show()
                     Application.DoEvents()
                     Assert.Equal("AV00001", ficha.Controls.Find("text_1", True).Single().Text)
                     Pulsar(ficha.CMTbtnImprimirCuadricula, "StockTStripMItem")
                     Assert.Equal(antes1 - 20, Stock(1))
                     Assert.Equal(antes2 - 2, Stock(2))
                     Assert.Equal(2.0, BaseDatosAlbaranes.Numero("SELECT COUNT(*) FROM AlVentaLin WHERE idAlVenta=1 AND idTipEstadoStock=1"))
                     ficha.Close()
                 End Sub)
    End Sub

End Class
