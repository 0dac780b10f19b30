<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmTPVCobrar
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base form dispose its window handle and child controls even if
        ' disposing the component list throws.
        Try
            ' Managed components are released only when disposing is True, since a call from the
            ' finalizer must not touch other managed objects; components can be Nothing, so it is
            ' checked first.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Fields declared with Dim at class level are Private to the form, shared by every partial
    ''' file of frmTPVCobrar, and hold 0, False or Nothing until assigned.
    ''' </summary>
    Dim Total As Double
    Dim frmAlventaTPV As AlVenta_F_TPV
    Dim cadenaSQL As String
    Dim numOficial As String
    'Cobro TPV por arqueos
    Dim idAlventaTPVValeZ, idAlventaTPVZ As Integer
    'Fin cobro arqueos
    Dim idCfgContador As Integer
    Dim idVale As Integer
    Dim ngRemoto As NEGFichas.Remoto
    Dim cliente As String
    Dim dni As String
    Dim formapago As String
    Dim FormaDevolucion As String
    Dim idAV As Integer
End Class
