' Designer-side part of a Windows Forms form that frees its component container on disposal and
' declares the shape, label and text box controls plus the form-level fields the rest of the class
' works with.
Imports NEGGeneralAdvGrid
Imports NEGFichas
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmGenerarKitVenta
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if releasing the component
        ' container throws.
        Try
            ' The container is released only on an explicit Dispose call, not during finalization,
            ' and is skipped when it is Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LabelEx7 As CLPLabel.LabelEx
    Friend WithEvents TxtPosibles As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx8 As CLPLabel.LabelEx
    Friend WithEvents TxtStock As CLPTextBox.TextBoxEx
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LabelEx9 As CLPLabel.LabelEx
    Friend WithEvents TxtRefKit As CLPTextBox.TextBoxEx

    Dim Origen As String
    Dim FRMBuscar As PREHerramientaBuscarAG.frmBuscar

    Dim idMat As Integer
    Private _idUsuario As Integer

End Class
