' Handles several events of the personnel form, reading the fields tablaRel, idTablaRel and tabla
' that the rest of the class sets. F1 opens the same compiled help file, choosing the topic from
' the selected tab when the toolbar panel is disabled and a general topic otherwise. Two search
' buttons open a modal lookup dialog, then copy the first two columns of the chosen row into a
' code textbox and a description field. Cancel on a vacation record with its checkbox cleared
' zeroes the stored duration and working days, then reloads the grid.
Partial Public Class Personal_F_General
    Inherits PREFormFicha.FormFicha

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Only the vacations relation is handled, compared case-insensitively; for any other
            ' table cancel does nothing.
            Select Case tablaRel.ToUpper
                Case "PERVACACIONES"
                    'Si se ha desmarcado la casilla y el registro existe
                    If Not txtpervacaciones_3.Checked Then

                        ' The row is kept, but its duration and working-day counts are set to
                        ' zero. CLng throws on a non-numeric id, and the error ends in the message
                        ' box below.
                        NGFicha.EjecutarSQL("UPDATE " & tablaRel & " " &
                                            "SET Duracion=0, DiasHabiles=0 " &
                                            "WHERE idPerVacaciones=" & CLng(idTablaRel), NEGGeneral.General.tipoAcceso.Normal)

                        ' Reloads the grid so it shows the zeroed values.
                        RefrescarGrid()

                    End If
            End Select
        Catch ex As Exception
            ' Every error, including a failed SQL call, is shown as an information message and is
            ' not rethrown.
            MessageBox.Show(ex.Message, "btnCancelar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Personal_F_General_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            If KryptonPanelToolBarFicha.Enabled = False Then
                ' The tab key is lower-cased before matching; a tab not listed opens no help.
                Select Case JTab.SelectedTab.Key.ToLower
                    Case "percliente" : Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "1512")
                    Case "pernominas" : Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "1511")
                    Case "peranexo" : Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "1503")
                    Case "percontrato" : Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "1506")
                    Case "perbanco" : Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "1504")
                    Case "percontacto" : Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "1505")
                    Case "perdomicilio" : Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "1507")
                    Case "perexperienciaprofesional" : Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "1508")
                    Case "performacion" : Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "1509")
                    Case "perincidencia" : Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "1510")
                    Case "perperfil" : Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "1513")
                    Case "pervacaciones" : Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "1514")
                End Select
            Else
                Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "1502")
            End If
        End If
    End Sub

    Private Sub UiTabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiTabPage1.Click

    End Sub

    Private Sub BtnBuscarCliente_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarCliente_2.Click
        ' Loads rows from the stored-procedure query given here. FilaADevolver stays DBNull when
        ' no row is chosen, so the fields keep their values.
        Dim Fm As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.CargaManual, _
                                                               "PBuscar_clienteActivo 0, 0", "Clientes Activos", tabla)
        Fm.ShowDialog(Me)
        If Not Fm.FilaADevolver Is System.DBNull.Value Then
            txtpercomision_2.Text = Fm.FilaADevolver(0).ToString
            Cliente_2.Text = Fm.FilaADevolver(1).ToString
        End If
        ' The dialog is disposed only after its row has been read; a form shown with ShowDialog is
        ' not disposed when it closes.
        Fm.Dispose()
    End Sub

    Private Sub BtnMtrTipo_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMtrTipo_1.Click
        ' Same lookup pattern, filling the materia type code and its description.
        Dim Fm As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.CargaManual, _
                                                               "PBuscar_mtrtipo 0, 0", "Clientes Activos", tabla)
        Fm.ShowDialog(Me)
        If Not Fm.FilaADevolver Is DBNull.Value Then
            txtpercomision_3.Text = Fm.FilaADevolver(0).ToString
            TipoMateria_1.Text = Fm.FilaADevolver(1).ToString
        End If
        Fm.Dispose()
    End Sub
End Class
