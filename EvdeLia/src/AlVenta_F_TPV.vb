' Designer half of a sales form: it declares the form's labels, text boxes, combo boxes and
' buttons, plus the private state and business-layer helpers the rest of the class works with. The
' constructor builds the controls through InitializeComponent, and Dispose releases the designer's
' component container before the base form.
Imports NEGGeneral
Imports NEGGeneralAdvGrid
Imports NEGFichas
Imports NEGTPV
Imports DevExpress.XtraEditors
Imports CLPTextBox
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports PreFicha
Imports PREVenta.PreAlVenta_F_TPV
Imports System.Runtime.InteropServices
Imports CLPComboBox

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AlVenta_F_TPV
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents so that handlers written with Handles clauses are attached as soon as
    ''' InitializeComponent assigns each control.
    ''' </summary>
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
    Friend WithEvents btnVerVales As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx6 As CLPLabel.LabelEx
    Friend WithEvents txtNombreTienda As CLPTextBox.TextBoxEx
    Friend WithEvents GBVendedor As System.Windows.Forms.GroupBox
    Friend WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents desPersonal As CLPTextBox.TextBoxEx
    Friend WithEvents idPersonal As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx7 As CLPLabel.LabelEx
    Friend WithEvents txt_ImpVale As CLPTextBox.TextBoxEx

    ''' <summary>
    ''' Created together with the form, so it exists before any control event runs.
    ''' </summary>
    Private ngTPV As New NEGTPV.General
    ''' <summary>
    ''' Unlike ngTPV, this field starts as Nothing and has to be assigned before it is used.
    ''' </summary>
    Private ngsql As NEGGeneralAdvGrid.SQL
    ''' <summary>
    ''' Starts at -1 before any row has been recorded.
    ''' </summary>
    Private filaAnterior As Integer = -1
    Private cobrar As Boolean = False
    Private ButtonEdit As New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
    Private colBoton As New DevExpress.XtraGrid.Columns.GridColumn()
    Public idAlventa As Integer
    Private contador As String
    Public idCfgCampo As Integer

    ''' <summary>
    ''' Pesetas per euro at the fixed conversion rate, so dividing a peseta amount by it gives
    ''' euros: 1000 / 166.386 is about 6.01.
    ''' </summary>
    Const euro As Double = 166.386 'Pasas de pesetas a euros
    ''' <summary>
    ''' Win32 call that synthesizes a key press or release. dwFlags takes the constants below, which
    ''' can be combined with Or, so 3 releases an extended key.
    ''' </summary>
    Private Declare Sub keybd_event Lib "user32" _
             (ByVal bVk As Byte, ByVal bScan As Byte, ByVal dwFlags As Integer, ByVal dwExtraInfo As IntPtr)
    Const KEYEVENTF_KEYUP = 2
    Const KEYEVENTF_EXTENDEDKEY = 1
    ''' <summary>
    ''' Starts as an empty table rather than Nothing, so a read before any configuration is loaded
    ''' finds zero rows instead of failing.
    ''' </summary>
    Private dtCfgTpv As DataTable = New DataTable
    Private TPVnomTienda As String
    Private TPVnomCliente As String
    Private TPVrsCliente As String
    Private TPVNombreTienda As String
    Private TPVidCliente As Integer
    Private TPVidTipIVA As Integer
    Private TPVidCfgContador As Integer
    Private TPVIVA As Double
    Private NEGGeneral As NEGGeneral.General
    Private NGAdv As NEGGeneralAdvGrid.Grid = New NEGGeneralAdvGrid.Grid
    Private ngficha As NEGFichas.General = New NEGFichas.General
    Private ngfichaFinanciero As NEGFichas.Financiero = New NEGFichas.Financiero
    Private ngMaterial As NEGFichas.Material = New NEGFichas.Material
    Private oAlventa As AlVenta
    Private oAlventaLin As AlVentaLin
    Private mensage As String
    Private cadenaSQL As String
    Private total As Double = 0.0
    Private idCgfUsuario As Integer
    Private ngAlmacen As NEGFichas.Almacen = New NEGFichas.Almacen

    ''' <summary>
    ''' InitializeComponent must run first, because until it does every control field above is
    ''' Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are disposed only on an explicit Dispose call. When disposing is
            ' False, nothing managed is touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is disposed even if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
