' Declares the controls of a Windows Forms screen derived from
' PREFormFichaFinanciero.FormFichaFinanciero: labels, text boxes, shapes, a tooltip and a context
' menu. It also creates business-layer objects once for each form instance. The constructor builds
' the controls through InitializeComponent, and disposal releases the components container before
' handing off to the base form.
Imports CLP
Imports CLP.Constantes
Imports CLP.Funciones
Imports NEGGeneral
Imports ComponentFactory.Krypton.Toolkit
Imports NEGFichas
Imports PREFormTablaTipo
Imports System.Windows.Forms
Imports System.Data.SqlClient


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class OftRecibida_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets handlers declared with Handles attach to these controls once
    ''' InitializeComponent assigns them.
    ''' </summary>
    Friend WithEvents LabelEx20 As CLPLabel.LabelEx
    Friend WithEvents LabelEx19 As CLPLabel.LabelEx
    Friend WithEvents LabelEx18 As CLPLabel.LabelEx
    Friend WithEvents LabelEx14 As CLPLabel.LabelEx
    Friend WithEvents LabelEx10 As CLPLabel.LabelEx
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CMCombo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NuevoMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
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
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents text_17 As CLPTextBox.TextBoxEx

    ''' <summary>
    ''' These field initializers run for every new form, before the constructor body calls
    ''' InitializeComponent.
    ''' </summary>
    Dim NegGeneral As New NEGGeneral.General
    Dim NegFicha As New NEGFichas.General
    Dim negFichaFinanciero As New NEGFichas.Financiero
    ''' <summary>
    ''' ultimoBoton starts as a new KryptonButton rather than Nothing, so it holds a non-null
    ''' reference until it is reassigned.
    ''' </summary>
    Dim ultimoBoton As New ComponentFactory.Krypton.Toolkit.KryptonButton

    ''' <summary>
    ''' Controls exist only after InitializeComponent, so any code that touches them must run after
    ''' this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block ensures the base form is disposed even if disposing components throws.
        Try
            ' components is released only on an explicit Dispose call, and it may be Nothing if no
            ' component was registered.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
