' Lets the user pick a start and an end label position by clicking grid buttons named by row and
' column, here the buttons for 6:3 and for row 7. RadioButton1 means start mode and RBFinEti means
' end mode. In start mode a click writes the row:column text to TxtIniEti and a position number to
' PosEti; in end mode it writes them to TxtFinEti and PosFinEti. Each click gives the clicked
' button the Standalone style and sets a list of other buttons back to Command, and every click
' leaves end mode switched on. BtnGenEti_Click passes PosEti and PosFinEti to imprimirEtiquetas,
' which runs a stored procedure for that range and shows the rows in a Crystal Reports viewer.
Partial Public Class Material_F_General
    Inherits PREFormFicha.FormFicha

#Region "Etiquetas"

    ''' <summary>
    ''' The position follows (row - 1) * 3 + column: 6:3 gives 5 * 3 + 3 = 18, and 7:1, 7:2 and 7:3
    ''' give 19, 20 and 21 in the handlers below.
    ''' </summary>
    Private Sub btnEt63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEt63.Click
        ' Start mode sets the start label and PosEti, highlights this button and sets every button
        ' listed for an earlier position back to Command; buttons for later positions keep their
        ' style.
        If Me.RadioButton1.Checked Then
            Me.TxtIniEti.Text = "6:3"
            Me.PosEti = 18
            ' Standalone marks the chosen button, and Command is the plain style the others return
            ' to.
            Me.btnEt63.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
            Me.btnEt62.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt61.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt53.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt52.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt51.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt43.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt42.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt41.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt33.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt32.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt31.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt23.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt22.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt21.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt13.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt12.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt11.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            ' Clearing start mode stops a later click from moving the start again. Unchecking does
            ' not check RBFinEti, so the block below runs on this click only if end mode was
            ' already on.
            Me.RadioButton1.Checked = False
        End If
        ' End mode writes the end label and PosFinEti, and resets only the buttons for later
        ' positions, so an end highlighted further on is cleared.
        If Me.RBFinEti.Checked Then
            Me.TxtFinEti.Text = "6:3"
            Me.PosFinEti = 18
            Me.btnEt63.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
            Me.btnEt71.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt72.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt73.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
        End If
        ' Whatever mode the click came in, end mode is on afterwards, so the next grid click sets
        ' the end position.
        Me.RBFinEti.Checked = True
    End Sub

    ''' <summary>
    ''' Works like btnEt63_Click at position 19. In start mode btnEt63 is now among the buttons
    ''' reset, and in end mode only 7:2 and 7:3 lie further on.
    ''' </summary>
    Private Sub btnEt71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEt71.Click
        If Me.RadioButton1.Checked Then
            Me.TxtIniEti.Text = "7:1"
            Me.PosEti = 19
            Me.btnEt71.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
            Me.btnEt63.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt62.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt61.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt53.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt52.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt51.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt43.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt42.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt41.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt33.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt32.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt31.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt23.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt22.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt21.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt13.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt12.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt11.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.RadioButton1.Checked = False
        End If
        If Me.RBFinEti.Checked Then
            Me.TxtFinEti.Text = "7:1"
            Me.PosFinEti = 19
            Me.btnEt71.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
            Me.btnEt72.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt73.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
        End If
        Me.RBFinEti.Checked = True
    End Sub

    ''' <summary>
    ''' Position 20. In end mode btnEt73 is the only later button to reset.
    ''' </summary>
    Private Sub btnEt72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEt72.Click
        If Me.RadioButton1.Checked Then
            Me.TxtIniEti.Text = "7:2"
            Me.PosEti = 20
            Me.btnEt72.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
            Me.btnEt71.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt63.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt62.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt61.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt53.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt52.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt51.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt43.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt42.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt41.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt33.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt32.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt31.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt23.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt22.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt21.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt13.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt12.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt11.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.RadioButton1.Checked = False
        End If
        If Me.RBFinEti.Checked Then
            Me.TxtFinEti.Text = "7:2"
            Me.PosFinEti = 20
            Me.btnEt72.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
            Me.btnEt73.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
        End If
        Me.RBFinEti.Checked = True
    End Sub

    ''' <summary>
    ''' Position 21 is the last one handled here, so end mode has no later button to reset.
    ''' </summary>
    Private Sub btnEt73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEt73.Click
        If Me.RadioButton1.Checked Then
            Me.TxtIniEti.Text = "7:3"
            Me.PosEti = 21
            Me.btnEt73.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
            Me.btnEt72.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt71.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt63.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt62.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt61.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt53.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt52.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt51.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt43.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt42.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt41.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt33.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt32.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt31.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt23.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt22.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt21.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt13.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt12.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.btnEt11.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            Me.RadioButton1.Checked = False
            ' End mode is switched on inside the start block here. A start pick of 7:3 therefore
            ' goes on into the block below, which also sets TxtFinEti to 7:3 and PosFinEti to 21,
            ' a range of a single label.
            Me.RBFinEti.Checked = True
        End If
        If Me.RBFinEti.Checked Then
            Me.TxtFinEti.Text = "7:3"
            Me.PosFinEti = 21
            Me.btnEt73.ButtonStyle = Global.ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
        End If
    End Sub

#If False Then ' older copies of members of Material_F_General.ImpresionEtiquetas.vb, which is built
    ''' <summary>
    ''' Runs PETIQUETAS_RPT for the current idTabla with the start and end positions, loads the .rpt
    ''' file, binds the returned rows to it and shows the viewer inside this form's MDI parent.
    ''' </summary>
    Private Sub imprimirEtiquetas(ByVal PosEdi As Integer, ByVal fin As Integer)

        Dim miReport As frmReport = New frmReport("cob")
        Dim dst As DataTable = New DataTable()
        Dim NG As NEGFichas.Financiero = New NEGFichas.Financiero
        Dim CE As NEGPrilaLin.Cobros = New NEGPrilaLin.Cobros
        Dim dst2 As DataTable = New DataTable()

        Dim nombreArchivoRpt As String = "EtiquetaAlbevikConCajas.rpt"
        Dim rutaArchivoRpt As String = "\RECURSOS\RPT\"
        miReport.CrystalReportViewer1.Dock = DockStyle.Fill

        ' Example: idTabla 7, PosEdi 18 and fin 21 give Exec PETIQUETAS_RPT '7',  '18', '21'. The
        ' integers are turned into text by & and quoted like strings.
        Dim Sql As String = "Exec PETIQUETAS_RPT '" & idTabla & "',  " _
                            & "'" & PosEdi & "', '" & fin & "'"
        Try
            ' The DataTable returned here is the only data the report receives, through
            ' SetDataSource below.
            dst = NGFichas.EjecutarSelect(Sql, NEGGeneral.General.tipoAcceso.Tabla)

            ' A path starting with \\ is used as a network path as it stands; any other is joined
            ' to the application folder. With the current value and an application in C:\App, that
            ' gives C:\App\RECURSOS\RPT\EtiquetaAlbevikConCajas.rpt.
            If Strings.Left(rutaArchivoRpt, 2) = "\\" Then
                miReport.reportDocument1.FileName = rutaArchivoRpt & nombreArchivoRpt
            Else
                miReport.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString & rutaArchivoRpt & nombreArchivoRpt
            End If

            ' FileName has already loaded the report file, and the rows are bound to that loaded
            ' document.
            miReport.reportDocument1.SetDataSource(dst)

            miReport.CrystalReportViewer1.ReportSource = miReport.reportDocument1
            miReport.CrystalReportViewer1.Visible = True

            ' Sharing the MDI parent opens the viewer in the same main window as this form.
            miReport.MdiParent = Me.MdiParent
            miReport.Dock = DockStyle.Fill
            miReport.Show()
        Catch ex As Exception
            ' On any failure the message is shown and the report form and its document are
            ' disposed without being displayed. Nothing is rethrown.
            MessageBox.Show(ex.Message, "Imprimir informe", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            miReport.reportDocument1.Dispose()
            miReport.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Passes the positions that the grid buttons last stored. For example, a start of 6:3 and an
    ''' end of 7:3 send 18 and 21. The values go on exactly as stored.
    ''' </summary>
    Private Sub BtnGenEti_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnGenEti.Click

        Dim PosEdi As Integer = Me.PosEti
        Dim PosFin As Integer = Me.PosFinEti

        Me.imprimirEtiquetas(PosEdi, PosFin)
    End Sub

#End If
#End Region
#If False Then ' older copies of comprobarIdioma and cmbmattalcol_4_SelectedIndexChanged of Material_F_General.ImpresionEtiquetas.vb, which is built

#Region "Identioma español"
    'Comprueba el idioma español antes de actualizar
    Private Sub comprobarIdioma()
        ' Makes sure a tipIdioma row for ESPAÑOL exists and that this material has a matIdioma row
        ' for it. NombreMaterial comes from txtmatidioma_3 when a row is inserted, and from text_1
        ' when an existing row is updated.
        Try
            Dim dtblIdioma As DataTable = NGSQL.EjecutarSelect("SELECT IdTipIdioma FROM tipIdioma WHERE desTipIdioma='ESPAÑOL'", NEGGeneralAdvGrid.Grid.tipoAcceso.Tabla)
            If dtblIdioma.Rows.Count < 1 Then
                'Inserta un nuevo tipo de idioma español
                dtblIdioma = NGSQL.EjecutarSelect("SELECT idTipIdioma FROM TipIdioma ORDER BY idTipIdioma DESC", NEGGeneralAdvGrid.Grid.tipoAcceso.Tabla)
                Dim ItNuevoCod As Integer
                ' The new code is the highest existing code plus one, so codes 1 to 4 give 5. An
                ' empty tipIdioma table has no Rows(0), and the resulting exception goes to the
                ' Catch.
                ItNuevoCod = CInt(dtblIdioma.Rows(0).Item(0)) + 1
                NGSQL.EjecutarSQL("INSERT INTO tipIdioma (idTipIdioma, desTipIdioma) VALUES(" & ItNuevoCod & ", 'ESPAÑOL')", NEGGeneralAdvGrid.Grid.tipoAcceso.Tabla)

                'Buscamos si tiene ya asociado algun idioma
                dtblIdioma = NGSQL.EjecutarSelect("SELECT idmatIdioma FROM matIdioma WHERE idtipIdioma=" & ItNuevoCod & " AND idmaterial=" & idTabla, NEGGeneralAdvGrid.Grid.tipoAcceso.Tabla)
                If dtblIdioma.Rows.Count < 1 Then
                    ' Replace doubles single quotes so the name stays inside its SQL literal; D'Or
                    ' becomes 'D''Or'. The new row is given idMatIdioma 0.
                    NGSQL.EjecutarSQL("INSERT INTO matIdioma (idMatIdioma, idMaterial, idTipIdioma, NombreMaterial) VALUES(" & 0 & ", " & idTabla & ", " & ItNuevoCod & ", '" & Replace(Me.txtmatidioma_3.Text, "'", "''") & "')", NEGGeneralAdvGrid.Grid.tipoAcceso.Tabla)
                Else
                    'Si tiene idioma, lo actualizamos
                    If Me.txtmatidioma_3.Text = "" Then
                        Dim CodIdio As Integer
                        CodIdio = CInt(dtblIdioma.Rows(0).Item(0))
                        ' An existing row is overwritten from text_1 only when txtmatidioma_3 is
                        ' empty. If txtmatidioma_3 has text, the stored name is left unchanged.
                        NGSQL.EjecutarSQL("UPDATE matIdioma SET NombreMaterial='" & Replace(Me.text_1.Text, "'", "''") & "' WHERE idMatIdioma=" & CodIdio, NEGGeneralAdvGrid.Grid.tipoAcceso.Tabla)
                    End If
                End If

            Else
                'Tiene un registro para el tipo de idioma espaniol, comprueba si esta asociado a este material
                dtblIdioma = NGSQL.EjecutarSelect("SELECT IdTipIdioma FROM tipIdioma WHERE desTipIdioma='ESPAÑOL'", NEGGeneralAdvGrid.Grid.tipoAcceso.Tabla)
                Dim CodIdioma As Integer
                CodIdioma = CInt(dtblIdioma.Rows(0).Item(0))
                dtblIdioma = NGSQL.EjecutarSelect("SELECT idmatIdioma FROM matIdioma WHERE idtipIdioma=" & CodIdioma & " AND idmaterial=" & idTabla, NEGGeneralAdvGrid.Grid.tipoAcceso.Tabla)
                If dtblIdioma.Rows.Count < 1 Then
                    'No esta asociado a ese idioma, comprueba si hay algun idioma
                    Dim dtblgs As DataTable = NGSQL.EjecutarSelect("SELECT idMatidioma FROM MatIdioma ORDER BY idMatIdioma DESC", NEGGeneralAdvGrid.Grid.tipoAcceso.Tabla)
                    Dim nuevoid As Integer
                    ' Same highest-plus-one rule, this time over all matIdioma rows: if the
                    ' largest idMatIdioma is 120, the new row gets 121. With no rows at all,
                    ' Rows(0) throws into the Catch.
                    nuevoid = CInt(dtblgs.Rows(0).Item(0)) + 1
                    ' The insert uses the text typed in txtmatidioma_3 as the name, with quotes
                    ' doubled as in the first branch.
                    NGSQL.EjecutarSQL("INSERT INTO matIdioma (idMatIdioma, idMaterial, idTipIdioma, NombreMaterial) VALUES(" & nuevoid & ", " & idTabla & ", " & CodIdioma & ", '" & Replace(Me.txtmatidioma_3.Text, "'", "''") & "')", NEGGeneralAdvGrid.Grid.tipoAcceso.Tabla)
                Else
                    'Si esta asociado, lo actualizamos
                    If Me.txtmatidioma_3.Text = "" Then
                        Dim CodIdio As Integer
                        CodIdio = CInt(dtblIdioma.Rows(0).Item(0))
                        ' Same rule as the first branch: the name is updated from text_1 only when
                        ' txtmatidioma_3 is blank.
                        NGSQL.EjecutarSQL("UPDATE matIdioma SET NombreMaterial='" & Replace(Me.text_1.Text, "'", "''") & "' WHERE idMatIdioma=" & CodIdio, NEGGeneralAdvGrid.Grid.tipoAcceso.Tabla)
                    End If
                End If

            End If
        Catch ex As Exception
            ' Errors are shown and then swallowed, so the caller carries on. Statements that
            ' already ran, such as an inserted tipIdioma row, are not undone.
            MessageBox.Show(ex.Message, "comprobarIdioma", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

#End Region


    ''' <summary>
    ''' When the first column of the selected item is positive, columns 2 to 6 set the five care
    ''' checkboxes. Column 1 is not read, and a value of 0 or less leaves the checkboxes as they
    ''' were.
    ''' </summary>
    Private Sub cmbmattalcol_4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbmattalcol_4.SelectedIndexChanged
        Try
            ' SelectedItem is indexed by column position. With nothing selected the indexing
            ' fails, and the Catch shows the message.
            If Me.cmbmattalcol_4.SelectedItem()(0) > 0 Then
                ' Each column value is assigned straight to Checked, so it must convert to
                ' Boolean. A value that does not convert ends in the Catch, and checkboxes set
                ' before it keep their new state.
                Me.ChkLavar30.Checked = Me.cmbmattalcol_4.SelectedItem()(2)
                Me.ChkNoLejia.Checked = Me.cmbmattalcol_4.SelectedItem()(3)
                Me.ChkNoLavarSeco.Checked = Me.cmbmattalcol_4.SelectedItem()(4)
                Me.ChkNoPlanchar.Checked = Me.cmbmattalcol_4.SelectedItem()(5)
                Me.ChkPlancharCalorSuave.Checked = Me.cmbmattalcol_4.SelectedItem()(6)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cmbmattalcol_4_SelectedIndexChanged", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
#End If
End Class
