' Declares the designer half of a Windows Forms window: a Dispose override that releases the
' component container, and WithEvents fields for Krypton buttons and panels, DevExpress grid and
' layout views, extended date pickers, text boxes, labels and group boxes. Because the controls
' are WithEvents, Handles clauses in this class can bind to their events. The last few plain
' fields hold state for the form's own code, and all of them start at their type defaults.
Imports NEGFichas

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DiarioCajaTPV
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes the base Dispose run even if disposing the component container
        ' throws.
        Try
            ' When disposing is False the call comes from finalization, where other managed
            ' objects must not be touched. components stays Nothing when no component needed the
            ' container, hence the null check.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form call releases the window handle and the child controls, so it has to
            ' run on both paths.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a new instance to any WithEvents field detaches its Handles methods from the old
    ''' control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents KryptonPanelToolBarFicha As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents TBtnCierre As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents TBtnEntrada As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents GC As DevExpress.XtraGrid.GridControl
    Friend WithEvents GV As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutView1 As DevExpress.XtraGrid.Views.Layout.LayoutView
    Friend WithEvents FeIni As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents FeFin As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents verTicket As ComponentFactory.Krypton.Toolkit.KryptonButton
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
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox

    ''' <summary>
    ''' General comes from the imported NEGFichas namespace. The field is Nothing until assigned.
    ''' </summary>
    Private ngficha As General
    ''' <summary>
    ''' A class-level Dim is Private. With no initializer, origenb and persob start as Nothing and
    ''' idperb as 0.
    ''' </summary>
    Dim origenb As String
    Dim idperb As Integer
    Dim persob As String
    ''' <summary>
    ''' idTPVAC stays 0 until code in the class assigns it.
    ''' </summary>
    Private idTPVAC As Integer

End Class
