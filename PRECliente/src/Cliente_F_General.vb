' Part of a record form built on FormFicha; each instance creates its own business-layer helpers,
' the constructor builds the designer controls, and Dispose frees designer components before the
' base form.
Partial Public Class Cliente_F_General
    Inherits PREFormFicha.FormFicha

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Dim NGGeneral As New NEGGeneral.General
    Dim NGFicha As New NEGFichas.General
    Dim NGFichaFinanciero As New NEGFichas.Financiero
    Dim NGSQL As New NEGGeneralAdvGrid.SQL

    ''' <summary>
    ''' Starts as a new button, so it is never Nothing before its first reassignment.
    ''' </summary>
    Dim ultimoBoton As New ComponentFactory.Krypton.Toolkit.KryptonButton

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Inside Finally, so the base form is disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
