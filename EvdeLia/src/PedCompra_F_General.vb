' Holds the form's designer-declared labels, shapes, inputs and button, plus per-instance
' business-layer objects and empty subtotal tables used by the rest of the partial class. Disposal
' frees the designer container before handing off to the base form.
Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports.Engine
Imports NEGGeneral
Imports NEGFichas

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PedCompra_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)

        ' The Finally makes the base Dispose run even if disposing the container throws.
        Try
            ' The container is skipped when called from finalization (disposing False) or when the
            ' designer created none.
            If disposing AndAlso Not components Is Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabelEx60 As CLPLabel.LabelEx
    Friend WithEvents LabelEx59 As CLPLabel.LabelEx
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents txtpedcompraanexo_6 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx63 As CLPLabel.LabelEx
    Friend WithEvents Btn_Pry As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents text_25 As CLPTextBox.TextBoxEx
    Friend WithEvents text_26 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents LabelEx65 As CLPLabel.LabelEx
    Friend WithEvents LabelEx64 As CLPLabel.LabelEx
    Friend WithEvents LabelEx67 As CLPLabel.LabelEx
    Friend WithEvents LabelEx66 As CLPLabel.LabelEx

    ''' <summary>
    ''' Field initializers run before the constructor body, so these objects exist before
    ''' InitializeComponent.
    ''' </summary>
    Dim NegGeneral As New NEGGeneral.General
    Dim NegFicha As New NEGFichas.General
    Dim negFichaFinanciero As New NEGFichas.Financiero

    Dim cadenaSql As String
    ''' <summary>
    ''' Starts as an unparented button, so it is never Nothing before first assignment.
    ''' </summary>
    Dim ultimoBoton As New ComponentFactory.Krypton.Toolkit.KryptonButton

    ''' <summary>
    ''' Both tables start with no columns or rows, and SubTotal starts at 0.
    ''' </summary>
    Dim DtSubTotal As New DataTable
    Dim DtTotCab As New DataTable
    Dim SubTotal As Double = 0

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
