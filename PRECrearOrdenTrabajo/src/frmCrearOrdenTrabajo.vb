' Partial Windows Forms class for a work-order creation window. It declares the form's controls, a
' few private state fields and the cleanup of the designer component container. The controls are
' declared WithEvents, so Handles clauses in the class can attach to their events. The field
' initializers, including the creation of a NEGFichas.General instance, run before the constructor
' body, so that object exists before InitializeComponent builds and lays out the controls.
Imports NEGFichas

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCrearOrdenTrabajo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the component container throws,
        ' so the form's own window and base resources are still released.
        Try
            ' disposing is False when the call comes from the finalizer, and then other managed
            ' objects must not be touched. components stays Nothing when the designer added no
            ' container-owned component, which the IsNot check covers.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets other code in the same assembly reach these controls directly. WithEvents turns
    ''' each field into a property, so reassigning it detaches handlers from the old control and
    ''' attaches them to the new one.
    ''' </summary>
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents txtOrdenTrabajoAnexo_2 As CLPTextBox.TextBoxEx
    Friend WithEvents txtOrdenTrabajoAnexo_3 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx6 As CLPLabel.LabelEx
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents text_15 As CLPCheckBox.CheckBoxEx
    Friend WithEvents text_13 As CLPCheckBox.CheckBoxEx
    Friend WithEvents text_14 As CLPCheckBox.CheckBoxEx
    Friend WithEvents text_12 As CLPCheckBox.CheckBoxEx
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents text_9 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents text_8 As CLPTextBox.TextBoxEx
    Friend WithEvents text_7 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarContacto As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx68 As CLPLabel.LabelEx
    Friend WithEvents text_11 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarMaterial As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx33 As CLPLabel.LabelEx
    Friend WithEvents text_1 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarCfgContador As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents text_24 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents text_25 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents text_5 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarCliente_AlVenta As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents UiTabPage2 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents btnCancelarCobro As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents UiTabPage1 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents LabelEx7 As CLPLabel.LabelEx
    Friend WithEvents txtOrdenTrabajoAnexo_4 As CLPTextBox.TextBoxEx
    Friend WithEvents txtNuevoRazonSoc As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx9 As CLPLabel.LabelEx
    Friend WithEvents txtNuevoCliente As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx8 As CLPLabel.LabelEx
    Friend WithEvents LabelEx14 As CLPLabel.LabelEx
    Friend WithEvents cmbTipContacto As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx12 As CLPLabel.LabelEx
    Friend WithEvents txtContacto As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx11 As CLPLabel.LabelEx
    Friend WithEvents txtObservaciones As CLPTextBox.TextBoxEx
    Friend WithEvents btnNuevoContacto As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnNuevoCliente As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnNuevoReg As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnCancelar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnAceptar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents text_4 As CLPTextBox.TextBoxEx
    Friend WithEvents text_6 As CLPTextBox.TextBoxEx
    Friend WithEvents text_3 As CLPTextBox.TextBoxEx
    Friend WithEvents text_10 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx10 As CLPLabel.LabelEx
    Friend WithEvents cmbTipoCliente As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx44 As CLPLabel.LabelEx
    Friend WithEvents text_2 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents text_21 As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx16 As CLPLabel.LabelEx
    Friend WithEvents LabelEx15 As CLPLabel.LabelEx
    Friend WithEvents txtIVA As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx13 As CLPLabel.LabelEx
    Friend WithEvents text_27 As CLPCheckBox.CheckBoxEx

#Region " Declaraciones "
    ''' <summary>
    ''' Starting as an empty string rather than Nothing lets string operations on it run without a
    ''' null check before it is first assigned.
    ''' </summary>
    Private NumOficial As String = ""

#End Region

#Region " Declaraciones "
    ''' <summary>
    ''' Field initializers run once per form instance, after the base Form constructor and before
    ''' InitializeComponent, so each window gets its own General object.
    ''' </summary>
    Private NegFicha As New NEGFichas.General
    ''' <summary>
    ''' These two ids start at -1, while idTipIVA below starts at 0.
    ''' </summary>
    Private idCfgContador As Integer = -1
    Private idCfgCampo As Integer = -1
    ''' <summary>
    ''' The SQL text starts empty and holds nothing until code in the class assigns it.
    ''' </summary>
    Private SQL As String = ""
    ''' <summary>
    ''' The table name is fixed as "OrdenTrabajo" for every instance.
    ''' </summary>
    Private tabla As String = "OrdenTrabajo"
    Private idTipIVA As Integer = 0
#End Region

    ''' <summary>
    ''' InitializeComponent must run here before any control field is used; until it runs, every
    ''' WithEvents control field is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
