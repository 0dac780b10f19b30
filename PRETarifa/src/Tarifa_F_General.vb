' Holds the designer-managed part of the form Tarifa_F_General, which inherits from
' PREFormFicha.FormFicha. It declares the labels, text boxes, buttons, shape container, tab page
' and two context menus the form places, plus business-layer objects from NEGGeneral and
' NEGFichas. The constructor builds the controls, and Dispose releases the component container
' before handing off to the base form.
Imports PREHerramientaBuscarAG
Imports PREHerramientaBuscar
Imports System.Data.SqlClient
Imports NEGGeneral
Imports C1.Win.C1TrueDBGrid
Imports NEGFichas

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Tarifa_F_General
    Inherits PREFormFicha.FormFicha

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lbldescsigno As CLPLabel.LabelEx
    Friend WithEvents lbldesc As CLPLabel.LabelEx
    ''' <summary>
    ''' These are declared WithEvents, so a handler with a Handles clause on a field stays attached
    ''' when a new control is assigned to it.
    ''' </summary>
    Friend WithEvents txtTotalVenta As CLPTextBox.TextBoxEx
    Friend WithEvents txtTotalGenerico As CLPTextBox.TextBoxEx
    Friend WithEvents txtTotalProveedor As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx15 As CLPLabel.LabelEx
    Friend WithEvents LabelEx16 As CLPLabel.LabelEx
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents UiTabPage3 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents LabelEx18 As CLPLabel.LabelEx
    Friend WithEvents LabelEx17 As CLPLabel.LabelEx
    Friend WithEvents txttarprygestion_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txttarprygestion_0 As CLPTextBox.TextBoxEx
    Friend WithEvents Pry_2 As CLPTextBox.TextBoxEx
    Friend WithEvents Pry_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txttarprygestion_2 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarPry As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents TbtnAllMaterial As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents TbtnAllClientes As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents CMSClientes As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TSMIALL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMISELECCION As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSMaterial As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TSMIALLMAT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMISELMAT As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Field initializers run after the base constructor and before the body of New, so these
    ''' objects already exist when InitializeComponent runs.
    ''' </summary>
    Private negGeneral As New Global.NEGGeneral.General
    ''' <summary>
    ''' This starts as a new KryptonButton that is not added to any container here, so it is not
    ''' Nothing at first.
    ''' </summary>
    Private ultimoBoton As New ComponentFactory.Krypton.Toolkit.KryptonButton
    Private negFicha As New Global.NEGFichas.General
    Private negfichaFinanciero As New Global.NEGFichas.Financiero

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base Dispose run even if disposing the container throws.
        Try
            ' The container is released only on an explicit Dispose call, not during finalization,
            ' and only when it was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
