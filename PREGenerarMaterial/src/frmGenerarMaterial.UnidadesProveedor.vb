' Handles the material form's F1 help key, keeps each unit combo box enabled only while its
' matching checkbox is checked, and fills the supplier fields from a search dialog. The three
' checkbox handlers are independent of each other, and the supplier button handler works only on
' its two text boxes.
Option Explicit On 
Option Strict On

Imports NEGGeneralAdvGrid.NEGGeneralAdvGrid
Imports System.Drawing.Printing
Imports System.Drawing.Text
Imports PREHerramientaBuscarAG.frmBuscar
Imports PREHerramientaBuscarAG
Imports System.Math

Partial Public Class frmGenerarMaterial
    Inherits System.Windows.Forms.Form

    Private Sub frmGenerarMaterial_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            ' F1 opens the help file at topic id 2314, passing the form as the help window's
            ' parent.
            Call Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "2314")
        End If
    End Sub

    Private Sub chkCompra_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCompra.CheckedChanged   'Manejar el inabilidade los campos al seleccionar la compra
        ' The ElseIf covers the only other Boolean value, so the combo box's enabled state always
        ' matches the checkbox.
        If chkCompra.Checked = True Then
            Me.cmbUdCompra.Enabled = True
        ElseIf chkCompra.Checked = False Then
            Me.cmbUdCompra.Enabled = False

        End If
    End Sub

    Private Sub ChkInterna_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkInterna.CheckedChanged
        '------------------------ manejador de inabilitar --------------------------

        If ChkInterna.Checked = True Then
            Me.cmbUdInterna.Enabled = True

        ElseIf ChkInterna.Checked = False Then
            Me.cmbUdInterna.Enabled = False


        End If

    End Sub
    Private Sub ChkVenta_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkVenta.CheckedChanged
        If ChkVenta.Checked = True Then
            Me.cmbUdVenta.Enabled = True
        ElseIf ChkVenta.Checked = False Then
            Me.cmbUdVenta.Enabled = False

        End If
    End Sub

    Private Sub BtnProveedor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProveedor.Click
        Try
            ' The search dialog is built with this procedure call text as its query, and Using
            ' disposes it once the choice has been read.
            Using frmb As New frmBuscar(frmBuscar.TipoCarga.Automaticamente, "PBuscar_Proveedor 0,' '", "Seleccione un proveedor", "Proveedor")
            frmb.ShowDialog(Me)
            ' A Nothing row leaves both supplier text boxes unchanged.
            If Not IsNothing(frmb.FilaADevolver) Then
                TxtProveedor_0.Text = frmb.FilaADevolver.Item(0).ToString
                TxtProveedor_1.Text = frmb.FilaADevolver.Item(1).ToString
            End If
            End Using
        Catch ex As Exception
            ' Any error is shown with the handler name as caption, and the form stays open.
            MessageBox.Show(ex.Message, "BtnProveedor_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

   
End Class
