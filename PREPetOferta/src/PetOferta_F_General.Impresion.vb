' Loads the up-to-four suppliers of the current offer request into text boxes, records them as a
' new annex row, and prints one report per supplier. The id boxes txtpetofertalin_11 to 14 are the
' shared state: btnNuevaRela_Click writes them, btnAceptar_Click copies them into the annex, and
' imprimir reads them to count the suppliers. CmTBtnImprimir_ItemClicked turns that count into one
' stored-procedure call and one report viewer per supplier. The two radio-button handlers share
' estadoMatConf to enable or disable txtpetofertalin_6.
Imports NEGGeneral
Imports NEGFichas
Imports CLPTextBox
Imports PREFormTablaAdvGrid
Imports CLPDateTimePicker
Imports CLPCombobox

Partial Public Class PetOferta_F_General
    Inherits PREFormFicha.FormFicha

    ''' <summary>
    ''' Copies the four supplier ids and company names of the request's line into the form, so that
    ''' accepting and printing can read them afterwards.
    ''' </summary>
    Private Sub btnNuevaRela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevaRela.Click
        Try

            ' The four supplier search buttons are disabled once the ids come from the stored
            ' line.
            BtnBuscarPro1.Enabled = False
            BtnBuscarPro2.Enabled = False
            BtnBuscarPro3.Enabled = False
            BtnBuscarPro4.Enabled = False

            Dim dt As DataTable
            ' Only the first returned row is read, even if the request has several lines.
            dt = NegFicha.EjecutarSelect("SELECT idProveedor1, idProveedor2, idProveedor3, idProveedor4, RazonSocial1, RazonSocial2, RazonSocial3, RazonSocial4 FROM petofertaLin WHERE idPetOferta= " & Me.idTabla, NEGGeneral.General.tipoAcceso.TipoReadOnly)
            ' With no line for this request, all eight boxes keep whatever they held before.
            If dt.Rows.Count > 0 Then
                ' A null id becomes an empty string through ToString, not "0", and imprimir counts
                ' an empty box as a filled supplier slot.
                txtpetofertalin_11.Text = dt.Rows(0)(0).ToString
                txtpetofertalin_12.Text = dt.Rows(0)(1).ToString
                txtpetofertalin_13.Text = dt.Rows(0)(2).ToString
                txtpetofertalin_14.Text = dt.Rows(0)(3).ToString
                ' Null company names are turned into empty text explicitly; other values are shown
                ' as they come.
                If IsDBNull(dt.Rows(0)(4)) Then
                    txtpetofertalin_15.Text = ""
                Else
                    txtpetofertalin_15.Text = dt.Rows(0)(4).ToString
                End If
                If IsDBNull(dt.Rows(0)(5)) Then
                    txtpetofertalin_16.Text = ""
                Else
                    txtpetofertalin_16.Text = dt.Rows(0)(5).ToString
                End If
                If IsDBNull(dt.Rows(0)(6)) Then
                    txtpetofertalin_17.Text = ""
                Else
                    txtpetofertalin_17.Text = dt.Rows(0)(6).ToString
                End If
                If IsDBNull(dt.Rows(0)(7)) Then
                    txtpetofertalin_18.Text = ""
                Else
                    txtpetofertalin_18.Text = dt.Rows(0)(7).ToString
                End If
            End If
        Catch ex As Exception
            ' Any failure is only shown in a message box, so the boxes filled so far stay as they
            ' are.
            MessageBox.Show(ex.Message, "btnNuevaRela_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Stores the supplier ids currently in the boxes as a new annex row of this request, then
    ''' mirrors them into the annex boxes.
    ''' </summary>
    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try

            ' The caption must match exactly, including the trailing space, or nothing at all is
            ' done.
            If JTab.SelectedTab.Text = "Líneas " Then

                Dim dt As New DataTable
                ' The new key is the highest existing annex id plus one, read from the first row
                ' of the descending list.
                dt = NegFicha.EjecutarSelect("SELECT IDPETOFERTAANEXO FROM PETOFERTAANEXO ORDER BY IDPETOFERTAANEXO DESC", NEGGeneral.General.tipoAcceso.TipoReadOnly)
                ' An empty annex table leaves the first key at 1; with a highest id of 41 the new
                ' row gets 42.
                Dim id_Temp As Integer = 1
                If dt.Rows.Count > 0 Then
                    id_Temp = 0
                    id_Temp = CDbl(dt.Rows(0)(0)) + 1
                End If
                ' Each id box goes through CLng while the statement is built, so empty or
                ' non-numeric text throws before anything is inserted, and the copies below are
                ' then skipped.
                NegFicha.EjecutarSQL("INSERT INTO PETOFERTAANEXO (idPetOfertaAnexo, idPetOferta, idProveedor1, idProveedor2, idProveedor3, idProveedor4) VALUES (" & id_Temp & ", " & idTabla & ", " & CLng(txtpetofertalin_11.Text) & ", " & CLng(txtpetofertalin_12.Text) & ", " & CLng(txtpetofertalin_13.Text) & ", " & CLng(txtpetofertalin_14.Text) & ")", NEGGeneral.General.tipoAcceso.TipoReadOnly)


                ' The annex boxes are filled only after the insert call returns, so they show what
                ' was just written.
                txtpetofertaanexo_3.Text = txtpetofertalin_11.Text
                txtpetofertaanexo_5.Text = txtpetofertalin_12.Text
                txtpetofertaanexo_7.Text = txtpetofertalin_13.Text
                txtpetofertaanexo_9.Text = txtpetofertalin_14.Text

                ' The four line checkboxes are locked once the annex row exists.
                chkpetofertalin_23.Enabled = False
                chkpetofertalin_24.Enabled = False
                chkpetofertalin_25.Enabled = False
                chkpetofertalin_26.Enabled = False
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnAceptar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Cancelling only locks the four line checkboxes; it inserts nothing and leaves every text box
    ''' unchanged.
    ''' </summary>
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Try

            chkpetofertalin_23.Enabled = False
            chkpetofertalin_24.Enabled = False
            chkpetofertalin_25.Enabled = False
            chkpetofertalin_26.Enabled = False

        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnCancelar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Prints the report named by the clicked menu item once per supplier slot, taking the file
    ''' name from the item's Name and its folder from its Tag.
    ''' </summary>
    Private Sub CmTBtnImprimir_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)
        ' One viewer form is created per supplier slot, so up to four reports can be open at the
        ' same time; forms for unused slots are never shown.
        Dim frm As New PREFormTablaAdvGrid.frmReport("cob")
        Dim frm2 As New PREFormTablaAdvGrid.frmReport("AAA")
        Dim frm3 As New PREFormTablaAdvGrid.frmReport("cob")
        Dim frm4 As New PREFormTablaAdvGrid.frmReport("cob")
        Dim dt As New DataTable

        Try

            'variables usadas para recoger el usuario logeado e imprimir en el informe
            Dim dtUsuario As DataTable = NegFicha.EjecutarSelect("SELECT * FROM CODE_DESARROLLO_CS.DBO.CFGUSUARIO WHERE IDCFGUSUARIO=" & Me.idUsuario, NEGGeneral.General.tipoAcceso.TipoUpdate)

            Dim strUsuario As String
            If (dtUsuario.Rows.Count > 0) Then
                ' Single quotes are doubled because the nick is placed inside a quoted SQL literal
                ' below, e.g. O'Neil becomes O''Neil; a missing user row gives "---".
                strUsuario = Replace(CStr(dtUsuario.Rows(0)("NICK")), "'", "''")
            Else
                strUsuario = "---"
            End If


            ' imprimir gives 1 to 4 for that many leading suppliers and 5 for none; any other
            ' pattern gives 0, which matches no case, so nothing is printed and no message
            ' appears.
            Select Case CInt(imprimir())
                Case 1

                    Dim nombreRep As String = e.ClickedItem.Name
                    Dim path As String = e.ClickedItem.Tag
                    frm.CrystalReportViewer1.Dock = DockStyle.Fill
                    ' Replacing "1." with "1." leaves the name unchanged, so the single-supplier
                    ' case uses the item's Name as it stands.
                    nombreRep = Replace(e.ClickedItem.Name, "1.", "1.")

                    ' The procedure gets the request id, the supplier slot name and the user nick,
                    ' all as quoted strings.
                    Dim strSelect As String = "Exec PeticionOferta_RPT '" & Me.idTabla & "', " & " 'Proveedor1', " & " '" & strUsuario & "' "
                    dt = NegFicha.EjecutarSelect(strSelect, NEGGeneral.General.tipoAcceso.TipoReadOnly)


                    ' A Tag starting with a double backslash is used as a full network path; any
                    ' other Tag is appended straight to the program folder with no separator
                    ' added, so it has to supply its own.
                    If (Strings.Left(path, 2) = "\\") Then
                        frm.reportDocument1.FileName = path & nombreRep
                    Else
                        frm.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString & path & nombreRep
                    End If

                    ' The data table is bound to the report document before the document is handed
                    ' to the viewer.
                    frm.reportDocument1.SetDataSource(dt)

                    frm.CrystalReportViewer1.ReportSource = frm.reportDocument1
                    frm.CrystalReportViewer1.Visible = True
                    ' Each viewer opens as a child of the same MDI parent as this form.
                    frm.MdiParent = Me.MdiParent
                    frm.Dock = DockStyle.Fill
                    frm.Show()
                ' Two suppliers: slot 1 goes to frm and slot 2 to frm2.
                Case 2
                    For index2 As Integer = 1 To 2
                        Dim nombreRep As String = e.ClickedItem.Name
                        Dim path As String = e.ClickedItem.Tag
                        frm.CrystalReportViewer1.Dock = DockStyle.Fill
                        ' The "1." in the item name is swapped for the slot number, so
                        ' PetOferta1.rpt becomes PetOferta2.rpt for slot 2; Replace changes every
                        ' "1." in the name, not only the last.
                        nombreRep = Replace(e.ClickedItem.Name, "1.", index2 & ".")

                        ' The slot name sent to the procedure is built the same way, Proveedor1
                        ' through Proveedor4.
                        Dim strSelect As String = "Exec PeticionOferta_RPT '" & Me.idTabla & "', " & " 'Proveedor" & index2 & "', " & " '" & strUsuario & "' "
                        dt = NegFicha.EjecutarSelect(strSelect, NEGGeneral.General.tipoAcceso.TipoReadOnly)


                        ' The slot number picks the viewer form, so each supplier's report stays
                        ' in a form of its own.
                        Select Case index2
                            Case 1
                                If (Strings.Left(path, 2) = "\\") Then
                                    frm.reportDocument1.FileName = path & nombreRep
                                Else
                                    frm.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString & path & nombreRep
                                End If

                                frm.reportDocument1.SetDataSource(dt)

                                frm.CrystalReportViewer1.ReportSource = frm.reportDocument1
                                frm.CrystalReportViewer1.Visible = True
                                frm.MdiParent = Me.MdiParent
                                frm.Dock = DockStyle.Fill
                                frm.Show()
                            Case 2
                                If (Strings.Left(path, 2) = "\\") Then
                                    frm2.reportDocument1.FileName = path & nombreRep
                                Else
                                    frm2.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString & path & nombreRep
                                End If

                                frm2.reportDocument1.SetDataSource(dt)

                                frm2.CrystalReportViewer1.ReportSource = frm2.reportDocument1
                                frm2.CrystalReportViewer1.Visible = True
                                frm2.MdiParent = Me.MdiParent
                                frm2.Dock = DockStyle.Fill
                                frm2.Show()
                        End Select
                    Next
                ' Three suppliers: slots 1 to 3 use frm, frm2 and frm3 in the same way.
                Case 3
                    For index2 As Integer = 1 To 3
                        Dim nombreRep As String = e.ClickedItem.Name
                        Dim path As String = e.ClickedItem.Tag
                        frm.CrystalReportViewer1.Dock = DockStyle.Fill
                        nombreRep = Replace(e.ClickedItem.Name, "1.", index2 & ".")

                        Dim strSelect As String = "Exec PeticionOferta_RPT '" & Me.idTabla & "', " & " 'Proveedor" & index2 & "', " & " '" & strUsuario & "' "
                        dt = NegFicha.EjecutarSelect(strSelect, NEGGeneral.General.tipoAcceso.TipoReadOnly)

                        Select Case index2
                            Case 1
                                If (Strings.Left(path, 2) = "\\") Then
                                    frm.reportDocument1.FileName = path & nombreRep
                                Else
                                    frm.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString & path & nombreRep
                                End If

                                frm.reportDocument1.SetDataSource(dt)

                                frm.CrystalReportViewer1.ReportSource = frm.reportDocument1
                                frm.CrystalReportViewer1.Visible = True
                                frm.MdiParent = Me.MdiParent
                                frm.Dock = DockStyle.Fill
                                frm.Show()
                            Case 2
                                If (Strings.Left(path, 2) = "\\") Then
                                    frm2.reportDocument1.FileName = path & nombreRep
                                Else
                                    frm2.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString & path & nombreRep
                                End If

                                frm2.reportDocument1.SetDataSource(dt)

                                frm2.CrystalReportViewer1.ReportSource = frm2.reportDocument1
                                frm2.CrystalReportViewer1.Visible = True
                                frm2.MdiParent = Me.MdiParent
                                frm2.Dock = DockStyle.Fill
                                frm2.Show()
                            Case 3
                                If (Strings.Left(path, 2) = "\\") Then
                                    frm3.reportDocument1.FileName = path & nombreRep
                                Else
                                    frm3.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString & path & nombreRep
                                End If

                                frm3.reportDocument1.SetDataSource(dt)

                                frm3.CrystalReportViewer1.ReportSource = frm3.reportDocument1
                                frm3.CrystalReportViewer1.Visible = True
                                frm3.MdiParent = Me.MdiParent
                                frm3.Dock = DockStyle.Fill
                                frm3.Show()
                        End Select
                    Next
                ' Four suppliers: each slot gets its own form, frm to frm4.
                Case 4
                    For index2 As Integer = 1 To 4
                        Dim nombreRep As String = e.ClickedItem.Name
                        Dim path As String = e.ClickedItem.Tag
                        frm.CrystalReportViewer1.Dock = DockStyle.Fill
                        nombreRep = Replace(e.ClickedItem.Name, "1.", index2 & ".")

                        Dim strSelect As String = "Exec PeticionOferta_RPT '" & Me.idTabla & "', " & " 'Proveedor" & index2 & "', " & " '" & strUsuario & "' "
                        dt = NegFicha.EjecutarSelect(strSelect, NEGGeneral.General.tipoAcceso.TipoReadOnly)

                        Select Case index2
                            Case 1
                                If (Strings.Left(path, 2) = "\\") Then
                                    frm.reportDocument1.FileName = path & nombreRep
                                Else
                                    frm.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString & path & nombreRep
                                End If

                                frm.reportDocument1.SetDataSource(dt)

                                frm.CrystalReportViewer1.ReportSource = frm.reportDocument1
                                frm.CrystalReportViewer1.Visible = True
                                frm.MdiParent = Me.MdiParent
                                frm.Dock = DockStyle.Fill
                                frm.Show()
                            Case 2
                                If (Strings.Left(path, 2) = "\\") Then
                                    frm2.reportDocument1.FileName = path & nombreRep
                                Else
                                    frm2.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString & path & nombreRep
                                End If

                                frm2.reportDocument1.SetDataSource(dt)

                                frm2.CrystalReportViewer1.ReportSource = frm2.reportDocument1
                                frm2.CrystalReportViewer1.Visible = True
                                frm2.MdiParent = Me.MdiParent
                                frm2.Dock = DockStyle.Fill
                                frm2.Show()
                            Case 3
                                If (Strings.Left(path, 2) = "\\") Then
                                    frm3.reportDocument1.FileName = path & nombreRep
                                Else
                                    frm3.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString & path & nombreRep
                                End If

                                frm3.reportDocument1.SetDataSource(dt)

                                frm3.CrystalReportViewer1.ReportSource = frm3.reportDocument1
                                frm3.CrystalReportViewer1.Visible = True
                                frm3.MdiParent = Me.MdiParent
                                frm3.Dock = DockStyle.Fill
                                frm3.Show()
                            Case 4
                                If (Strings.Left(path, 2) = "\\") Then
                                    frm4.reportDocument1.FileName = path & nombreRep
                                Else
                                    frm4.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString & path & nombreRep
                                End If

                                frm4.reportDocument1.SetDataSource(dt)

                                frm4.CrystalReportViewer1.ReportSource = frm4.reportDocument1
                                frm4.CrystalReportViewer1.Visible = True
                                frm4.MdiParent = Me.MdiParent
                                frm4.Dock = DockStyle.Fill
                                frm4.Show()
                        End Select
                    Next
                ' All four ids are "0", so only a notice is shown.
                Case 5
                    MessageBox.Show("No hay proveedores asociados a esta peticion de oferta.", "Petición de oferta - Imprimir", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Select


        Catch ex As Exception
            ' Any failure in the lookup, the procedure or report loading stops the remaining slots
            ' and is shown as a message.
            MessageBox.Show(ex.Message, "Imprimir informe", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Turns the four supplier id boxes into a report count: n when the first n ids are set and the
    ''' rest are "0", or 5 when all are "0".
    ''' </summary>
    Private Function imprimir()
        Try

            Dim numImprimir As Integer
            ' Comparisons are against the exact text "0", so an empty box counts as a set
            ' supplier; And evaluates every operand, which is harmless here since all of them are
            ' simple reads.
            If (txtpetofertalin_11.Text <> "0") And (txtpetofertalin_12.Text = "0") And (txtpetofertalin_13.Text = "0") And (txtpetofertalin_14.Text = "0") Then
                numImprimir = 1
            ElseIf (txtpetofertalin_11.Text <> "0") And (txtpetofertalin_12.Text <> "0") And (txtpetofertalin_13.Text = "0") And (txtpetofertalin_14.Text = "0") Then
                numImprimir = 2
            ElseIf (txtpetofertalin_11.Text <> "0") And (txtpetofertalin_12.Text <> "0") And (txtpetofertalin_13.Text <> "0") And (txtpetofertalin_14.Text = "0") Then
                numImprimir = 3
            ElseIf (txtpetofertalin_11.Text <> "0") And (txtpetofertalin_12.Text <> "0") And (txtpetofertalin_13.Text <> "0") And (txtpetofertalin_14.Text <> "0") Then
                numImprimir = 4
            ElseIf (txtpetofertalin_11.Text = "0") And (txtpetofertalin_12.Text = "0") And (txtpetofertalin_13.Text = "0") And (txtpetofertalin_14.Text = "0") Then
                numImprimir = 5
            End If

            ' A gap such as "7", "0", "9", "0" matches no branch and returns the default 0.
            Return numImprimir
        Catch ex As Exception
            ' On an error the function shows the message and returns Nothing, which CInt in the
            ' caller turns into 0.
            MessageBox.Show(ex.Message, "Imprimir", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

    ''' <summary>
    ''' Enables txtpetofertalin_6 only for billable concepts and disables it for material; if both
    ''' or neither button is checked, the box keeps its current state.
    ''' </summary>
    Private Sub estadoMatConf()
        If RadioButMaterial.Checked = True And RadioButConceptosFacturables.Checked = False Then
            txtpetofertalin_6.Enabled = False
        ElseIf RadioButMaterial.Checked = False And RadioButConceptosFacturables.Checked = True Then
            txtpetofertalin_6.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Either radio button changing re-evaluates the same rule, so the final state does not depend
    ''' on which event fires last.
    ''' </summary>
    Private Sub RadioButConceptosFacturables_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButConceptosFacturables.CheckedChanged
        estadoMatConf()
    End Sub

    Private Sub RadioButMaterial_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButMaterial.CheckedChanged
        estadoMatConf()
    End Sub
End Class
