' Part of a form class derived from FormFichaFinanciero that declares a context menu with two
' items, business-layer helper objects and private state fields, plus a constructor that builds
' the designer controls.
Imports NEGGeneral.Calculo
Imports NEGGeneralAdvGrid
Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FaCompra_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers elsewhere in the class attach to these menu items through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents CMSMasUtilidades As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents IEnviarEmail As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IAsignarAllPry As System.Windows.Forms.ToolStripMenuItem

#Region "Variables Publicas"

    Private NegocioGeneral As New NEGGeneral.General
    Private NegFicha As New NEGFichas.General
    Private negFichaFinanciero As New NEGFichas.Financiero

    Private cadenaSQl As String
    Private ultimoBoton As New ComponentFactory.Krypton.Toolkit.KryptonButton
    Private SubTotal As Double = 0
    Private ngSQL As New SQL
    Private EstadoGBFactor As Boolean
    Private PPUI As Boolean 'Permiso Precio Unitario
    Private ContadorActivo As Boolean
#End Region

    ''' <summary>
    ''' InitializeComponent must run first so that the controls exist before anything uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
