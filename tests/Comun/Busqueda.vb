' The search windows (PREHerramientaBuscarAG's frmBuscar, PREHerramientaBuscar's FRMBuscar) that a record form's button opens modally, answered as the user answers them.
Public Module Busqueda
    ''' <summary>Clicks the button and, in the search (PREHerramientaBuscarAG) it opens, accepts the row whose first column holds id; gives
    ''' the first column of the rows it listed.</summary>
    Public Function Elegir(ByVal ficha As Form, ByVal boton As String, ByVal id As Integer) As Integer()
        Dim listadas As Integer() = Nothing
        Pulsar(ficha, boton, Function()
                                 Dim dlg = Application.OpenForms.OfType(Of PREHerramientaBuscarAG.frmBuscar)().FirstOrDefault()
                                 If dlg Is Nothing Then Return False
                                 Dim vista = CType(CType(dlg.Controls.Find("GC", True).Single(), DevExpress.XtraGrid.GridControl).MainView, DevExpress.XtraGrid.Views.Grid.GridView)
                                 listadas = Enumerable.Range(0, vista.RowCount).Select(Function(h) CInt(vista.GetDataRow(h)(0))).ToArray()
                                 vista.FocusedRowHandle = Enumerable.Range(0, vista.RowCount).First(Function(h) CInt(vista.GetDataRow(h)(0)) = id)
                                 dlg.Aceptar()
                                 Return True
                             End Function)
        Return listadas
    End Function

    ''' <summary>The same with the search (PREHerramientaBuscar) that opens over a record form's tab.</summary>
    Public Sub ElegirEnFicha(ByVal ficha As Form, ByVal boton As String, ByVal id As Integer)
        Pulsar(ficha, boton, Function()
                                 Dim dlg = Application.OpenForms.OfType(Of PREHerramientaBuscar.FRMBuscar)().FirstOrDefault()
                                 If dlg Is Nothing Then Return False
                                 CType(dlg.Controls.Find("TDBGrid", True).Single(), C1.Win.C1TrueDBGrid.C1TrueDBGrid).Row = dlg.Datos.Rows.IndexOf(dlg.Datos.Select(dlg.Datos.Columns(0).ColumnName & "=" & id)(0))
                                 dlg.Aceptar()
                                 Return True
                             End Function)
    End Sub

    ''' <summary>Clicks the button; until the window it opens is answered, responder runs every 200 ms.</summary>
    Private Sub Pulsar(ByVal ficha As Form, ByVal boton As String, ByVal responder As Func(Of Boolean))
        Dim reloj As New Timer With {.Interval = 200}
        AddHandler reloj.Tick, Sub()
                                   reloj.Stop()
                                   If Not responder() Then reloj.Start()
                               End Sub
        reloj.Start()
        CType(ficha.Controls.Find(boton, True).Single(), ComponentFactory.Krypton.Toolkit.KryptonButton).PerformClick()
        reloj.Dispose()
    End Sub
End Module
