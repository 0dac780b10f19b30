' Declares the controls and working fields of a form that inherits FormFichaFinanciero, in the
' designer-managed half of a partial class. The constructor runs InitializeComponent, and the
' class-level field initializers run before it, so the three business objects at the bottom
' already exist while the controls are being set up. Every control is declared WithEvents so event
' handlers can bind to it with Handles clauses. Dispose releases the components container first
' and then the base form.
Imports System.Data.SqlClient
Imports NEGGeneral
Imports ST = NEGGeneral
Imports NegFin = NEGFichas
Imports Galaxia_Constantes
Imports Galaxia_General
Imports Galaxia_UltimasTecnologias
Imports NEGFichas
Imports C1.Win
Imports C1.Win.C1TrueDBGrid
Imports NEGPrilaLin
Imports NEGExportarContabilidad

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FaCompra_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    ''' <summary>
    ''' Visual Basic inserts the implicit base constructor call and then the field initializers
    ''' ahead of InitializeComponent; any logic placed above that call would find the declared
    ''' controls still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally pairing guarantees the base cleanup runs whatever happens in the
        ' container step.
        Try
            ' disposing is False when called from the finalizer, where other managed objects must
            ' not be touched, so the container is released only on an explicit Dispose; the
            ' Nothing check covers a container that was never assigned.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is always disposed, even if releasing the
            ' container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer
    Public WithEvents CMCombo As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' The eleven txtfacompratransporte boxes use suffixes 0 to 10 with no gaps and all share one
    ''' type, so they can be walked by suffix without type checks.
    ''' </summary>
    Public WithEvents txtfacompratransporte_10 As CLPTextBox.TextBoxEx
    Public WithEvents txtfacompratransporte_9 As CLPTextBox.TextBoxEx
    Public WithEvents txtfacompratransporte_8 As CLPTextBox.TextBoxEx
    Public WithEvents txtfacompratransporte_7 As CLPTextBox.TextBoxEx
    Public WithEvents txtfacompratransporte_6 As CLPTextBox.TextBoxEx
    Public WithEvents txtfacompratransporte_5 As CLPTextBox.TextBoxEx
    Public WithEvents txtfacompratransporte_4 As CLPTextBox.TextBoxEx
    Public WithEvents txtfacompratransporte_3 As CLPTextBox.TextBoxEx
    Public WithEvents txtfacompratransporte_2 As CLPTextBox.TextBoxEx
    Public WithEvents txtfacompratransporte_1 As CLPTextBox.TextBoxEx
    Public WithEvents txtfacompratransporte_0 As CLPTextBox.TextBoxEx
    ''' <summary>
    ''' In the facompralin series each suffix from 0 to 18 is used once; 11 and 16 are combo boxes
    ''' under the cmb prefix and the rest are text boxes, so a lookup by number must pair the right
    ''' prefix and type.
    ''' </summary>
    Public WithEvents txtfacompralin_12 As CLPTextBox.TextBoxEx
    Public WithEvents cmbfacompralin_11 As CLPComboBox.ComboBoxEx
    Public WithEvents txtfacompralin_5 As CLPTextBox.TextBoxEx
    Public WithEvents RadioButConceptosFacturables As System.Windows.Forms.RadioButton
    Public WithEvents RadioButMaterial As System.Windows.Forms.RadioButton
    Public WithEvents BtnBusquedaEspecial As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents txtfacompralin_3 As CLPTextBox.TextBoxEx
    Public WithEvents txtfacompralin_14 As CLPTextBox.TextBoxEx
    Public WithEvents txtfacompralin_2 As CLPTextBox.TextBoxEx
    Public WithEvents txtfacompralin_1 As CLPTextBox.TextBoxEx
    Public WithEvents txtfacompralin_0 As CLPTextBox.TextBoxEx
    ''' <summary>
    ''' The facompraanexo series splits suffixes 0 to 5 between text boxes (0, 1, 5) and combo boxes
    ''' (2, 3, 4).
    ''' </summary>
    Public WithEvents txtfacompraanexo_1 As CLPTextBox.TextBoxEx
    Public WithEvents txtfacompraanexo_0 As CLPTextBox.TextBoxEx
    Public WithEvents txtfacompraanexo_5 As CLPTextBox.TextBoxEx
    Public WithEvents cmbfacompraanexo_4 As CLPComboBox.ComboBoxEx
    Public WithEvents cmbfacompraanexo_3 As CLPComboBox.ComboBoxEx
    Public WithEvents cmbfacompraanexo_2 As CLPComboBox.ComboBoxEx
    Public WithEvents txtfacompralin_4 As CLPTextBox.TextBoxEx
    ''' <summary>
    ''' The text_ controls use each suffix from 0 to 35 exactly once but not a single type: 2 and 32
    ''' are date pickers, 30 is a check box, 6, 7, 8, 10, 15 and 27 are combo boxes, and all others
    ''' are text boxes, so code reading them by suffix must cast accordingly.
    ''' </summary>
    Public WithEvents text_0 As CLPTextBox.TextBoxEx
    Public WithEvents BtnBuscarProveedor As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents text_8 As CLPComboBox.ComboBoxEx
    Public WithEvents text_7 As CLPComboBox.ComboBoxEx
    Public WithEvents text_6 As CLPComboBox.ComboBoxEx
    Public WithEvents text_5 As CLPTextBox.TextBoxEx
    Public WithEvents text_1 As CLPTextBox.TextBoxEx
    Public WithEvents text_4 As CLPTextBox.TextBoxEx
    Public WithEvents text_3 As CLPTextBox.TextBoxEx
    Public WithEvents text_10 As CLPComboBox.ComboBoxEx
    Public WithEvents text_20 As CLPTextBox.TextBoxEx
    Public WithEvents text_19 As CLPTextBox.TextBoxEx
    Public WithEvents text_18 As CLPTextBox.TextBoxEx
    Public WithEvents text_21 As CLPTextBox.TextBoxEx
    Public WithEvents text_16 As CLPTextBox.TextBoxEx
    Public WithEvents text_14 As CLPTextBox.TextBoxEx
    Public WithEvents text_13 As CLPTextBox.TextBoxEx
    Public WithEvents text_11 As CLPTextBox.TextBoxEx
    Public WithEvents text_15 As CLPComboBox.ComboBoxEx
    Public WithEvents text_33 As CLPTextBox.TextBoxEx
    Public WithEvents BtnBuscarCfgContador As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents text_22 As CLPTextBox.TextBoxEx
    Public WithEvents BtnBuscarAlCompra As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents txtfacompralin_15 As CLPTextBox.TextBoxEx
    Public WithEvents cmbfacompralin_16 As CLPComboBox.ComboBoxEx
    Public WithEvents text_17 As CLPTextBox.TextBoxEx
    Public WithEvents text_12 As CLPTextBox.TextBoxEx
    Public WithEvents txtfacompralin_9 As CLPTextBox.TextBoxEx
    Public WithEvents txtfacompralin_10 As CLPTextBox.TextBoxEx
    Public WithEvents txtfacompralin_6 As CLPTextBox.TextBoxEx
    Public WithEvents txtfacompralin_7 As CLPTextBox.TextBoxEx
    Public WithEvents txtfacompralin_13 As CLPTextBox.TextBoxEx
    Public WithEvents txtfacompralin_8 As CLPTextBox.TextBoxEx
    Public WithEvents text_34 As CLPTextBox.TextBoxEx
    Public WithEvents BtnCnPago As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents text_9 As CLPTextBox.TextBoxEx
    Public WithEvents BtnDiaPago As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents text_23 As CLPTextBox.TextBoxEx
    Public WithEvents CMTHerramientaBuscar As System.Windows.Forms.ContextMenuStrip
    Public WithEvents text_24 As CLPTextBox.TextBoxEx
    Public WithEvents text_25 As CLPTextBox.TextBoxEx
    Public WithEvents text_26 As CLPTextBox.TextBoxEx
    Public WithEvents txtfacompralin_17 As CLPTextBox.TextBoxEx
    Public WithEvents txtfacompralin_18 As CLPTextBox.TextBoxEx
    Public WithEvents text_2 As CLPDateTimePicker.DateTimePickerEx
    ''' <summary>
    ''' Labels and shapes are Friend, reachable only inside this assembly, unlike the Public input
    ''' controls.
    ''' </summary>
    Friend WithEvents LabelEx57 As CLPLabel.LabelEx
    Friend WithEvents LabelEx35 As CLPLabel.LabelEx
    Friend WithEvents LabelEx47 As CLPLabel.LabelEx
    Friend WithEvents LabelEx48 As CLPLabel.LabelEx
    Friend WithEvents LabelEx50 As CLPLabel.LabelEx
    Friend WithEvents LabelEx51 As CLPLabel.LabelEx
    Friend WithEvents LabelEx73 As CLPLabel.LabelEx
    Friend WithEvents LabelEx70 As CLPLabel.LabelEx
    Friend WithEvents LabelEx61 As CLPLabel.LabelEx
    Friend WithEvents LabelEx38 As CLPLabel.LabelEx
    Friend WithEvents LabelEx71 As CLPLabel.LabelEx
    Public WithEvents text_35 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx72 As CLPLabel.LabelEx
    Friend WithEvents LabelEx63 As CLPLabel.LabelEx
    Friend WithEvents LabelEx62 As CLPLabel.LabelEx
    Public WithEvents text_29 As CLPTextBox.TextBoxEx
    Public WithEvents text_28 As CLPTextBox.TextBoxEx
    Public WithEvents text_30 As CLPCheckBox.CheckBoxEx
    ''' <summary>
    ''' PowerPacks shapes are drawn on a form only through a ShapeContainer parent.
    ''' </summary>
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents text_27 As CLPComboBox.ComboBoxEx
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents Btn_Pry As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents text_31 As CLPTextBox.TextBoxEx
    Public WithEvents text_32 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents LabelEx23 As CLPLabel.LabelEx
    Friend WithEvents LabelEx64 As CLPLabel.LabelEx

    ''' <summary>
    ''' Both NEGGeneral and NEGFichas are imported and each holds a type named General, so the
    ''' unqualified name would be ambiguous; these fields qualify it. Because Visual Basic ignores
    ''' case, this field's name also matches the NEGGeneral namespace, which the ST alias can still
    ''' reach.
    ''' </summary>
    Dim NegGeneral As NEGGeneral.General = New NEGGeneral.General
    Dim NegFicha As NEGFichas.General = New NEGFichas.General
    Private negFichaFinanciero As NegFin.Financiero = New NegFin.Financiero()
    Dim cadenaSql As String
    ''' <summary>
    ''' Starts as a fresh button that is not on the form, so the field is never Nothing before it is
    ''' first reassigned.
    ''' </summary>
    Dim ultimoBoton As New ComponentFactory.Krypton.Toolkit.KryptonButton
    ''' <summary>
    ''' Starts at 0 for each new form instance.
    ''' </summary>
    Dim SubTotal As Double = 0

End Class
