' Declares the designer-managed controls and per-form helper objects for a form derived from
' PREFormFicha.FormFicha, and releases its component container when the form is disposed.
Imports ComponentFactory.Krypton.Toolkit

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AccMejora_F_General
    Inherits PREFormFicha.FormFicha

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer
    Friend WithEvents LabelEx21 As CLPLabel.LabelEx
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape

    ''' <summary>
    ''' Field initializers run before the constructor body, so both helpers exist before
    ''' InitializeComponent is called.
    ''' </summary>
    Dim NegGeneral As New NEGGeneral.General
    Dim NegFicha As New NEGFichas.General
    Dim cadenaSql As String

    ''' <summary>
    ''' Starts as a new button rather than Nothing.
    ''' </summary>
    Private ultimoBoton As New ComponentFactory.Krypton.Toolkit.KryptonButton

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
            ' Placed in Finally so the base form is disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
