' Declares a form derived from FormFichaFinanciero that creates its helper objects as instance
' fields, runs designer setup in the constructor, and frees its component container on disposal
' before the base class cleans up.
Imports NEGFichas
Imports NEGGeneral
Imports NEGGeneralAdvGrid
Imports PREHerramientaBuscarAG
Imports PREHerramientaBuscar
Imports PREFormTablaAdvGrid.ControlFiltroTablaAdvGrid
Imports PREAsignacionProyectos
Imports CrystalDecisions.CrystalReports.Engine
Imports PREEnviarEmail

Partial Public Class FaVenta_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    ''' <summary>
    ''' These fields are built once per form instance, before the constructor body runs.
    ''' </summary>
    Dim NegGeneral As New Global.NEGGeneral.General
    Dim NegFicha As New NEGFichas.General
    Dim NegFichaFin As New NEGFichas.Financiero
    Dim ultimoBoton As New ComponentFactory.Krypton.Toolkit.KryptonButton
    Dim dterror As New DataTable
    Dim ngSQL As New NEGGeneralAdvGrid.SQL
    Dim idMatCom As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the container throws.
        Try
            ' When disposing is False, the managed container is skipped, and it may be Nothing if
            ' no components were added.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer
End Class
