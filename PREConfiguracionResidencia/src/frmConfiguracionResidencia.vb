' Holds part of a Windows Forms dialog: the disposal override, the designer-managed controls, and
' working state for each form instance. Business-layer helper objects and empty DataTables are
' created as field initializers, so each form instance gets its own set before the constructor
' body runs. The constructor then builds the controls.
Imports NEGFichas
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmConfiguracionResidencia
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form is disposed even if releasing the component
        ' container throws.
        Try
            ' The container is released only on an explicit Dispose call, not during finalization,
            ' and only when one was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents text_8 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx13 As CLPLabel.LabelEx
    Friend WithEvents text_2 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx12 As CLPLabel.LabelEx
    Friend WithEvents LabelEx11 As CLPLabel.LabelEx
    Friend WithEvents text_4 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx10 As CLPLabel.LabelEx
    Friend WithEvents text_5 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx9 As CLPLabel.LabelEx
    Friend WithEvents text_6 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx8 As CLPLabel.LabelEx
    Friend WithEvents text_7 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx7 As CLPLabel.LabelEx
    Friend WithEvents text_1 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx6 As CLPLabel.LabelEx
    Friend WithEvents brnAñadirPlazas As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnGenerarPlazas As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtNuevasPlazas As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx36 As CLPLabel.LabelEx

    ''' <summary>
    ''' Field initializers run during construction, before InitializeComponent, so these helpers
    ''' already exist when the controls are built and their events are wired.
    ''' </summary>
    Dim negFichas As New NEGFichas.General
    Dim negFichasSimple As New NEGFichas.Simple
    Dim negGeneral As New NEGGeneral.General
    Dim NGSql As New NEGGeneralAdvGrid.SQL
    ''' <summary>
    ''' Each table starts empty, with no columns or rows.
    ''' </summary>
    Dim dtPlantas As New DataTable
    Dim dtHabitaciones As New DataTable
    Dim dtPlazas As New DataTable
    Dim DtConfRes As New DataTable
    Dim cadenaSql As String
    Dim idCfgComedor As Integer
    Dim idCfgComMesa As Integer
    Dim idCfgComMesaPuesto As Integer

    Dim numHabitaciones As Integer
    Dim idCfgPlanta As Integer
    Dim idCfgPlaHabitacion As Integer
    Dim idCfgPlaHabitacionPlaza As Integer
    Dim numMesas As Integer
    Dim tipcomedor As Integer
    Dim numPuestosPredefinidos As Integer
    Dim tipPlanta As Integer
    Dim tiphabitacionPredefinida As Integer
    Dim NumPlazasPredefinida As Integer
    Dim tipPlazaPredefinida As Integer
    Dim modificar As Boolean = False

    ''' <summary>
    ''' InitializeComponent assigns the WithEvents control fields, so nothing should use those
    ''' controls before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
