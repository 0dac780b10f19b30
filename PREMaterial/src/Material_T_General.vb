' Adds a tools context menu and F1 help to a Windows Forms material screen. A button opens the
' menu at the mouse cursor. Each menu item opens a modal dialog from another assembly and passes
' the selected record id where that dialog takes one. Kit fabrication first reads the selected
' material through negFicha, and opens its dialog only for a sale kit whose state is set and is
' not 3.
Imports NEGGeneral.General
Imports NEGFichas.General
Imports PREGenerarKitVenta

Public Class Material_T_General

    Dim NEGGeneral As New NEGGeneral.General
    Dim negFicha As New NEGFichas.General
    Dim i As Integer

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        tipoFormulario = "normal"

    End Sub

    Private Sub CmBtnHerraMat_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CmBtnHerraMat.ItemClicked

        ' Items are matched by their upper-cased names, so each Case must be written in upper
        ' case. A name with no Case, or TSMMATNSERIE, does nothing.
        Select Case e.ClickedItem.Name.ToUpper.ToString

            Case "TSMGENERARMAT"

                Dim frmGeneraMat As New PREGenerarMaterial.frmGenerarMaterial
                ' Forms shown with ShowDialog are not disposed when they close, so each branch
                ' disposes its dialog after ShowDialog returns.
                frmGeneraMat.ShowDialog(Me)
                frmGeneraMat.Dispose()

            Case "TSMCOPIARMAT"

                Dim frmCopiaMat As New PRECopiarMaterial.frmCopiaMaterial(DevolveridTablaSeleccionada, idCfgCampo)
                frmCopiaMat.ShowDialog(Me)
                frmCopiaMat.BringToFront()
                frmCopiaMat.Dispose()

            Case "TSMGENKITVENTA"

                Dim frmGenKitVent As New PREGenerarKitVenta.frmGenerarKitVenta
                frmGenKitVent.ShowDialog(Me)
                frmGenKitVent.BringToFront()
                frmGenKitVent.Dispose()

            Case "TSMFABKITVENTA"

                Dim intIdMaterial As Integer = DevolveridTablaSeleccionada()
                Dim dtConsulta As New DataTable
                ' No rows means there is no material with that id or its KitVenta is not 1, and
                ' that case leads to the last message.
                dtConsulta = negFicha.EjecutarSelect("SELECT * FROM Material WHERE idMaterial=" & intIdMaterial & " AND KitVenta=1 ", tipoAcceso.Consulta)
                If dtConsulta.Rows.Count > 0 Then
                    ' CInt throws if the column holds DBNull.
                    If CInt(dtConsulta.Rows(0).Item("idTipEstadoMaterial")) = 3 Then ' estado de BAJA 
                        MessageBox.Show("El Kit seleccionado tiene definido su estado como BAJA.", "Fabricación Kits - Operación Cancelada", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ElseIf CInt(dtConsulta.Rows(0).Item("idTipEstadoMaterial")) = 0 Then
                        MessageBox.Show("El Kit seleccionado no tiene definido su estado.", "Fabricación Kits - Operación Cancelada", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Else
                        ' Unlike the TSMGENKITVENTA branch, this dialog is built with the selected
                        ' id.
                        Dim frmFabKitVent As New PREGenerarKitVenta.frmGenerarKitVenta(DevolveridTablaSeleccionada)
                        frmFabKitVent.ShowDialog(Me)
                        frmFabKitVent.BringToFront()
                        frmFabKitVent.Dispose()
                    End If
                Else
                    MessageBox.Show("El material seleccionado no esta definido como Kit de Venta.", "Fabricación Kits - Operación Cancelada", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            Case "TSMGENPARTIDA"

                Dim frmGenParti As New PREGenerarPartida.frmGenerarPartida
                frmGenParti.ShowDialog(Me)
                frmGenParti.BringToFront()
                frmGenParti.Dispose()

            Case "TSMMATNSERIE"

        End Select

    End Sub

    Private Sub BtnHerrMaterial_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnHerrMaterial.Click
        ' Cursor.Position is in screen coordinates, which is what Show expects.
        CmBtnHerraMat.Show(System.Windows.Forms.Cursor.Position)
    End Sub

    Private Sub Material_T_General_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' The form gets this event while a child control has focus only if KeyPreview is set.
        If e.KeyCode = Keys.F1 Then
            Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "2311")
        End If
    End Sub

End Class
