' Partial form built on FormFicha whose constructor creates the designer controls, which keeps one
' set of helper objects per form instance and releases designer components before the base form on
' disposal.
Imports NEGGeneral
Imports NEGFichas
Imports NEGPrilaLin
Imports NEGGeneralAdvGrid
Imports system.Data
Imports PREFormFicha
Partial Public Class Cliente_F_General
    Inherits FormFicha

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each form instance creates its own helpers when it is constructed, so no helper is shared
    ''' between forms.
    ''' </summary>
    Dim NGGeneral As New NEGGeneral.General()
    Dim NGFicha As New NEGFichas.General
    Dim NGFichaFinanciero As New NEGFichas.Financiero
    Dim NGSQL As New NEGGeneralAdvGrid.SQL
    Dim ultimoBoton As New ComponentFactory.Krypton.Toolkit.KryptonButton

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The components list is released only when disposing is True, and only if the
            ' designer actually created it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This sits in Finally so the base form is still disposed if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
