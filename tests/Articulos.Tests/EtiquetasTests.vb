' Batch labels (PREImprimirEtiquetas' EA_ImprimirEtiquetas_T_General) and care labels (PREEAImprimirTirillas' EA_ImprimirTirillas_T_General): the rows of
' their PEA_ procedures, the warning when nothing is ticked, and a queued care label saved in the history.
<Collection("Etiquetas")>
Public Class EtiquetasTests
    Implements IClassFixture(Of BaseDatosArticulos)

    ''' <summary>
    ''' xUnit builds one BaseDatosArticulos per class through IClassFixture and passes it in here.
    ''' The Etiquetas collection also keeps this class from running alongside the other classes in
    ''' that collection.
    ''' </summary>
    Private ReadOnly mBD As BaseDatosArticulos

    Public Sub New(ByVal bd As BaseDatosArticulos)
        mBD = bd
    End Sub

    ''' <summary>
    ''' Returns the main view of the grid named GC. The cast throws if that view is not a GridView.
    ''' </summary>
    Private Shared Function Vista(ByVal f As Form) As DevExpress.XtraGrid.Views.Grid.GridView
        Return CType(CType(f.Controls.Find("GC", True)(0), DevExpress.XtraGrid.GridControl).MainView, DevExpress.XtraGrid.Views.Grid.GridView)
    End Function

    <Fact>
    Public Sub EtiquetasDePartidaAvisanSinFilasMarcadas()
        Using avisos As New Mensajes
            Using f As New PREImprimirEtiquetas.EA_ImprimirEtiquetas_T_General
                f.Show()
                ' The batch-label procedure is expected to return two rows.
                Assert.Equal(2, Vista(f).RowCount)
                f.EjecutarProceso("ImprimirEtiquetas")
            End Using
            ' With no row ticked, a warning whose title begins "Ejecutar Proceso" is expected.
            Assert.Contains(avisos.Textos, Function(t) t.StartsWith("Ejecutar Proceso"))
        End Using
    End Sub

    <Fact>
    Public Sub LasEtiquetasMarcadasSeGrabanPorSuProcedimiento()
        Using f As New PREImprimirEtiquetas.EA_ImprimirEtiquetas_T_General
            f.Show()
            Dim grid = Vista(f)
            For h As Integer = 0 To grid.RowCount - 1
                grid.SetRowCellValue(h, "Seleccion", True)
                ' Batch 1 is given quantity 3, written as text. Batch 2 keeps its own quantity,
                ' which the check below expects to be 1.
                If CInt(grid.GetRowCellValue(h, "idMatPartida")) = 1 Then grid.SetRowCellValue(h, "Cantidad", "3")
            Next
            ' CargarFilasSeleccionadas is looked up on frmEjecutarAccionAdvGrid rather than on f's
            ' own type, because reflection does not find a base class's private method through a
            ' derived type.
            GetType(PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid).GetMethod("CargarFilasSeleccionadas", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, Nothing)
            f.EjecutarProceso("ImprimirEtiquetas")
        End Using
        Assert.Equal(3, CInt(mBD.Valor("SELECT Cantidad FROM HisEtiquetaPartida WHERE idMatPartida = 1")))
        Assert.Equal(1, CInt(mBD.Valor("SELECT Cantidad FROM HisEtiquetaPartida WHERE idMatPartida = 2")))
    End Sub

    ''' <summary>Runs accion answering each message box it opens with respuesta; the titles of the boxes answered.</summary>
    Public Shared Function Responder(ByVal respuesta As DialogResult, ByVal accion As Action) As List(Of String)
        ' A WinForms timer ticks on the UI thread while the message box's modal loop runs. Each
        ' box not yet carrying respuesta has its title recorded, then its DialogResult set, which
        ' closes it. The <> test stops a box that is still closing from being counted twice.
        Dim titulos As New List(Of String)
        Using reloj As New Timer With {.Interval = 100}
            AddHandler reloj.Tick, Sub()
                                       For Each caja As Form In Application.OpenForms.Cast(Of Form).Where(Function(c) c.GetType.Name.Contains("MessageBox") AndAlso c.DialogResult <> respuesta).ToList()
                                           titulos.Add(caja.Text)
                                           caja.DialogResult = respuesta
                                       Next
                                   End Sub
            reloj.Start()
            ' accion runs inside the Using, so the timer is disposed and stops as soon as accion
            ' returns.
            accion()
        End Using
        Return titulos
    End Function

    <Fact>
    Public Sub LaEtiquetaMarcadaPasaAlHistorico()
        Using f As New PREEAImprimirTirillas.EA_ImprimirTirillas_T_General
            f.Show()
            Dim grid = Vista(f)
            Assert.Equal(2, grid.RowCount)
            For h As Integer = 0 To grid.RowCount - 1
                ' Only the care label with idTMPTirillas 2 is ticked.
                If CInt(grid.GetRowCellValue(h, "idTMPTirillas")) = 2 Then grid.SetRowCellValue(h, "Seleccion", True)
            Next
            ' Saving to the history asks exactly one question, answered Yes.
            Assert.Equal({"Guardar Etiquetas en Histórico"}, Responder(DialogResult.Yes, Sub() f.EjecutarProceso("addHistorico")))
            ' The saved row leaves the grid, leaving one of the two rows.
            Assert.Equal(1, Vista(f).RowCount)
        End Using
        Assert.Equal("Allen", mBD.Valor("SELECT Modelo FROM HisTirillas").ToString)
        ' The saved label is removed from TMPTirillas.
        Assert.Equal(0, CInt(mBD.Valor("SELECT COUNT(*) FROM TMPTirillas WHERE idTMPTirillas = 2")))
    End Sub
End Class
