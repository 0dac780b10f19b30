Partial Public Class AlVenta_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Private NegGeneral As New NEGGeneral.General
    Private NegFicha As New NEGFichas.General
    Private negFichaFinanciero As New NEGFichas.Financiero
    Private ultimoBoton As New ComponentFactory.Krypton.Toolkit.KryptonButton
    Private ngSQL As New NEGGeneralAdvGrid.SQL

    Public Sub New()
        InitializeComponent()
        InitializeComponentBotonesLinea()
    End Sub

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are disposed only on an explicit Dispose call, never from the finalizer
            ' path.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form still releases its resources even when disposing
            ' the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
