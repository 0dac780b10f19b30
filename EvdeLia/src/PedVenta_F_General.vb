' Declares the controls and helper objects of a Windows Forms ficha built on
' PREFormFichaFinanciero.FormFichaFinanciero, builds its layout in the constructor, and releases
' its component container on disposal. The text boxes, combo boxes, check box, labels, Krypton
' buttons and PowerPacks shapes are declared WithEvents, so Handles clauses anywhere in the
' partial class can bind to them. The Dim fields are initialized after the base constructor runs
' and before the constructor body, so the business objects and ultimoBoton already exist when
' InitializeComponent builds the controls.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PedVenta_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a different control to one of them unhooks
    ''' the Handles methods from the old control and hooks them to the new one.
    ''' </summary>
    Friend WithEvents text_17 As CLPTextBox.TextBoxEx
    Friend WithEvents text_14 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx16 As CLPLabel.LabelEx
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents LabelEx9 As CLPLabel.LabelEx
    Friend WithEvents text_12 As CLPTextBox.TextBoxEx
    Friend WithEvents text_11 As CLPTextBox.TextBoxEx
    Friend WithEvents text_9 As CLPTextBox.TextBoxEx
    Friend WithEvents text_13 As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx7 As CLPLabel.LabelEx
    Friend WithEvents LabelEx32 As CLPLabel.LabelEx
    Friend WithEvents LabelEx37 As CLPLabel.LabelEx
    Friend WithEvents txtpedventalinea_4 As CLPTextBox.TextBoxEx
    Friend WithEvents text_8 As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx14 As CLPLabel.LabelEx
    Friend WithEvents LabelEx10 As CLPLabel.LabelEx
    Friend WithEvents text_18 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx11 As CLPLabel.LabelEx
    Friend WithEvents text_30 As CLPTextBox.TextBoxEx
    ''' <summary>
    ''' Krypton buttons are declared alongside the CLP controls and can be bound through Handles
    ''' like the rest.
    ''' </summary>
    Friend WithEvents BtnBuscarCfgContador As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents text_20 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx30 As CLPLabel.LabelEx
    Friend WithEvents txtpedventalinea_15 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBusquedaEspecial As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx15 As CLPLabel.LabelEx
    Friend WithEvents cmbpedventalinea_16 As CLPComboBox.ComboBoxEx
    Friend WithEvents txtpedventalinea_9 As CLPTextBox.TextBoxEx
    Friend WithEvents text_15 As CLPTextBox.TextBoxEx
    Friend WithEvents text_10 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpedventalinea_6 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpedventalinea_8 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpedventalinea_13 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpedventalinea_7 As CLPTextBox.TextBoxEx
    Friend WithEvents text_31 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnCnPago As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents text_7 As CLPTextBox.TextBoxEx
    Friend WithEvents text_29 As CLPTextBox.TextBoxEx
    Friend WithEvents text_21 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarCliBanco As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx17 As CLPLabel.LabelEx
    Friend WithEvents chkpedventalinea_17 As CLPCheckBox.CheckBoxEx
    Friend WithEvents LabelEx21 As CLPLabel.LabelEx
    Friend WithEvents LabelEx20 As CLPLabel.LabelEx
    Friend WithEvents txtpedventalinea_18 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpedventalinea_19 As CLPTextBox.TextBoxEx
    Friend WithEvents text_22 As CLPTextBox.TextBoxEx
    Friend WithEvents text_23 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx38 As CLPLabel.LabelEx
    Friend WithEvents LabelEx23 As CLPLabel.LabelEx
    Friend WithEvents LabelEx56 As CLPLabel.LabelEx
    Friend WithEvents LabelEx55 As CLPLabel.LabelEx
    Friend WithEvents LabelEx49 As CLPLabel.LabelEx
    Friend WithEvents LabelEx54 As CLPLabel.LabelEx
    Friend WithEvents LabelEx50 As CLPLabel.LabelEx
    Friend WithEvents LabelEx51 As CLPLabel.LabelEx
    Friend WithEvents LabelEx52 As CLPLabel.LabelEx
    Friend WithEvents LabelEx53 As CLPLabel.LabelEx
    Friend WithEvents LabelEx57 As CLPLabel.LabelEx
    Friend WithEvents LabelEx25 As CLPLabel.LabelEx
    Friend WithEvents LabelEx26 As CLPLabel.LabelEx
    Friend WithEvents LabelEx31 As CLPLabel.LabelEx
    Friend WithEvents LabelEx34 As CLPLabel.LabelEx
    Friend WithEvents LabelEx48 As CLPLabel.LabelEx
    Friend WithEvents LabelEx60 As CLPLabel.LabelEx
    Friend WithEvents LabelEx59 As CLPLabel.LabelEx
    Friend WithEvents LabelEx58 As CLPLabel.LabelEx
    ''' <summary>
    ''' PowerPacks shapes are not controls themselves; each RectangleShape is drawn only through the
    ''' ShapeContainer that holds it, so a shape must stay in one of the two containers to be
    ''' visible.
    ''' </summary>
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LabelEx62 As CLPLabel.LabelEx
    Friend WithEvents txtpedventalinea_21 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx61 As CLPLabel.LabelEx
    Friend WithEvents txtpedventalinea_20 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx13 As CLPLabel.LabelEx
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents text_24 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarclidomiciliofact As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents text_26 As CLPTextBox.TextBoxEx
    Friend WithEvents text_25 As CLPTextBox.TextBoxEx
    Friend WithEvents text_27 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx68 As CLPLabel.LabelEx
    Friend WithEvents text_28 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx69 As CLPLabel.LabelEx
    Friend WithEvents LabelEx70 As CLPLabel.LabelEx
    Friend WithEvents LabelEx71 As CLPLabel.LabelEx
    Friend WithEvents Btn_Pry As ComponentFactory.Krypton.Toolkit.KryptonButton

    ''' <summary>
    ''' Created with New at declaration, so each form instance gets its own business objects, shared
    ''' by every method of the form for its whole lifetime.
    ''' </summary>
    Dim NegGeneral As New NEGGeneral.General
    Dim NegFicha As New NEGFichas.General
    Dim negFichaFinanciero As New NEGFichas.Financiero
    ''' <summary>
    ''' Starts as a fresh KryptonButton that is never placed on the form, so the field is not
    ''' Nothing before other code assigns a real button to it.
    ''' </summary>
    Dim ultimoBoton As New ComponentFactory.Krypton.Toolkit.KryptonButton

    ''' <summary>
    ''' InitializeComponent must run before any code reads the control fields, since they are
    ''' Nothing until it creates them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this method as non-user code.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally guarantees MyBase.Dispose still runs if disposing the component container
        ' throws.
        Try
            ' The container is only disposed on an explicit Dispose call (disposing True), not
            ' from the finalizer path, and is skipped when it was never created and is still
            ' Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
