' Designer half of a Windows Forms form class. It declares the form's controls as WithEvents
' fields: a grid with two views, two date pickers, text boxes with labels, buttons, check boxes
' and a progress bar. It also declares private instance fields for the rest of the class. Its
' Dispose override releases the designer's component container before the base form tears itself
' down.
Imports ClpTextBox.TextBoxEx
Imports ClpLabel.LabelEx
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DiarioCajaTPV
    Inherits Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes MyBase.Dispose run even when disposing the component container
        ' throws, so the form's own handle and controls are still released.
        Try
            ' The container is disposed only on an explicit Dispose call (disposing True), not
            ' during finalization. It is skipped when it was never created, which is the case when
            ' the form holds no non-visual components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing disposing through lets the base Form choose between full cleanup and
            ' finalizer-only cleanup.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses anywhere in this partial class attach to these controls'
    ''' events. Assigning a new instance to one of these fields detaches the handlers from the old
    ''' control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents KryptonPanelToolBarFicha As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents GC As DevExpress.XtraGrid.GridControl
    Friend WithEvents GV As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutView1 As DevExpress.XtraGrid.Views.Layout.LayoutView
    Friend WithEvents FeIni As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents FeFin As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents verTicket As ComponentFactory.Krypton.Toolkit.KryptonButton
    ''' <summary>
    ''' VB namespace names are case-insensitive, so CLPTextBox here and ClpTextBox in the Imports
    ''' refer to the same namespace. Full qualification keeps the type unambiguous.
    ''' </summary>
    Friend WithEvents txtCredito As CLPTextBox.TextBoxEx
    Friend WithEvents txtCheque As CLPTextBox.TextBoxEx
    Friend WithEvents txtEfectivo As CLPTextBox.TextBoxEx
    Friend WithEvents txtTarjeta As CLPTextBox.TextBoxEx
    Friend WithEvents txtVale As CLPTextBox.TextBoxEx
    Friend WithEvents txtVDevolucion As CLPTextBox.TextBoxEx
    Friend WithEvents txtTotal As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents LabelEx6 As CLPLabel.LabelEx
    Friend WithEvents LabelEx7 As CLPLabel.LabelEx
    Friend WithEvents LabelEx8 As CLPLabel.LabelEx
    Friend WithEvents txtTotalVentas As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx9 As CLPLabel.LabelEx
    Friend WithEvents txtCajaApertura As CLPTextBox.TextBoxEx
    Friend WithEvents GBCierre As System.Windows.Forms.GroupBox
    Friend WithEvents LabelEx10 As CLPLabel.LabelEx
    Friend WithEvents txtCierreSalida As CLPTextBox.TextBoxEx
    Friend WithEvents personal As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx11 As CLPLabel.LabelEx
    Friend WithEvents idPersonal As CLPTextBox.TextBoxEx
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TextBoxEx1 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx13 As CLPLabel.LabelEx
    Friend WithEvents TextBoxEx2 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx14 As CLPLabel.LabelEx
    Friend WithEvents TextBoxEx3 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx20 As CLPLabel.LabelEx
    Friend WithEvents TextBoxEx10 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx21 As CLPLabel.LabelEx
    Friend WithEvents TextBoxEx11 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx22 As CLPLabel.LabelEx
    Friend WithEvents TextBoxEx12 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx23 As CLPLabel.LabelEx
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnCancelar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnContinuar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents BtnCargarDatos As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents cmbDestinos As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx65 As CLPLabel.LabelEx
    Friend WithEvents BtnConexion As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents CBCentral As System.Windows.Forms.CheckBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents BtnCentral As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnLabradores As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents CBLabradores As System.Windows.Forms.CheckBox
    Friend WithEvents BtnEjercito As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents CBEjercito As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TBtnEntrada As ComponentFactory.Krypton.Toolkit.KryptonButton

    'VARIABLES
    Private ngficha As NEGFichas.General
    ''' <summary>
    ''' These fields are per form instance, so two open copies of the form keep separate values.
    ''' </summary>
    Private origenb As String
    Private idperb As Integer
    Private persob As String
    Private idTPVAC As Integer
    Private NGSQL As NEGGeneralAdvGrid.SQL
    ''' <summary>
    ''' Dim at class level declares a Private field, so NGRemoto has the same accessibility as the
    ''' fields declared with Private above it.
    ''' </summary>
    Dim NGRemoto As NEGFichas.Remoto

End Class
