' Partial form class on the FormFicha base that holds helper objects and button state, and
' releases its designer components when disposed.
Imports NEGGeneral
Imports NEGFichas
Partial Public Class Personal_F_General
    Inherits PREFormFicha.FormFicha

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Private NGGeneral As New NEGGeneral.General
    Private NGFicha As New NEGFichas.General
    Private NGSQL As New NEGGeneralAdvGrid.SQL


    ''' <summary>
    ''' Starts as a new button rather than Nothing, so reading it before any assignment gives an
    ''' object, not a null reference.
    ''' </summary>
    Private ultimoBoton As New ComponentFactory.Krypton.Toolkit.KryptonButton
    Private llamadabtn As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on explicit disposal, and only if the designer created
            ' the container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Being inside Finally, the base disposal still runs if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
