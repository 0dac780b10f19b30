' Declares part of a Windows Forms form: the designer-generated disposal, the WithEvents controls
' for composition, units, purchase/internal/sale checkboxes and supplier fields, and the private
' state the form's members share. Helper objects from NEGGeneralAdvGrid, NEGGeneral and NEGFichas
' are created with each form instance and shared by all its members. The constructor calls
' InitializeComponent, which must run before any control field is used.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Layout
Imports System.Windows.Forms
Imports System.Data

Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils

Imports NEGGeneralAdvGrid
Imports NEGGeneral
Imports NEGFichas

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmGenerarMaterial
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the components container
        ' throws.
        Try
            ' When disposing is False the call comes from the finalizer, so managed components are
            ' left alone; components stays Nothing if the designer added none.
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
    ''' WithEvents lets Handles clauses bind to these controls' events; each field is Nothing until
    ''' InitializeComponent assigns it.
    ''' </summary>
    Friend WithEvents cmbComposicion As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx10 As CLPLabel.LabelEx
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents LabelEx13 As CLPLabel.LabelEx
    Friend WithEvents cmbUdVenta As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx12 As CLPLabel.LabelEx
    Friend WithEvents cmbUdInterna As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx11 As CLPLabel.LabelEx
    Friend WithEvents cmbUdCompra As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx14 As CLPLabel.LabelEx
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ChkVenta As CLPCheckBox.CheckBoxEx
    Friend WithEvents ChkInterna As CLPCheckBox.CheckBoxEx
    Friend WithEvents chkCompra As CLPCheckBox.CheckBoxEx
    Friend WithEvents LabelEx19 As CLPLabel.LabelEx
    Friend WithEvents BtnProveedor As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents TxtProveedor_1 As CLPTextBox.TextBoxEx
    Friend WithEvents TxtProveedor_0 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx20 As CLPLabel.LabelEx
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents KryptonButton3 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton

    'Este Codigo es para el buscador Avanzado
    Dim cadenaSQl As String
    ''' <summary>
    ''' These initializers run when the instance is built, before the constructor body calls
    ''' InitializeComponent.
    ''' </summary>
    Dim NGGrid As New NEGGeneralAdvGrid.Grid
    Dim NGSql As New NEGGeneralAdvGrid.SQL
    Dim NGGeneral As New NEGGeneral.General
    Dim NGFichas As New NEGFichas.General

    ''' <summary>
    ''' Numeric fields start at 0 and strings at Nothing until some member sets them.
    ''' </summary>
    Dim idMaterial As Integer
    Dim idMatAnexo As Integer
    Dim idMatTalCol As Integer
    Dim idMatAlmacen As Integer
    Dim idTipColor As Integer
    Dim idTipTalla As Integer
    Dim idMtrTipo As Integer
    Dim idMtrFamilia As Integer
    Dim idSubFamilia As Integer
    Dim idTipIva As Integer
    Dim idAlmacen As Integer
    Dim PVPVenta As Double
    Dim PVPVentaIVA As Double
    Dim PVPCoste As Double
    Dim nomMaterial As String
    Dim ultimaCaja As String
    ''' <summary>
    ''' Unlike the other helpers, NGRemoto is not created here and stays Nothing until assigned.
    ''' </summary>
    Dim NGRemoto As NEGFichas.Remoto
    Dim idMaterialCentral As Integer
    Dim idMaterialEjercito As Integer
    Dim idmaterialLabradores As Integer

    ''' <summary>
    ''' Starts empty with no columns until it is filled.
    ''' </summary>
    Dim dtSedesAlmacen As New DataTable

    ''' <summary>
    ''' InitializeComponent must stay the first call so the controls exist before anything touches
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
