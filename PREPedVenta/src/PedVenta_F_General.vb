' Declares the controls and per-instance state of a form that inherits
' PREFormFichaFinanciero.FormFichaFinanciero, with field declarations only and no methods. The
' controls are WithEvents fields typed from CLPTextBox, CLPLabel, CLPDateTimePicker, Krypton and
' Windows Forms classes, followed by helper objects created at construction and a set of Boolean
' flags.
Imports System.Data.SqlClient
Imports NEGFichas
Imports CLPTextBox
Imports ComponentFactory.Krypton.Toolkit
Imports Janus.Windows.UI.StateManager
Imports System.Drawing
Imports System.ComponentModel
Imports PREAsignacionProyectos

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PedVenta_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, any Handles clause bound to one follows the
    ''' field: assigning a new control to it detaches handlers from the old control and attaches
    ''' them to the new one, and the field holds Nothing until it is assigned.
    ''' </summary>
    Friend WithEvents LabelEx66 As CLPLabel.LabelEx
    Friend WithEvents personal_3 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpedventaanexo_9 As CLPTextBox.TextBoxEx
    Friend WithEvents btnbuscarpersonal_1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx30 As CLPLabel.LabelEx
    Friend WithEvents txtpedventalinea_24 As CLPTextBox.TextBoxEx
    Friend WithEvents PedCompra_1 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx71 As CLPLabel.LabelEx
    Friend WithEvents text_30 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents txtpedventalinea_25 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx91 As CLPLabel.LabelEx
    Friend WithEvents BtnFactor As KryptonButton
    Friend WithEvents LabelEx88 As CLPLabel.LabelEx
    Friend WithEvents GBFactor As System.Windows.Forms.GroupBox
    Friend WithEvents LabelEx90 As CLPLabel.LabelEx
    Friend WithEvents LabelEx89 As CLPLabel.LabelEx
    Friend WithEvents LabelEx87 As CLPLabel.LabelEx
    Friend WithEvents LabelEx86 As CLPLabel.LabelEx
    Friend WithEvents LabelEx85 As CLPLabel.LabelEx
    Friend WithEvents LabelEx84 As CLPLabel.LabelEx
    Friend WithEvents FactorB_2 As CLPTextBox.TextBoxEx
    Friend WithEvents FactorA_2 As CLPTextBox.TextBoxEx
    Friend WithEvents FactorB_1 As CLPTextBox.TextBoxEx
    Friend WithEvents FactorA_1 As CLPTextBox.TextBoxEx
    Friend WithEvents Btn_VerNSeries As KryptonButton
    Friend WithEvents BtnNIFCliVarios As KryptonButton
    Friend WithEvents BtnMasUtilidades As Button
    Friend WithEvents CMSMasUtilidades As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents IEnviarEmail As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IAsignarAllPry As System.Windows.Forms.ToolStripMenuItem

#Region "Declaraciones"
    ''' <summary>
    ''' Each of these helpers is created with New when the form instance is built, so every open
    ''' form gets its own instances rather than sharing them.
    ''' </summary>
    Dim NegGeneral As New NEGGeneral.General
    Dim NegFicha As New NEGFichas.General
    Dim ngSQL As New NEGGeneralAdvGrid.SQL

    Dim negFichaFinanciero As New NEGFichas.Financiero
    ''' <summary>
    ''' Starts at the VENTAS member of NEGFichas.Financiero.Entidad for every new form.
    ''' </summary>
    Dim NEGEntidad As NEGFichas.Financiero.Entidad = NEGFichas.Financiero.Entidad.VENTAS
    ''' <summary>
    ''' Holds Nothing until a button is assigned, so any read must allow for a null reference.
    ''' </summary>
    Dim ultimoBoton As KryptonButton
    ''' <summary>
    ''' Visual Basic initialises these Boolean fields to False, so each flag starts cleared for a
    ''' new form.
    ''' </summary>
    Dim ContadorActivo As Boolean
    Dim ParametroEmailCom As Boolean
    Dim ParametroEmailCli As Boolean
    Dim marcarCliente As Boolean
    Dim marcarComercial As Boolean
    Dim EstadoGBFactor As Boolean
    Dim PPUI As Boolean
    Dim CPteServ As Boolean
    Dim CantCambiada As Boolean
    Dim ClienteEmail As Boolean
    Dim ComercialEmail As Boolean
#End Region

End Class
