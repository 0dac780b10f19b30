' Partial designer half of a form that inherits the financial record form from
' PREFormFichaFinanciero. It declares the form's labels, checkboxes, line shapes, text boxes and a
' Krypton button, plus per-instance business-layer objects and private state fields. The
' constructor builds the controls through InitializeComponent, and Dispose releases the component
' container before handing off to the base form.
Imports PREFormFichaFinanciero
Imports NEGFichas
Imports PREFormTablaTipo
Imports PREHerramientaBuscarAG
Imports PRENSerie

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class OrdenTrabajo_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabelEx27 As CLPLabel.LabelEx
    Friend WithEvents LabelEx29 As CLPLabel.LabelEx
    Friend WithEvents LabelEx28 As CLPLabel.LabelEx
    ''' <summary>
    ''' WithEvents lets Handles clauses attach handlers to these checkboxes, and assigning a new
    ''' instance moves those handlers to it.
    ''' </summary>
    Friend WithEvents txtOrdenTrabajoAnexo_10 As CLPCheckBox.CheckBoxEx
    Friend WithEvents txtOrdenTrabajoAnexo_12 As CLPCheckBox.CheckBoxEx
    Friend WithEvents txtOrdenTrabajoAnexo_13 As CLPCheckBox.CheckBoxEx
    Friend WithEvents txtOrdenTrabajoAnexo_11 As CLPCheckBox.CheckBoxEx
    Friend WithEvents txtOrdenTrabajoAnexo_9 As CLPCheckBox.CheckBoxEx
    Friend WithEvents txtOrdenTrabajoAnexo_8 As CLPCheckBox.CheckBoxEx
    Friend WithEvents txtOrdenTrabajoAnexo_7 As CLPCheckBox.CheckBoxEx
    Friend WithEvents txtOrdenTrabajoAnexo_6 As CLPCheckBox.CheckBoxEx
    Friend WithEvents txtOrdenTrabajoAnexo_5 As CLPCheckBox.CheckBoxEx
    ''' <summary>
    ''' The LineShape fields below draw only when parented to a ShapeContainer.
    ''' </summary>
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents text_27 As CLPCheckBox.CheckBoxEx
    Friend WithEvents LabelEx31 As CLPLabel.LabelEx
    Friend WithEvents Almacen_1 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarAlmacen As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Almacen_2 As CLPTextBox.TextBoxEx
    Friend WithEvents txtOrdenTrabajoLin_22 As CLPTextBox.TextBoxEx

    ''' <summary>
    ''' Stays False until something assigns it.
    ''' </summary>
    Private ContadorActivo As Boolean

    ''' <summary>
    ''' These initializers run for each new form, before the constructor body calls
    ''' InitializeComponent.
    ''' </summary>
    Private NegFicha As New NEGFichas.General
    Private negFichaFinanciero As New NEGFichas.Financiero

    Private SQL As String = ""
    ''' <summary>
    ''' Both stay 0 until assigned.
    ''' </summary>
    Private CantInicial As Integer
    Private PrecInicial As Double

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if disposing components throws.
        Try
            ' Components are released only on an explicit Dispose, and the null check covers a
            ' form that never created the container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
