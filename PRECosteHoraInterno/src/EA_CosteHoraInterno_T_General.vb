' Declares the designer-managed part of a Windows Forms form derived from
' frmEjecutarAccionAdvGrid: the labels, text boxes, date pickers, combo boxes, buttons, tab pages,
' line shapes and grid it holds, plus a few private fields. Every control is a WithEvents field,
' so Handles clauses in any part of this partial class can bind to its events. The Dispose
' override releases the components container before the base form runs its own cleanup.
Imports VB = Microsoft.VisualBasic
Imports System.Windows.Forms

Imports NEGGeneralAdvGrid
Imports NEGFichas

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class EA_CosteHoraInterno_T_General
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the container throws, so the base
        ' form's resources are still released.
        Try
            ' disposing is False when called from a finalizer, where other managed objects must
            ' not be touched; components stays Nothing if no designer component was ever added.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a new instance to a WithEvents field moves any Handles wiring to the new object,
    ''' and Friend lets other code in the same assembly reach the control.
    ''' </summary>
    Friend WithEvents LabelEx19 As CLPLabel.LabelEx
    Friend WithEvents BtnFiltro As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx12 As CLPLabel.LabelEx
    Friend WithEvents LabelEx11 As CLPLabel.LabelEx
    ''' <summary>
    ''' txtFiltro_1 and txtFiltro_2 are date pickers, not text boxes, so they expose date values
    ''' rather than free text.
    ''' </summary>
    Friend WithEvents txtFiltro_2 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents txtFiltro_1 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents CmbFiltro_0 As CLPComboBox.ComboBoxEx
    Friend WithEvents txtFormula_3 As CLPTextBox.TextBoxEx
    Friend WithEvents txtFormula_5 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents LabelEx10 As CLPLabel.LabelEx
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents LabelEx9 As CLPLabel.LabelEx
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents txtFormula_2 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx6 As CLPLabel.LabelEx
    Friend WithEvents txtFormula_1 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx7 As CLPLabel.LabelEx
    Friend WithEvents txtFormula_0 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx8 As CLPLabel.LabelEx
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Btn_PartesDel As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Btn_PartesMod As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Btn_PartesAdd As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents UiTabPage2 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents txtGastoAdd_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtGastoAdd_4 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx18 As CLPLabel.LabelEx
    Friend WithEvents cmbGastoAdd_5 As CLPComboBox.ComboBoxEx
    Friend WithEvents txtGastoAdd_7 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents LabelEx13 As CLPLabel.LabelEx
    Friend WithEvents BtnNewGastoNo As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx14 As CLPLabel.LabelEx
    Friend WithEvents LabelEx15 As CLPLabel.LabelEx
    Friend WithEvents BtnNewGastoOK As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtGastoAdd_0 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx17 As CLPLabel.LabelEx
    Friend WithEvents LabelEx16 As CLPLabel.LabelEx
    Friend WithEvents txtGastoAdd_6 As CLPTextBox.TextBoxEx
    Friend WithEvents CMCombo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NuevoMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' txtFormula_4 is declared as a combo box, unlike the other txtFormula_ fields, so its type
    ''' rather than its prefix decides which members it offers.
    ''' </summary>
    Friend WithEvents txtFormula_4 As CLPComboBox.ComboBoxEx
    Friend WithEvents BtnDepartamentos As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnCalcular As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents UiTabPage5 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents LabelEx21 As CLPLabel.LabelEx
    Friend WithEvents BtnCancelarDep As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnAceptarDep As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx20 As CLPLabel.LabelEx
    ''' <summary>
    ''' A GridControl shows one main view at a time, and both GridView1 and LayoutView1 are declared
    ''' for it, so the visible layout depends on which one is set as its MainView.
    ''' </summary>
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutView1 As DevExpress.XtraGrid.Views.Layout.LayoutView
    Friend WithEvents cmbGastoAdd_3 As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx24 As CLPLabel.LabelEx
    Friend WithEvents LabelEx23 As CLPLabel.LabelEx

    ''' <summary>
    ''' These plain private fields are shared by all parts of the partial class and carry no event
    ''' wiring; the strings start as Nothing and decimales as 0 until assigned.
    ''' </summary>
    Private estado As String
    Private boton As String
    Private decimales As Integer
End Class
