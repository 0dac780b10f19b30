' Code-behind for a person record form. It gives new records an expediente number when saved and
' shows the contact box only for a defined contact type. The print menu either opens the
' psychology report in a Crystal Reports viewer or, for the Anexo options, shows a date panel.
' That panel's Siguiente button then builds an Anexo 8 Excel workbook from a template. The print
' menu must be used before that button, because it stores the report name in nomRPT. The oExcel
' field carries the open Excel instance from the export step to the fill step. A grid of
' aid/referral types is linked to idTablaRel and is reloaded after each insert or delete.
Imports System.Reflection.Missing
Imports NEGFichas.General
Imports NEGGeneral.General
Imports PREFormTablaAdvGrid.frmReport
Imports Microsoft.Office.Interop.Excel
Imports PREFormTablaTipo.frmTabla

Partial Public Class Usuario_F_General
    Inherits PREFormFicha.FormFicha

#Region "DECLARACIONES"

#End Region

    ''' <summary>A new person is given its Nº Expediente (text_3, read-only) when it is saved: the highest number plus one.</summary>
    Protected Overrides Sub GrabarCabecera()
        ' Only a blank number is filled, so re-saving keeps the existing one. ISNULL makes the
        ' first record 1, and the INT cast compares numerically: stored values "9" and "10" give
        ' 11, not "9"+1.
        If text_3.Text = "" Then text_3.Text = NGFicha.EjecutarSelect("SELECT ISNULL(MAX(CAST(NumExpediente AS INT)), 0) + 1 FROM Usuario", tipoAcceso.Usuario).Rows(0)(0).ToString
        ' The number is set before the base save runs, so it is stored with the header.
        MyBase.GrabarCabecera()
    End Sub

    Private Sub cmbusucontacto_2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbusucontacto_2.SelectedIndexChanged
        Try
            ' Column 1 is the contact type description. The contact box is shown, cleared and labelled for a defined
            ' type and hidden for "NO DEFINIDO", as on the client's form.
            If cmbusucontacto_2.SelectedItem(1) <> "NO DEFINIDO" Then
                txtusucontacto_3.Visible = True
                lblEnlazar.Visible = True
                txtusucontacto_3.Text = ""
                lblEnlazar.Text = cmbusucontacto_2.SelectedItem(1)
            Else
                txtusucontacto_3.Visible = False
                lblEnlazar.Visible = False
            End If
        Catch ex As Exception
            ' Errors are shown as information boxes titled with the method name; the event itself
            ' does not fail.
            MessageBox.Show(ex.Message, "cmbusucontacto_2_SelectedIndexChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


#Region "BOTONES IMPRIMIR"

    ''' <summary>
    ''' nomRPT and rutaRPT are form fields: the clicked item's Name is the report name and its Tag
    ''' is the folder, and BtnGBSiguiente_Click reads nomRPT later.
    ''' </summary>
    Public Sub CmTBtnImprimir_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CmTBtnImprimir.ItemClicked
        Try

            nomRPT = e.ClickedItem.Name
            rutaRPT = e.ClickedItem.Tag.ToString

            Dim opcion As String
            opcion = nomRPT.ToString.ToUpper

            Select Case opcion

                Case "ANEXO2", "ANEXO7", "ANEXO8"
                    GBFechasExcel.Visible = True
                    GBFechasExcel.BringToFront()

                Case "FICHAAREAPSICOLOGICA.RPT"
                    Dim dt As System.Data.DataTable = New System.Data.DataTable
                    Dim f As New PREFormTablaAdvGrid.frmReport("cob")
                    ' The current record's idTabla is the procedure's only argument.
                    procedimiento = "Exec PFichaAreaPsicologica " & idTabla
                    dt = NGFicha.EjecutarSelect(procedimiento, tipoAcceso.Usuario)

                    ' A path starting with "\\" is a network share and is used as it stands; any
                    ' other Tag, such as "\Informes\", is appended to the program's folder before
                    ' the report name.
                    If Strings.Left(rutaRPT, 2) = "\\" Then
                        f.reportDocument1.FileName = rutaRPT & nomRPT
                    Else
                        f.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString & rutaRPT & nomRPT
                    End If

                    f.reportDocument1.SetDataSource(dt)
                    f.CrystalReportViewer1.ReportSource = f.reportDocument1
                    f.CrystalReportViewer1.Visible = True
                    ' The viewer opens as a child of the same MDI parent and fills its area.
                    f.MdiParent = MdiParent
                    f.Dock = DockStyle.Fill
                    f.Show()

            End Select


            If nomRPT.ToString.ToUpper = "ANEXO2" Or nomRPT.ToString.ToUpper = "ANEXO7" Or nomRPT.ToString.ToUpper = "ANEXO8" Then
                GBFechasExcel.Visible = True
                GBFechasExcel.BringToFront()
                Exit Sub
            End If

            If nomRPT.ToString.ToUpper = "ANEXO2" Then
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CmTBtnImprimir_ItemClicked", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnGBSiguiente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGBSiguiente.Click
        ' .Date drops the time part, so each bound is midnight of the chosen day.
        Dim FInicio As Date = FechaGBInicio.Value.Date
        Dim Ffin As Date = FechaGBFin.Value.Date

        Dim opcion As String
        opcion = nomRPT.ToString.ToUpper

        Select Case opcion

            Case "ANEXO8"
                exportarExcelAnexo8(FInicio, Ffin)

        End Select
    End Sub

    Private Sub BtnGBCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnGBCancelar.Click
        GBFechasExcel.Visible = False
    End Sub

#End Region


#Region "FUNCIONES ANEXOS"

    Private Sub exportarExcelAnexo8(ByVal FInicio As Date, ByVal FFin As Date)
        Try

            Dim dtAnexo8 As System.Data.DataTable

            dtAnexo8 = ConsultaAnexo8(FInicio, FFin)


            ' An empty table, whether there was no data or an error, creates no workbook.
            If dtAnexo8.Rows.Count > 0 Then

                Dim rutaXLS As String = ""
                Dim nomXLS As String = ""
                Dim rutXLT As String = ""
                Dim rutanomArchivo As String = ""

                ' Both folders sit under the program's startup folder: the template is read from
                ' XLT and the copy is saved to XLS.
                rutXLT = System.Windows.Forms.Application.StartupPath & "\RECURSOS\XLT\"
                rutaXLS = System.Windows.Forms.Application.StartupPath & "\RECURSOS\XLS\"
                nomXLS = rutXLT & "Anexo8.xlt"
                ' The stamp uses "HH", a 24-hour clock, and includes seconds, so exports made at
                ' different times get different names.
                rutanomArchivo = rutaXLS & "Anexo8" & Format(Date.Now, "_dd-MM-yyyy_HHmmss")


                oExcel = New Excel.ApplicationClass
                Try
                    With oExcel
                        ' Adding a workbook from the .xlt template creates a new workbook based on
                        ' it, leaving the template file untouched.
                        .Workbooks.Add(nomXLS)
                        .ActiveWorkbook.SaveAs(rutanomArchivo & ".xls", 1, "", "", False, False, Excel.XlSaveAsAccessMode.xlNoChange)
                    End With
                Catch
                    ' If creating or saving fails, Excel is closed without prompts and the field
                    ' is cleared before rethrowing, so the outer handler reports the error and no
                    ' instance is left open.
                    oExcel.DisplayAlerts = False
                    oExcel.Quit()
                    oExcel = Nothing
                    Throw
                End Try

                rellenarAnexo8(dtAnexo8)
                ' Excel is made visible only after the rows are filled.
                oExcel.Visible = True

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "exportarExcelAnexo8", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The dates are concatenated using the current culture's date format, so Anexo8_RPT must be
    ''' able to parse that text. After an exception this returns an empty table, so the caller
    ''' creates no workbook.
    ''' </summary>
    Private Function ConsultaAnexo8(ByVal FInicio As Date, ByVal FFin As Date)
        Try
            Dim dt As System.Data.DataTable
            dt = NGFicha.EjecutarSelect("exec Anexo8_RPT '" & FInicio & "', '" & FFin & "'", tipoAcceso.Usuario)
            ' A single message covers an empty result; the empty table is still returned so the
            ' caller skips the export.
            If dt.Rows.Count < 1 Then
                MessageBox.Show("No hay datos entre esas 2 fechas", "ERROR DE DATOS", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return dt
            End If

            Return dt
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ConsultaAnexo8", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return New System.Data.DataTable
        End Try
    End Function

    Private Sub rellenarAnexo8(ByVal dtA8 As System.Data.DataTable)
        Try

            ' The workbook saved in exportarExcelAnexo8 is the active one, so the path it was
            ' saved under is opened here.
            objLibroExcel = oExcel.Workbooks.Open(oExcel.ActiveWorkbook.FullName)
            oExcel.Visible = True

            ' RellenarLineas is called once per row, with the columns looked up by name. A result
            ' that lacks one of these columns throws, and the catch below handles it.
            For Each fila As DataRow In dtA8.Rows

                objLibroExcel.RellenarLineas(fila!ApeNom, _
                                             fila!NIE, _
                                             fila!Nacionalidad, _
                                             fila!Fecha, _
                                             fila!Sector, _
                                             fila!Empresa)

            Next

            ' Formatting runs once, after every line has been written.
            objLibroExcel.Formato()

            ' The panel is hidden and both dates reset to today only on success; after an error
            ' the panel stays open with the chosen dates.
            GBFechasExcel.Visible = False
            FechaGBInicio.Value = Today
            FechaGBFin.Value = Today

        Catch ex As Exception
            MessageBox.Show(ex.Message, "rellenarPagina1", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


#End Region



#Region "AYUDAS DERIVACIONES"

    Private Sub BtnAddTipAcogida_Click(sender As Object, e As EventArgs)
        ' The search dialog lists TipAcogida rows. FilaADevolver holds the chosen row, with the id
        ' at index 0 and the description at index 1.
        Dim d As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Tabla, "TipAcogida", "Buscar Ayuda / Derivación", tabla.ToString)
        d.ShowDialog(Me)
        If Not IsNothing(d.FilaADevolver) Then
            TxtTipAcogida_0.Text = d.FilaADevolver(0).ToString
            TxtTipAcogida_1.Text = d.FilaADevolver(1).ToString
        Else
            ' Cancelling the dialog inserts nothing.
            Exit Sub
        End If
        ' The id for the new relation row comes from NGSQL.CalcularIdMaximo on RLUsuAcogida.
        Dim maxID = NGSQL.CalcularIdMaximo("RLUsuAcogida", tipoAcceso.Usuario)

        ' The row links the current record (idTablaRel) to the chosen type. CInt throws if either
        ' value is not numeric.
        NGSQL.EjecutarSelect("INSERT INTO RLUsuAcogida (idRLUsuAcogida, idUsuAcogida, idTipAcogida) VALUES (" & maxID & ", " & CInt(idTablaRel) & ", " & CInt(TxtTipAcogida_0.Text) & ")", tipoAcceso.Usuario)
        cargarSubGrid()
    End Sub

    Private Sub cargarSubGrid()
        Dim dt As New DataTable
        dt = NGSQL.EjecutarSelect("SELECT * FROM RLUsuAcogida LEFT OUTER JOIN TipAcogida ON RLUsuAcogida.idTipAcogida=TipAcogida.idTipAcogida WHERE idUsuAcogida=" & idTablaRel, tipoAcceso.Usuario)
        ' With no rows the grid still gets the empty table, so deleted rows are cleared.
        If dt.Columns.Count > 0 Then
            GC.DataSource = dt
            ' SELECT * returns idTipAcogida from both tables, and the DataTable renames the second
            ' one to idTipAcogida1. All id columns are hidden, leaving the descriptive columns.
            GV.Columns("idRLUsuAcogida").Visible = False
            GV.Columns("idUsuAcogida").Visible = False
            GV.Columns("idTipAcogida").Visible = False
            GV.Columns("idTipAcogida1").Visible = False
            GV.BestFitColumns()
        End If
    End Sub

    Private Sub BtnDelTipAcogida_Click(sender As Object, e As EventArgs)
        ' The id of the focused grid row identifies the relation row to delete.
        Dim idFila As Integer = GV.GetRowCellValue(GV.FocusedRowHandle, "idRLUsuAcogida")
        ' The confirmation shows the description of the type, so the user sees what will be
        ' removed.
        If MessageBox.Show("¿DESEA ELIMINAR LA AYUDA/DERIVACIÓN: " & CStr(GV.GetRowCellValue(GV.FocusedRowHandle, "desTipAcogida")) & "?", "ELIMINAR", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
            NGSQL.EjecutarSQL("DELETE FROM RLUsuAcogida WHERE idRLUsuAcogida=" & idFila, tipoAcceso.Usuario)
            cargarSubGrid()
        End If
    End Sub


#End Region

    Private Sub BtnUsuario_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnUsuario.Click
        ' The button's Tag names the table the search dialog loads.
        Dim d As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Tabla, BtnUsuario.Tag.ToString, "Buscar Usuario Relacionado", tabla.ToString)
        d.ShowDialog(Me)
        ' The related user's id and name; closing the dialog without a choice keeps the boxes.
        If Not IsNothing(d.FilaADevolver) Then
            txtusurelausuario_3.Text = d.FilaADevolver(0).ToString
            txtusurelausuario_4.Text = d.FilaADevolver(1).ToString
        End If
    End Sub
End Class
