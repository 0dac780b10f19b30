' Designer half of a data-entry form that inherits its behaviour from FormFichaFinanciero and
' declares its labels, text boxes, context menu, tooltip and PowerPacks rectangles. It also holds
' three business-layer objects and a Krypton button that each form instance creates for itself.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class OftRecibida_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    ''' <summary>
    ''' Field initializers, including the business-layer objects, run before InitializeComponent, so
    ''' they already exist while the controls are being built.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the component container
        ' throws.
        Try
            ' The container is released only on an explicit Dispose (disposing True), never during
            ' finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabelEx10 As CLPLabel.LabelEx
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CMCombo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NuevoMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Each form gets its own instances of these objects, shared by all of its methods.
    ''' </summary>
    Dim NegGeneral As New NEGGeneral.General
    Dim NegFicha As New NEGFichas.General
    Dim negFichaFinanciero As New NEGFichas.Financiero
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Dim ultimoBoton As New ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx16 As CLPLabel.LabelEx
    Friend WithEvents LabelEx66 As CLPLabel.LabelEx
    Friend WithEvents text_15 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx47 As CLPLabel.LabelEx
    Friend WithEvents LabelEx56 As CLPLabel.LabelEx
    Friend WithEvents text_16 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx28 As CLPLabel.LabelEx
    Friend WithEvents LabelEx23 As CLPLabel.LabelEx
    Friend WithEvents LabelEx27 As CLPLabel.LabelEx
    Friend WithEvents LabelEx22 As CLPLabel.LabelEx
    Friend WithEvents LabelEx26 As CLPLabel.LabelEx
    Friend WithEvents LabelEx21 As CLPLabel.LabelEx
    Friend WithEvents LabelEx25 As CLPLabel.LabelEx
    ''' <summary>
    ''' Rectangle shapes are drawn only through a ShapeContainer that hosts them on the form.
    ''' </summary>
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents text_17 As CLPTextBox.TextBoxEx
End Class
