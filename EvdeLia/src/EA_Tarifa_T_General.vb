' Partial form class derived from frmEjecutarAccion that holds two text box fields, creates a
' NEGGeneral.General and a NEGFichas.General object with each form, and disposes its designer
' components.
Imports PREFormFicha
Imports NEGGeneral
Imports NEGFichas
Imports DevExpress.XtraEditors
Imports NEGExportarContabilidad

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class EA_Tarifa_T_General
    Inherits PREFormEjecutarAccion.frmEjecutarAccion

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TxTTotal As CLPTextBox.TextBoxEx
    Friend WithEvents TxTestadoFicha As CLPTextBox.TextBoxEx

    Dim negGeneral As New NEGGeneral.General
    Dim negFicha As New NEGFichas.General
    ''' <summary>
    ''' Starts as an empty string, so it holds no earlier value.
    ''' </summary>
    Dim ultimoCheck As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose and when a container exists; the
        ' base class is disposed either way.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
