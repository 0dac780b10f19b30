' Databases of these tests (TABLAPRUEBA_CD / _CS, the data one filled with Esquema.sql): ../Comun/BaseDatos.vb.
Public Class BaseDatosPrueba
    Inherits BaseDatosPruebas

    Public Const BaseDatos As String = "TABLAPRUEBA_CD"

    Public Sub New()
        MyBase.New(BaseDatos, "TABLAPRUEBA_CS", "Tabla.Tests.Esquema.sql")
    End Sub

    Public Shared Overloads Function Valor(ByVal sql As String) As Object
        Return Valor(BaseDatos, sql)
    End Function
End Class

<CollectionDefinition("BaseDatos")>
Public Class ColeccionBaseDatos
    Implements ICollectionFixture(Of BaseDatosPrueba)
End Class

''' <summary>Helpers to work a form as the user does.</summary>
Public Module Pantalla

    Public Function Control(Of T As System.Windows.Forms.Control)(ByVal formulario As Form, ByVal nombre As String) As T
        Return CType(formulario.Controls.Find(nombre, True)(0), T)
    End Function

    Public Function Vista(ByVal formulario As Form, Optional ByVal nombreGrid As String = "GC") As DevExpress.XtraGrid.Views.Grid.GridView
        Return CType(Control(Of DevExpress.XtraGrid.GridControl)(formulario, nombreGrid).MainView, DevExpress.XtraGrid.Views.Grid.GridView)
    End Function

    ''' <summary>Row handle of the grid row whose column has the given value; -1 when none.</summary>
    Public Function Fila(ByVal vista As DevExpress.XtraGrid.Views.Grid.GridView, ByVal columna As String, ByVal valor As Object) As Integer
        For h As Integer = 0 To vista.RowCount - 1
            If Object.Equals(Convert.ToString(vista.GetRowCellValue(h, columna)), Convert.ToString(valor)) Then Return h
        Next
        Return -1
    End Function

    ''' <summary>
    ''' Runs accion (which opens a modal dialog of type T) and, once the dialog shows, hands it to
    ''' responder on the dialog's own message loop.
    ''' </summary>
    Public Sub ResponderDialogo(Of T As Form)(ByVal accion As Action, ByVal responder As Action(Of T))
        Dim reloj As New Timer With {.Interval = 100}
        Dim visto As Boolean = False
        AddHandler reloj.Tick, Sub()
                                   Dim dlg As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                                   If dlg Is Nothing Then Exit Sub
                                   reloj.Stop()
                                   visto = True
                                   responder(dlg)
                               End Sub
        reloj.Start()
        Try
            accion()
        Finally
            reloj.Stop()
            reloj.Dispose()
        End Try
        Assert.True(visto, "No se abrió el diálogo " & GetType(T).Name)
    End Sub
End Module
