' Declares the designer-side half of a record-card form built on FormFicha, holding its
' business-layer helper objects and its total, label and shape controls. The constructor builds
' the base form before laying out controls. Dispose releases the designer's component container
' and then always hands off to the base form.
Imports PREFormFicha.FormFicha
Imports System.Data.SqlClient
Imports PREFormTablaAdvGrid.TablaAdvGrid
Imports System.Resources
Imports ComponentFactory.Krypton.Toolkit
Imports NEGGeneral
Imports NEGESTUDIOS.TPV
Imports NEGFichas
Imports CLPTextBox
Imports CLPComboBox
Imports CLPDateTimePicker
Imports NEGPrilaLin
Imports PREEjecutarAccionAdvGrid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Tarifa_F_General
    Inherits PREFormFicha.FormFicha

#Region "Declaraciones"

    Dim negGeneral As New Global.NEGGeneral.General
    Dim ultimoBoton As New ComponentFactory.Krypton.Toolkit.KryptonButton
    Dim negFicha As New NEGFichas.General
    Dim negfichaFinanciero As New NEGFichas.Financiero

#End Region

    Public Sub New()
        ' The base form must exist before InitializeComponent adds controls to it.
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally guarantees the base form is disposed even if releasing the components throws.
        Try
            ' The container is released only on an explicit dispose, and only when it was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtTotalProveedor As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx15 As CLPLabel.LabelEx
    Friend WithEvents LabelEx16 As CLPLabel.LabelEx
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape

End Class
