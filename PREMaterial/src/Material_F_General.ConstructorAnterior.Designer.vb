Imports ComponentFactory.Krypton.Toolkit

Partial Class Material_F_General
    Inherits PREFormFicha.FormFicha

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms

    Private NGSQL As New NEGGeneralAdvGrid.SQL
    Private NGGRID As New NEGGeneralAdvGrid.Grid
    Private NGGeneral As New NEGGeneral.General
    Private NGFichas As New NEGFichas.General
    Private ultimoBoton As New ComponentFactory.Krypton.Toolkit.KryptonButton
    Private NGSQLFinanciero As New NEGFichas.Financiero
End Class
