''' <summary>
''' Lets the user mark lines that reference a material, delete them from the database, and then
''' decide what happens to each affected material. The constructor copies the caller's rows into
''' DTgc and binds it to GC, and the button and click handlers set or toggle the SELECCION cell
''' through GV. TBtnEliminar_Click runs CC_EliminarLineas, which deletes the marked lines and then,
''' for each material, reloads DTgc from Dt_UnionSQL. It then uses CC_Material and the union to
''' choose between a message and the delete-or-change-state dialog. Most loops share the field nFila
''' as their counter, and DTgc is swapped for a new table rather than edited in place.
''' </summary>
Public Class FrmEliminarMaterial
    Private Msgbox_Personal As PREMessagePersonal.FrmMessagePersonal
    ''' <summary>
    ''' Runs every statement and query of the form against SQL Server through EjecutarSQL and
    ''' EjecutarSelect.
    ''' </summary>
    Private NGSQL As New NEGGeneralAdvGrid.SQL
    Private DTgc As New Data.DataTable
    Private TablaProcedencia As String
    Private Material As String
    ''' <summary>
    ''' Shared loop counter: after any loop that uses it, it holds that loop's final count, and it
    ''' is read as 0 only at construction.
    ''' </summary>
    Private nFila As Integer
    ''' <summary>
    ''' Material id of the last marked row handled in CC_EliminarLineas, reset to 0 before each
    ''' second pass.
    ''' </summary>
    Private idMaterial As Integer
    Private idMaterialCargado As Integer

    ''' <summary>
    ''' The caller's table must carry the columns SELECCION, TABLALINEA, IDLINEA, IDMATERIAL and
    ''' DESLINEA, since the handlers read them by name.
    ''' </summary>
    Public Sub New(ByVal DTdatos As Data.DataTable)
        ' El llamado al Diseñador de Windows Forms es obligatorio para cada formulario.
        InitializeComponent()
        If nFila = 0 Then
            ' With nFila still at its initial 0, DTgc takes the schema of DTdatos without rows, so
            ' ImportRow below finds matching columns.
            DTgc = DTdatos.Clone
        End If

        If DTdatos.Rows.Count > 0 Then
            For nFila = 0 To DTdatos.Rows.Count - 1
                DTgc.ImportRow(DTdatos.Rows(nFila))
            Next
        End If
        GC.DataSource = DTgc
    End Sub


    Private Sub TBtnCerrarYAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnCerrar.Click, TBtnAceptar.Click
        ' Both buttons only close the form; the deletions have already been written in
        ' TBtnEliminar_Click.
        Me.Close()
    End Sub

    Private Sub TBtnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnEliminar.Click
        Try
            CC_EliminarLineas()
            ' Rebinding after clearing the columns makes GC show the DTgc that CC_EliminarLineas
            ' left: the lines still stored for the last marked row's material, or the unchanged
            ' table if no row was marked.
            GV.Columns.Clear()
            GC.DataSource = DTgc
            ' Leaves every shown row unmarked, so another click of TBtnEliminar deletes nothing
            ' until rows are marked again.
            For nFila = 0 To GV.RowCount - 1
                GV.SetRowCellValue(nFila, "SELECCION", False)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnEliminar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub TBtnMarcarTodas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnMarcarTodas.Click
        Try
            For nFila = 0 To GV.RowCount - 1
                GV.SetRowCellValue(nFila, "SELECCION", True)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnMarcarTodas_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub TBtnDesmarcarTodas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnDesmarcarTodas.Click
        Try
            For nFila = 0 To GV.RowCount - 1
                GV.SetRowCellValue(nFila, "SELECCION", False)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnDesmarcarTodas_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub TBtnrefrescar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnrefrescar.Click

        Try

            ' Only rebinds to the current DTgc without querying the database, so it shows whatever
            ' CC_EliminarLineas last loaded.
            GC.DataSource = DTgc


        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnrefrescar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub GC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GC.Click
        Try
            With GV
                ' A negative FocusedRowHandle is skipped, so only a row with handle 0 or above is
                ' toggled.
                If .FocusedRowHandle >= 0 Then
                    If (.GetRowCellValue(GV.FocusedRowHandle, "SELECCION") = True) Then
                        .SetRowCellValue((GV.FocusedRowHandle), ("SELECCION"), False)
                    Else
                        .SetRowCellValue((GV.FocusedRowHandle), ("SELECCION"), True)
                    End If

                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "GC_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub CC_EliminarLineas()

        Try
            With GV
                'elimino toda las lineas 
                For nFila = 0 To .RowCount - 1
                    If .GetRowCellValue(nFila, "SELECCION") = True Then
                        ' Table and key column come from the row: TABLALINEA 'PRELINEA' with
                        ' IDLINEA 15 gives DELETE FROM PRELINEA WHERE (IDPRELINEA=15), matching
                        ' the aliases Dt_UnionSQL builds for its seven tables.
                        NGSQL.EjecutarSQL(" DELETE FROM " & .GetRowCellValue(nFila, "TABLALINEA") & " WHERE (ID" & .GetRowCellValue(nFila, "TABLALINEA") & "=" & .GetRowCellValue(nFila, "IDLINEA") & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.SQLServer)
                    End If
                Next

                ' All deletions finish before this second pass, so the checks below see the
                ' database without the marked lines, while the rows read through GV still come
                ' from the table bound before the pass.
                idMaterial = 0
                For nFila = 0 To .RowCount - 1
                    If .GetRowCellValue(nFila, "SELECCION") = True Then
                        ' This branch runs for each marked row whose IDMATERIAL differs from the
                        ' previous marked row's.
                        If idMaterial <> GV.GetRowCellValue(nFila, "IDMATERIAL") Then
                            idMaterial = GV.GetRowCellValue(nFila, "IDMATERIAL")
                            TablaProcedencia = GV.GetRowCellValue(nFila, "TABLALINEA")
                            Material = GV.GetRowCellValue(nFila, "DESLINEA")
                            ' Replaces DTgc with the lines still stored for this material.
                            RefrescarDTgc(idMaterial)
                            ' True when the row's own table still holds a line for the material,
                            ' e.g. one PEDVENTALINEA line was marked but another for the same
                            ' material was not; then only a message is shown.
                            If CC_Material(idMaterial, TablaProcedencia) Then
                                MessageBox.Show("El Material " & GV.GetRowCellValue(nFila, "DESLINEA") & " no se puede eliminar ya que todavía posee información relacinada.", "Comprobar Material", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            ElseIf CC_Material(idMaterial, TablaProcedencia) = False Then
                                'comprobar union
                                Dim DtUnion As Data.DataTable = Dt_UnionSQL(idMaterial)
                                ' CC_Material looks only at the row's own table, whereas the union
                                ' covers all seven, so a line of the material left in another
                                ' table keeps the dialog from opening.
                                If DtUnion.Columns.Count > 0 AndAlso DtUnion.Rows.Count < 1 Then
                                    ' Reached only when none of the seven line tables returns a
                                    ' row for the material. A failed query returns a table with
                                    ' no columns and does not end up here.
                                    Msgbox_Personal = New PREMessagePersonal.FrmMessagePersonal(("Material " & Material), True, _
                                                                                      "Por Favor,define que es lo que realmente quiere hacer con el Material " & Material & " : ", _
                                                                                      "Eliminar Material", _
                                                                                      "Cambiar Estado Material", _
                                                                                      "Aceptar", _
                                                                                      "Cancelar")
                                    ' ShowDialog blocks until the user closes the dialog, so
                                    ' ValorCheck1 and ValorCheck2 are read after the choice is
                                    ' made.
                                    Msgbox_Personal.ShowDialog()


                                    ' ValorCheck1 is tested first, so if both are set the material
                                    ' is deleted and its state is not changed; with neither set
                                    ' nothing is written.
                                    If Msgbox_Personal.ValorCheck1 = True Then
                                        'eliminar material
                                        NGSQL.EjecutarSQL(" DELETE FROM MATERIAL  WHERE (IDMATERIAL=" & idMaterial & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.SQLServer)
                                    ElseIf Msgbox_Personal.ValorCheck2 = True Then
                                        'Cambiar Estado Material
                                        NGSQL.EjecutarSQL(" UPDATE MATERIAL SET IDTIPESTADOMATERIAL = 3 WHERE (IDMATERIAL=" & idMaterial & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.SQLServer)
                                    Else
                                        Msgbox_Personal.Close()
                                    End If
                                    Msgbox_Personal.Dispose()
                                End If
                            End If
                        Else
                            ' A further marked row of the same material reloads DTgc for it again
                            ' without repeating the checks or the dialog.
                            RefrescarDTgc(idMaterial)
                        End If

                    End If
                Next
            End With
        Catch ex As Exception
            ' Any exception ends the pass at that row and is only shown; statements already run in
            ' earlier iterations are not undone here.
            MessageBox.Show(ex.Message, "CC_EliminarLineas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when the query finds at least one row of TablaHija with this IDMATERIAL; a
    ''' failed query also returns False, sending CC_EliminarLineas on to the union check.
    ''' </summary>
    Private Function CC_Material(ByVal idMaterial As Integer, ByVal TablaHija As String) As Boolean
        Dim Dt As New Data.DataTable
        Try
            Dt = NGSQL.EjecutarSelect(" SELECT *  FROM " & TablaHija & " WHERE (IDMATERIAL = " & idMaterial & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.SQLServer)
            If Dt.Rows.Count > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' DTgc is replaced by a new table, so the table the grid is bound to stays readable. The
    ''' loop below declares its own local nFila.
    ''' </summary>
    Private Sub RefrescarDTgc(ByVal id As Integer)
        Dim DT As New Data.DataTable
        Try
            DTgc = New Data.DataTable
            DT = Dt_UnionSQL(id)
            ' Always true right after the new table is created, so DTgc takes DT's columns; if
            ' Dt_UnionSQL failed, DT has no columns and DTgc stays empty.
            If DTgc.Columns.Count = 0 Then
                DTgc = DT.Clone
            End If
            For nFila As Integer = 0 To DT.Rows.Count - 1
                DTgc.ImportRow(DT.Rows(nFila))
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarAdvancedGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub

    Private Function Dt_UnionSQL(ByVal id As Integer) As Data.DataTable
        Dim DT As New Data.DataTable
        Try
            ' Each of the seven SELECTs returns the material's lines from one line table joined to
            ' its header. SELECCION comes back unmarked, the line key is renamed IDLINEA, and the
            ' table name appears as TABLALINEA for the DELETE in CC_EliminarLineas. The LEFT OUTER
            ' JOIN keeps lines with no matching header, leaving NUMOFICIAL and the date null.
            ' Column names come from the first SELECT, so the purchase order lines' FECHAPEDIDO
            ' appears as FECHA.
            DT = NGSQL.EjecutarSelect("SELECT   	CAST (0 AS BIT) AS SELECCION,IDMATERIAL,DESLINEA,IDPRELINEA AS IDLINEA,NUMOFICIAL,'PRELINEA' AS TABLALINEA,FECHA FROM          	PRELINEA LEFT OUTER JOIN  	PRESUPUESTO ON PRELINEA.IDPRESUPUESTO = PRESUPUESTO.IDPRESUPUESTO WHERE  	IDMATERIAL=" & id & "  UNION  SELECT   	CAST (0 AS BIT) AS SELECCION,IDMATERIAL,DESLINEA,IDPEDVENTALINEA AS 'IDLINEA',NUMOFICIAL,'PEDVENTALINEA' AS TABLALINEA,FECHA FROM          	PEDVENTALINEA LEFT OUTER JOIN  	PEDVENTA ON PEDVENTALINEA.IDPEDVENTA = PEDVENTA.IDPEDVENTA WHERE  	IDMATERIAL=" & id & "  UNION  SELECT     	CAST (0 AS BIT) AS SELECCION, IDMATERIAL,DESLINEA,IDFAVENTALIN AS IDLINEA,NUMOFICIAL,'FAVENTALIN' AS TABLALINEA,FECHA FROM          	FAVENTALIN LEFT OUTER JOIN  	FAVENTA ON FAVENTALIN.IDFAVENTA=FAVENTA.IDFAVENTA WHERE  	IDMATERIAL=" & id & "  UNION  SELECT     	CAST (0 AS BIT) AS SELECCION, IDMATERIAL,DESLINEA,IDALVENTALIN AS IDLINEA,NUMOFICIAL,'ALVENTALIN' AS TABLALINEA,FECHA FROM          	ALVENTALIN LEFT OUTER JOIN  	ALVENTA ON ALVENTALIN.IDALVENTA=ALVENTA.IDALVENTA WHERE  	IDMATERIAL=" & id & " UNION SELECT   	CAST (0 AS BIT) AS SELECCION,  IDMATERIAL,DESLINEA,IDPEDCOMPRALINEA AS IDLINEA,NUMOFICIAL,'PEDCOMPRALINEA' AS TABLALINEA,FECHAPEDIDO FROM          	PEDCOMPRALINEA LEFT OUTER JOIN  	PEDCOMPRA ON PEDCOMPRALINEA.IDPEDCOMPRA = PEDCOMPRA.IDPEDCOMPRA WHERE  	IDMATERIAL=" & id & "  UNION  SELECT     	CAST (0 AS BIT) AS SELECCION,  IDMATERIAL,DESLINEA,IDFACOMPRALIN AS IDLINEA,NUMOFICIAL,'FACOMPRALIN' AS TABLALINEA,FECHA FROM          	FACOMPRALIN LEFT OUTER JOIN  	FACOMPRA ON FACOMPRALIN.IDFACOMPRA=FACOMPRA.IDFACOMPRA WHERE  	IDMATERIAL=" & id & "  UNION  SELECT     	CAST (0 AS BIT) AS SELECCION, IDMATERIAL,DESLINEA,IDALCOMPRALIN AS IDLINEA,NUMOFICIAL,'ALCOMPRALIN' AS TABLALINEA,FECHA FROM          	ALCOMPRALIN LEFT OUTER JOIN  	ALCOMPRACAB ON ALCOMPRALIN.IDALCOMPRACAB=ALCOMPRACAB.IDALCOMPRACAB WHERE  	IDMATERIAL=" & id & " ", NEGGeneralAdvGrid.Grid.tipoAcceso.SQLServer)
            Return DT
        Catch ex As Exception
            Return DT
        End Try
    End Function

    Private Sub FrmEliminarMaterial_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If (e.KeyCode = Keys.F1) Then
            ' F1 opens the help file at a relative path on a fixed topic id.
            System.Windows.Forms.Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", Windows.Forms.HelpNavigator.TopicId, "2361")
        End If
    End Sub

End Class
