Partial Class Material_F_General
    Inherits PREFormFicha.FormFicha

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Private NGSQL As NEGGeneralAdvGrid.SQL = New NEGGeneralAdvGrid.SQL
    Private NGGRID As NEGGeneralAdvGrid.Grid = New NEGGeneralAdvGrid.Grid
    Private NGGeneral As NEGGeneral.General = New NEGGeneral.General()
    Private NegFichas As NEGFichas.General = New NEGFichas.General
    Private ultimoBoton As ComponentFactory.Krypton.Toolkit.KryptonButton = New ComponentFactory.Krypton.Toolkit.KryptonButton()
    Private NGSQLFinanciero As NEGFichas.Financiero = New NEGFichas.Financiero()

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
End Class
