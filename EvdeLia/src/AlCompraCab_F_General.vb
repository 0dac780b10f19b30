' Partial definition of a financial record form built on FormFichaFinanciero, holding
' business-layer helper objects and designer-created controls. The designer fields are wired up
' when the constructor calls InitializeComponent, and Dispose releases the component container
' before the base form cleans up.
Imports System.Data.SqlClient
Imports PREFormTablaAdvGrid
Imports EvdeLia.AlCompraCab_F_Totales
Imports NEGTPV.TPV
Imports System.Windows.Forms

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AlCompraCab_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero


    ''' <summary>
    ''' Each form instance gets its own set of helpers, created along with the form.
    ''' </summary>
    Private NegGeneral As New NEGGeneral.General
    Private negFichaFinanciero As New NEGFichas.Financiero()
    Private NegFicha As New NEGFichas.General
    Private ultimoBoton As New ComponentFactory.Krypton.Toolkit.KryptonButton
    ''' <summary>
    ''' Stays 0 until something assigns it.
    ''' </summary>
    Private idMatAlmacen As Integer

    Public Sub New()
        InitializeComponent()
    End Sub


#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Components are released only on explicit disposal, and only when the container exists; the
    ''' base Dispose always runs afterwards.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Legacy field required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#End Region

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls once InitializeComponent assigns
    ''' them.
    ''' </summary>
    Friend WithEvents LabelEx30 As CLPLabel.LabelEx
    Friend WithEvents txtalcompralin_19 As CLPTextBox.TextBoxEx
    Friend WithEvents cmbalcompralin_20 As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx57 As CLPLabel.LabelEx
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents chkalcompralin_21 As CLPCheckBox.CheckBoxEx
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Btn_Pry As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents text_25 As CLPTextBox.TextBoxEx
    Friend WithEvents text_26 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents LabelEx59 As CLPLabel.LabelEx
    Friend WithEvents LabelEx58 As CLPLabel.LabelEx

End Class
