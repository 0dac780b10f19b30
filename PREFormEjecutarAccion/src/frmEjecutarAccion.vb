''' <summary>
''' The action screen on the older TrueDBGrid: same toolbar, selection and EjecutarProceso dispatch as
''' frmEjecutarAccionAdvGrid (so the menu opens both alike), with the rows in TDBGrid.
''' </summary>
Public Class frmEjecutarAccion
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub MostrarDatos(ByVal dt As DataTable)
        TDBGrid.DataSource = dt
    End Sub

    Protected Overrides ReadOnly Property TablaGrid() As DataTable
        Get
            If TypeOf TDBGrid.DataSource Is DataTable Then Return CType(TDBGrid.DataSource, DataTable)
            If TypeOf TDBGrid.DataSource Is DataView Then Return CType(TDBGrid.DataSource, DataView).Table
            Return Nothing
        End Get
    End Property

    Protected Overrides Sub ConfirmarEdicion()
        Dim dt As DataTable = TablaGrid
        If dt IsNot Nothing Then Me.BindingContext(dt).EndCurrentEdit()
    End Sub

End Class
