' Declares fields that hold the form's state, a Win32 import for synthesizing keystrokes, and a
' Dispose override that releases the designer's component container before the base form cleans
' up.
Imports System.Data.SqlClient
Imports NEGGeneralAdvGrid
Imports DevExpress.XtraGrid.Views.Card
Imports DevExpress.XtraGrid.Views.Grid
Imports HerramientaBuscarAG
Imports DevExpress.XtraGrid.Columns
Imports NEGFichas
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors.Repository

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AlVenta_F_TPV
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private ngsql As NEGGeneralAdvGrid.SQL
    Private origenc As String
    Private idperb As Integer
    Private persob As String

    Public idAlventa As Integer
    Private contador As String
    Public idCfgCampo As Integer

    ''' <summary>
    ''' Calls the user32 keybd_event function, which injects a keystroke as if typed; dwFlags takes
    ''' the KEYEVENTF constants below, combined with Or.
    ''' </summary>
    Private Declare Sub keybd_event Lib "user32" (ByVal bVk As Byte, ByVal bScan As Byte, ByVal dwFlags As Integer, ByVal dwExtraInfo As IntPtr)

    ''' <summary>
    ''' Without this flag the injected event is a key press; a matching call with it releases the
    ''' key.
    ''' </summary>
    Const KEYEVENTF_KEYUP = &H2
    Const KEYEVENTF_EXTENDEDKEY = &H1

    Private TPVnomTienda As String, TPVnomCliente As String, TPVrsCliente As String, TPVNombreTienda As String
    Private TPVidCliente As Integer, TPVidTipIVA As Integer, TPVidCfgContador As Integer
    Private TPVIVA As Double

    Private NEGGeneral As NEGGeneral.General
    Private oAlventa As AlVenta
    Private oAlventaLin As AlVentaLin
    Private mensage As String
    Private cadenaSQL As String
    Private idCgfUsuario As Integer
    Private CantAntStock As Double
    Private StockNeg As Boolean

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the components throws.
        Try
            ' When disposing is False the call comes from finalization, so managed components are
            ' left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
