' Designer-side half of a record form built on FormFicha: it declares text box and label controls
' and the container that owns designer components. Disposal releases that container before the
' base form cleans up.
#Region "Imports"

Imports NEGGeneral

#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PetOferta_F_General
    Inherits PREFormFicha.FormFicha

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in the other part of the class bind to these controls'
    ''' events.
    ''' </summary>
    Friend WithEvents txtpetofertaanexo_15 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx40 As CLPLabel.LabelEx
    Friend WithEvents txtpetofertalin_27 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx41 As CLPLabel.LabelEx
    Friend WithEvents txtpetofertalin_29 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpetofertalin_31 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpetofertalin_30 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpetofertalin_28 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx42 As CLPLabel.LabelEx

#Region "Declaraciones genéricas"

    ''' <summary>
    ''' A class-level Dim is private and holds Nothing until assigned.
    ''' </summary>
    Dim NGGeneral As NEGGeneral.General
    Private numz As Integer

#End Region

#Region "Codigo generado"
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components stays Nothing when the designer created none, and disposing is False on
            ' the finalizer path, where managed objects must not be touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so base disposal still runs if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

#End Region

End Class
