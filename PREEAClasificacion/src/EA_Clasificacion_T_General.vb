' Builds a standings screen on a shared grid form. The user first picks a competition in a search
' dialog, which fills the matchday combo for that competition. "Mostrar información" then builds a
' stored-procedure call from the listing type, competition and matchday, and refreshes the grid
' with it. Search buttons in the grid cells assign a field, two referees and a timekeeper to the
' focused match row, writing each choice to the grid and to the database through ngPartido.
' Printing the standings report reuses idCompeticion and idJornada, so it reflects the last
' competition chosen and the last matchday displayed.
Imports NEGGeneralAdvGrid
Imports PREHerramientaBuscarAG
Imports PREHerramientaBuscarAG.frmBuscar

Public Class EA_Clasificacion_T_General
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid

    Private SQL As String = ""
    ''' <summary>
    ''' Runs the plain SELECT queries that feed the combos, the matchday list and the report
    ''' configuration lookup.
    ''' </summary>
    Private ngSQL As New NEGGeneralAdvGrid.SQL
    ''' <summary>
    ''' Persists each field, referee and timekeeper assignment for a match, keyed by the row's
    ''' idComPartido.
    ''' </summary>
    Private ngPartido As New NEGPartido
    Private idTemporada As Integer = -1
    ''' <summary>
    ''' Set only by the competition search; used by the matchday query, the grid procedure and the
    ''' standings report.
    ''' </summary>
    Private idCompeticion As Integer
    ''' <summary>
    ''' Set only when the grid is loaded, so the printed report follows the matchday last shown
    ''' rather than the one currently selected in the combo.
    ''' </summary>
    Private idJornada As Integer
    Private idPartido As Integer
    Private idEquipo1 As Integer
    Private idEquipo2 As Integer
    Private idCampo As Integer

    Private Equipo1 As String
    Private Equipo2 As String
    ''' <summary>
    ''' Gates the field search in ButtonEdit_ButtonClick; the code shown only ever sets it to True.
    ''' </summary>
    Private asignarCampos As Boolean = True


    Private ButtonEdit As New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    ''' <summary>
    ''' The WithEvents editors raise Click events that the referee and timekeeper handlers below
    ''' pick up.
    ''' </summary>
    Private WithEvents ButtonEditArbitro1 As New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Private WithEvents ButtonEditArbitro2 As New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Private WithEvents ButtonEditCrono As New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Private WithEvents ButtonEditHora As New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit

    ''' <summary>
    ''' The grid is made editable so its button cells can be pressed, and the listing-type combo is
    ''' filled once when the form loads.
    ''' </summary>
    Private Sub EA_ActualizarContrato_T_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            tipoPantalla = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.enumTipoPantalla.Procesar
            Me.GV.OptionsBehavior.Editable = True


            cargarCombos(cbTipListado)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EA_ActualizarContrato_T_General_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    ''' <summary>
    ''' btnMostrarInformacion_Click sets NombreProc just before calling this, so the refresh runs
    ''' with the current selection; columns are then sized to the loaded content.
    ''' </summary>
    Private Sub cargarGrid()
        Try
            Me.ControlAlmacen = False
            Me.tipoPantalla = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.enumTipoPantalla.Procesar
            RefrescarGrid()
            Me.tipoPantalla = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.enumTipoPantalla.Procesar
            Me.GV.BestFitColumns()

            If GV.RowCount = 0 Then
                Exit Sub
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Overrides Sub EjecutarProceso(ByVal Caso As String)
        MyBase.EjecutarProceso(Caso)

        Try

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EjecutarProceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Member names and the table are all derived from the combo's entity name: for an entity
    ''' "Liga" the combo shows DesLiga, stores idLiga and reads SELECT * FROM Liga, so the table
    ''' must have both columns.
    ''' </summary>
    Private Sub cargarCombos(ByVal combo As CLPComboBox.ComboBoxEx)
        Try
            combo.DisplayMember = "Des" + combo.CbBuscarEntidad
            combo.ValueMember = "id" + combo.CbBuscarEntidad

            combo.DataSource = ngSQL.EjecutarSelect("SELECT * FROM " + combo.CbBuscarEntidad, Grid.tipoAcceso.normal)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarCombos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The search dialog returns the id in column 0 and the name in column 1; closing it without a
    ''' choice leaves the current competition and matchdays untouched.
    ''' </summary>
    Private Sub BtnBuscarCompeticion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarCompeticion.Click
        Dim fBuscarCompeticion As New frmBuscar(TipoCarga.TipoProcedimientoGenerico, "PBuscar_Competicion -1, -1", "Buscar competición", "")
        fBuscarCompeticion.ShowDialog()

        If Not fBuscarCompeticion.FilaADevolver Is Nothing Then
            If fBuscarCompeticion.FilaADevolver(0).ToString <> "" Then
                idCompeticion = fBuscarCompeticion.FilaADevolver(0)
                txtCompeticion.Text = fBuscarCompeticion.FilaADevolver(1).ToString
                ' Changing competition reloads the matchday list so the combo only offers
                ' matchdays of the new competition.
                Me.cargarJornadas()

            End If


        End If
        fBuscarCompeticion.Dispose()
    End Sub
    ''' <summary>
    ''' NumJornada serves as both text and value, because the matchday number itself is passed on to
    ''' the grid procedure.
    ''' </summary>
    Private Sub cargarJornadas()
        Try
            cbJornada.DisplayMember = "NumJornada"
            cbJornada.ValueMember = "NumJornada"

            cbJornada.DataSource = ngSQL.EjecutarSelect("SELECT NumJornada  FROM ComJornada WHERE IDCOMPETICION=" & idCompeticion, Grid.tipoAcceso.normal)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarJornadas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub btnCargarJornada_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Hora and Fecha are checked first because guardarCampo saves both with the field; the search
    ''' result gives the id in column 0 and the name in column 2.
    ''' </summary>
    Public Overrides Sub ButtonEdit_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        If GV.GetRowCellValue(GV.FocusedRowHandle, "Hora").ToString = "" Then
            MessageBox.Show("El campo hora no puede esta vacío", "Comprobar datos", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        If GV.GetRowCellValue(GV.FocusedRowHandle, "Fecha").ToString = "" Then
            MessageBox.Show("El campo fecha no puede esta vacío", "Comprobar datos", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Try
            If asignarCampos Then
                Dim fBuscarCampo As New frmBuscar(TipoCarga.TipoProcedimientoGenerico, "PBuscar_Campo -1, -1", "Buscar campo", "")
                fBuscarCampo.ShowDialog()

                If Not fBuscarCampo.FilaADevolver Is Nothing Then
                    If fBuscarCampo.FilaADevolver(0).ToString <> "" Then

                        GV.SetRowCellValue(GV.FocusedRowHandle, "idCampo", CInt(fBuscarCampo.FilaADevolver(0)))
                        GV.SetRowCellValue(GV.FocusedRowHandle, "Campo", fBuscarCampo.FilaADevolver(2).ToString)


                        ' Time goes out as a short time ("{0:t}", e.g. 17:30 becomes "17:30") and
                        ' the date as a short date ("{0:d}"), both formatted with the current
                        ' culture; the grid is updated before the database write.
                        ngPartido.guardarCampo(CInt(GV.GetRowCellValue(GV.FocusedRowHandle, "idComPartido")), CInt(fBuscarCampo.FilaADevolver(0)), String.Format("{0:t}", CDate(GV.GetRowCellValue(GV.FocusedRowHandle, "Hora"))), String.Format("{0:d}", GV.GetRowCellValue(GV.FocusedRowHandle, "Fecha")))


                    End If


                End If
                fBuscarCampo.Dispose()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ButtonEdit_ButtonClick", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Turns the first button of the editor into a find glyph and hides its text box, so the cell
    ''' works only as a button; the column is pinned to 50 pixels and shows the button on every row.
    ''' </summary>
    Sub crearBotonEspecial(ByVal boton As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit, ByVal pnombreColumna As String)
        Try
            boton.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
            boton.Buttons(0).ToolTip = "Seleccionar el arbitro"
            boton.Buttons(0).Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph
            boton.Buttons(0).Image = My.Resources.Resources.find
            boton.Buttons(0).ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
            boton.Buttons(0).Appearance.BackColor = System.Drawing.Color.Transparent
            boton.Buttons(0).Appearance.BorderColor = System.Drawing.Color.Transparent
            boton.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
            boton.Buttons(0).Caption = "Buscar"


            Me.GV.Columns(pnombreColumna).ColumnEdit = boton
            Me.GV.Columns(pnombreColumna).ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
            Me.GV.Columns(pnombreColumna).Width = 50
            Me.GV.Columns(pnombreColumna).OptionsColumn.AllowSize = False

        Catch ex As Exception
            MessageBox.Show(ex.Message, "crearBotonEspecial", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Referee 1 is written to the focused row (id from column 0, name from column 2) and saved for
    ''' that match with guardarArbitro1; cancelling the dialog changes nothing.
    ''' </summary>
    Private Sub ButtonEditArbitro1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonEditArbitro1.Click
        Dim fBuscarArbitro1 As New frmBuscar(TipoCarga.TipoProcedimientoGenerico, "PBuscar_Arbitro -1, -1", "Buscar arbitro", "")
        fBuscarArbitro1.ShowDialog()

        If Not fBuscarArbitro1.FilaADevolver Is Nothing Then
            If fBuscarArbitro1.FilaADevolver(0).ToString <> "" Then
                GV.SetRowCellValue(GV.FocusedRowHandle, "idArbitro1", CInt(fBuscarArbitro1.FilaADevolver(0)))
                GV.SetRowCellValue(GV.FocusedRowHandle, "Arbitro1", fBuscarArbitro1.FilaADevolver(2).ToString)
                ngPartido.guardarArbitro1(CInt(GV.GetRowCellValue(GV.FocusedRowHandle, "idComPartido")), CInt(fBuscarArbitro1.FilaADevolver(0)))
            End If


        End If
        fBuscarArbitro1.Dispose()
    End Sub
    ''' <summary>
    ''' Same flow as referee 1, writing idArbitro2/Arbitro2 and saving with guardarArbitro2.
    ''' </summary>
    Private Sub ButtonEditArbitro2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonEditArbitro2.Click
        Dim fBuscarArbitro2 As New frmBuscar(TipoCarga.TipoProcedimientoGenerico, "PBuscar_Arbitro -1, -1", "Buscar arbitro", "")


        fBuscarArbitro2.ShowDialog()

        If Not fBuscarArbitro2.FilaADevolver Is Nothing Then
            If fBuscarArbitro2.FilaADevolver(0).ToString <> "" Then
                GV.SetRowCellValue(GV.FocusedRowHandle, "idArbitro2", CInt(fBuscarArbitro2.FilaADevolver(0)))
                GV.SetRowCellValue(GV.FocusedRowHandle, "Arbitro2", fBuscarArbitro2.FilaADevolver(2).ToString)
                ngPartido.guardarArbitro2(CInt(GV.GetRowCellValue(GV.FocusedRowHandle, "idComPartido")), CInt(fBuscarArbitro2.FilaADevolver(0)))
            End If


        End If
        fBuscarArbitro2.Dispose()

    End Sub
    ''' <summary>
    ''' Uses the same referee search procedure, then fills idCrono/Crono and saves with
    ''' guardarCrono.
    ''' </summary>
    Private Sub ButtonEditCrono_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonEditCrono.Click
        Dim fBuscarCrono As New frmBuscar(TipoCarga.TipoProcedimientoGenerico, "PBuscar_Arbitro -1, -1", "Buscar arbitro", "")


        fBuscarCrono.ShowDialog()

        If Not fBuscarCrono.FilaADevolver Is Nothing Then
            If fBuscarCrono.FilaADevolver(0).ToString <> "" Then
                GV.SetRowCellValue(GV.FocusedRowHandle, "idCrono", CInt(fBuscarCrono.FilaADevolver(0)))
                GV.SetRowCellValue(GV.FocusedRowHandle, "Crono", fBuscarCrono.FilaADevolver(2).ToString)
                ngPartido.guardarCrono(CInt(GV.GetRowCellValue(GV.FocusedRowHandle, "idComPartido")), CInt(fBuscarCrono.FilaADevolver(0)))
            End If


        End If
        fBuscarCrono.Dispose()

    End Sub
    ''' <summary>
    ''' Full-screen and large-top layouts both count as "shown", so either collapses to Pequeño; any
    ''' other layout expands to PantallaCompleta.
    ''' </summary>
    Private Sub btnOcultarPestaña_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOcultarPestaña.Click
        Try
            If CbAjustarSplitTabPage = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.TipoEspacio.PantallaCompleta Or _
               CbAjustarSplitTabPage = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.TipoEspacio.GrandeArriba Then

                CbAjustarSplitTabPage = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.TipoEspacio.Pequeño
                btnOcultarPestaña.Text = "Mostrar pestaña"
            Else
                CbAjustarSplitTabPage = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.TipoEspacio.PantallaCompleta
                btnOcultarPestaña.Text = "Ocultar pestaña"
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnOcultarPestaña_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub btnMostrarInformacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMostrarInformacion.Click
        If txtCompeticion.Text = "" Then
            MessageBox.Show("No ha seleccionado una competición", "Comprobar datos", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        If cbJornada.Text = "" OrElse Not IsNumeric(cbJornada.Text) Then
            MessageBox.Show("No ha seleccionado una jornada", "Comprobar datos", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' The procedure receives the listing type, then the competition, then the matchday, in
        ' that order. The numeric check above keeps the matchday text from being pasted into the
        ' call as anything but a number.
        ' The standings print (Clasificacion_RPT) reads the matchday shown.
        idJornada = CInt(cbJornada.Text)
        NombreProc = "PEA_EA_Clasificacion_T_General " & cbTipListado.SelectedValue & "," & idCompeticion & ", " & cbJornada.Text
        ' Re-enables field assignment each time a new listing is loaded.
        asignarCampos = True
        cargarGrid()

    End Sub
    ''' <summary>
    ''' The clicked menu item's Name is both the report file name and its CFGINFORME internal name,
    ''' and its Tag holds the folder the file is read from.
    ''' </summary>
    Public Sub CmBtnImprimir_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CmBtnImprimir.ItemClicked
        Dim form As New PREFormTablaAdvGrid.frmReport("cob")
        Dim dtDatos As New DataTable
        Dim dtInforme As New DataTable
        Dim nombreInforme As String = e.ClickedItem.Name
        Dim strSQLPrinciapl As String
        Dim rutaInforme As String = e.ClickedItem.Tag.ToString

        form.CrystalReportViewer1.Dock = DockStyle.Fill

        ' Single quotes in the name are doubled so the name stays inside the SQL string literal.
        dtInforme = ngSQL.EjecutarSelect("SELECT * FROM CFGINFORME WHERE NombreInterno='" & nombreInforme.Replace("'", "''") & "'" & " AND idCfgcampo=" & Me.idCfgCampo & "", Grid.tipoAcceso.normal)

        If dtInforme.Rows.Count > 0 Then
            ' Type "1" has no action; only type "2" paired with the standings report name,
            ' compared without case, produces a report.
            Select Case dtInforme.Rows(0).Item("idCfgTipInforme").ToString
                Case "1"
                Case "2"

                    Select Case e.ClickedItem.Name.ToUpper

                        Case "CLASIFICACION.RPT"

                            ' The report gets 0 as its first argument, then the competition and
                            ' the matchday last loaded into the grid.
                            strSQLPrinciapl = "Exec Clasificacion_RPT 0, " & Me.idCompeticion & ", " & Me.idJornada

                            Try
                                dtDatos = ngSQL.EjecutarSelect(strSQLPrinciapl, Grid.tipoAcceso.normal)

                                ' A UNC path (starting with \\) is used as is; any other Tag is
                                ' appended to the application folder. For example, Tag
                                ' "\Informes\" with "Clasificacion.rpt" gives "<app
                                ' folder>\Informes\Clasificacion.rpt", so relative tags must begin
                                ' with a separator.
                                If Strings.Left(rutaInforme, 2) = "\\" Then
                                    form.reportDocument1.FileName = rutaInforme & nombreInforme
                                Else
                                    form.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString & rutaInforme & nombreInforme
                                End If

                                form.reportDocument1.SetDataSource(dtDatos)
                                form.CrystalReportViewer1.ReportSource = form.reportDocument1
                                form.CrystalReportViewer1.Visible = True
                                form.MdiParent = Me.MdiParent
                                form.Dock = DockStyle.Fill
                                form.Show()
                            Catch ex As Exception
                                MessageBox.Show(ex.Message, "Imprimir informe", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            End Try


                    End Select

            End Select


        End If

        ' When no report was shown (unmatched type or name, or an error while loading), the report
        ' document and the form are released here. A shown form keeps them open.
        If Not form.Visible Then
            form.reportDocument1.Close()
            form.reportDocument1.Dispose()
            form.Dispose()
        End If
    End Sub


End Class
