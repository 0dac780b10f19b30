' Declares part of a Windows form: cleanup of designer components, business-layer helper objects
' created with each form instance, and state fields, with the constructor building the designer
' controls.
Imports NEGFichas
Imports NEGGeneral
Imports NEGGeneralAdvGrid
Imports C1.Win.C1TrueDBGrid
Imports DevExpress
Imports DevExpress.XtraEditors.Controls
Imports System.Resources
Imports DevExpress.Utils

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FRMAccesos
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form's cleanup run even if disposing the components
        ' throws.
        Try
            ' Components are released only on an explicit Dispose, not during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These initializers run before the constructor body, so the helpers already exist when
    ''' InitializeComponent runs.
    ''' </summary>
    Private NegFichas As New Global.NEGFichas.General
    Private NegocioGeneral As New Global.NEGGeneral.General
    Private NGGrid As New Global.NEGGeneralAdvGrid.Grid
    Private NGSql As New Global.NEGGeneralAdvGrid.SQL

    ''' <summary>
    ''' These start at 0, Nothing and False.
    ''' </summary>
    Private IDGrupoActualAccesos As Integer
    Private TablaGrupoUsuario As String
    Private TablaPrin As String
    Private IDGrupoActualGestion As Integer
    Private NuevoGrupo As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
