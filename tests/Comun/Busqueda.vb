' The search window (130 frmBuscar) that a record form's button opens modally, answered as the user answers it.
Public Module Busqueda
    ''' <summary>Clicks the button and, in the search it opens, accepts the row whose first column holds id.</summary>
    Public Sub Elegir(ByVal ficha As Form, ByVal boton As String, ByVal id As Integer)
        Dim reloj As New Timer With {.Interval = 200}
        AddHandler reloj.Tick, Sub()
                                   Dim dlg = Application.OpenForms.OfType(Of PREHerramientaBuscarAG.frmBuscar)().FirstOrDefault()
                                   If dlg Is Nothing Then Exit Sub
                                   reloj.Stop()
                                   Dim vista = CType(CType(dlg.Controls.Find("GC", True).Single(), DevExpress.XtraGrid.GridControl).MainView, DevExpress.XtraGrid.Views.Grid.GridView)
                                   vista.FocusedRowHandle = Enumerable.Range(0, vista.RowCount).First(Function(h) CInt(vista.GetDataRow(h)(0)) = id)
                                   dlg.Aceptar()
                               End Sub
        reloj.Start()
        CType(ficha.Controls.Find(boton, True).Single(), ComponentFactory.Krypton.Toolkit.KryptonButton).PerformClick()
        reloj.Dispose()
    End Sub
End Module
