' Holds part of a Windows Forms form: the control fields it declares, a set of helper objects and
' state values created for each form instance, and its constructor. The helper objects and flags
' are field initializers, so in Visual Basic they exist before the constructor body runs. The
' constructor calls InitializeComponent and reports any exception in a message box instead of
' letting it reach the caller.
Imports CLP.Entidades
Imports CLP.Modelo
Imports CLP.Negocio
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class AlVenta_F_TPV
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declaring each control WithEvents lets methods elsewhere in the class handle its events with
    ''' Handles clauses. Assigning a new object to one of these fields moves those handlers to the
    ''' new object.
    ''' </summary>
    Friend WithEvents UiTabPage3 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents GBTipMovimiento As System.Windows.Forms.GroupBox
    Friend WithEvents rbSalida As System.Windows.Forms.RadioButton
    Friend WithEvents rbEntrada As System.Windows.Forms.RadioButton
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents txtCantMovimiento As CLPTextBox.TextBoxEx
    Friend WithEvents btnCancelarMovimiento As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnAceptarMovimiento As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents txtMotivo As CLPTextBox.TextBoxEx
    Friend WithEvents cmbTipFormaPago As CLPComboBox.ComboBoxEx
    Friend WithEvents cmbTipConceptoPago As CLPComboBox.ComboBoxEx
    Friend WithEvents lblConceptoPago As CLPLabel.LabelEx
    Friend WithEvents lblFormaPago As CLPLabel.LabelEx
    Friend WithEvents cmbTipConceptoCobro As CLPComboBox.ComboBoxEx
    Friend WithEvents lblConceptoCobro As CLPLabel.LabelEx
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents btnVale As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' This button is Protected, not Friend, so a form derived from this class can reach it.
    ''' TBtnAcercaDe, KryptonPanel2 and btnCerrarInfo are declared the same way.
    ''' </summary>
    Protected WithEvents TbtnDevolucion As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnVerVales As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx6 As CLPLabel.LabelEx
    Friend WithEvents txtNombreTienda As CLPTextBox.TextBoxEx
    Friend WithEvents GBVendedor As System.Windows.Forms.GroupBox
    Friend WithEvents BtnVendedorNuevo As ComponentFactory.Krypton.Toolkit.KryptonButton
    ''' <summary>
    ''' The grid control and both of its views are Public, so any code holding a reference to the
    ''' form can reach them.
    ''' </summary>
    Public WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Public WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Public WithEvents LayoutView1 As DevExpress.XtraGrid.Views.Layout.LayoutView
    Friend WithEvents desPersonal As CLPTextBox.TextBoxEx
    Friend WithEvents idPersonal As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx7 As CLPLabel.LabelEx
    Friend WithEvents txt_ImpVale As CLPTextBox.TextBoxEx
    Protected WithEvents TBtnAcercaDe As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents GBInfo As System.Windows.Forms.GroupBox
    Friend WithEvents TxtEstadoTurno As CLPTextBox.TextBoxEx
    Friend WithEvents LblVendedor As CLPLabel.LabelEx
    Friend WithEvents LblApertura As CLPLabel.LabelEx
    Friend WithEvents LblCierre As CLPLabel.LabelEx
    Friend WithEvents LblEstadoCerrada As CLPLabel.LabelEx
    Friend WithEvents LblEstadoAbierta As CLPLabel.LabelEx
    Friend WithEvents BtnDevolucion As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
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
    Protected WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Protected WithEvents btnCerrarInfo As ComponentFactory.Krypton.Toolkit.KryptonButton

    ''' <summary>
    ''' A class-level Dim is Private. Each of these objects is built once per form instance, before
    ''' the constructor body runs.
    ''' </summary>
    Dim ngTPV As New NEGTPV.General
    Dim origen As Boolean = False
    ''' <summary>
    ''' filaAnterior starts at -1 and keeps that value until other code assigns it.
    ''' </summary>
    Dim filaAnterior As Integer = -1
    Dim cobrar As Boolean = False

    ''' <summary>
    ''' The button editor and the column are created empty here. Nothing in this file sets them up
    ''' or adds them to a grid.
    ''' </summary>
    Private ButtonEdit As New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Private colBoton As New DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' The table starts with no columns and no rows, so reading it before it is filled returns
    ''' nothing.
    ''' </summary>
    Dim dtCfgTpv As New DataTable
    Dim NGAdv As New NEGGeneralAdvGrid.Grid
    Dim ngficha As New NEGFichas.General
    Dim ngfichaFinanciero As New NEGFichas.Financiero
    Dim ngMaterial As New NEGFichas.Material
    ''' <summary>
    ''' The running value starts at 0 for each new form.
    ''' </summary>
    Dim total As Double = 0
    Dim ngAlmacen As New NEGFichas.Almacen

    Public Sub New()
        ' Any exception thrown from InitializeComponent is caught here, so the constructor still
        ' returns normally. Controls that InitializeComponent had not yet set up may then still be
        ' Nothing.
        Try
            InitializeComponent()
        Catch ex As Exception
            ' The fixed caption marks the constructor as the source of the message. Only the
            ' exception text is shown.
            MessageBox.Show(ex.Message, "CONSTRUCTOR 1", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

End Class
