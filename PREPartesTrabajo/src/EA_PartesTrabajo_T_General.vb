' Designer half of a Windows Forms partial class built on the advanced-grid action form; it holds
' the Krypton buttons, tooltip, component container, three helper-object fields and a state
' string.
Imports System.windows.FORMS
Imports NEGGeneralAdvGrid.SQL
Imports NEGGeneral.General
Imports NEGFichas.General


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EA_PartesTrabajo_T_General
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid

    'Descartar reemplazos de Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form's Dispose still runs even if disposing the
        ' component container throws.
        Try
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
    ''' WithEvents lets Handles clauses elsewhere attach to these controls, and assigning a new
    ''' instance moves those handlers to it.
    ''' </summary>
    Friend WithEvents Btn_PartesDel As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Btn_PartesMod As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

    Dim NGSQL As NEGGeneralAdvGrid.SQL
    Dim NGFicha As NEGFichas.General
    Dim NGGeneral As NEGGeneral.General

    Dim estado As String

End Class
