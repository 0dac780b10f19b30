' Supports the material form with label printing, the Spanish-language material name, the
' wash-care checkboxes, F1 help and unit-of-measure lookups. Both label routines run
' PETIQUETAS_RPT with the material id idTabla and the start and end positions read from PosEti and
' PosFinEti. They differ only in the .rpt file bound to the returned rows. The unit-of-measure
' code keeps the purchase, internal and sale checkboxes in step with the material's rlMatUdMedida
' rows, and the search button reads that checkbox state to decide whether a lookup is allowed.
' Queries go through NGSQL or NegFichas as SQL text built by string concatenation.
Imports NEGGeneralAdvGrid.Grid
Imports NEGPrilaLin

Partial Public Class Material_F_General
    Inherits PREFormFicha.FormFicha

    'MODIFICACION 01/10/2014
    ''' <summary>
    ''' Prints the material's labels with prices. The stored procedure is given the material id and
    ''' the start and end label positions, and its rows feed the report. Any failure, such as a
    ''' missing .rpt file or a query error, is shown as a message and no report opens.
    ''' </summary>
    Private Sub imprimirEtiquetas(ByVal PosEdi As Integer, ByVal fin As Integer)
        ' The report form is created before the Try so the Catch block can close and dispose it
        ' when the query or the report load fails.
        Dim rp As New frmReport("cob")
        Dim TablaEmpresa As New DataTable
        Dim rd As New NEGFichas.Financiero
        Dim MantenimientoWF As New NEGPrilaLin.Cobros
        Dim DtCabecera As New DataTable

        Dim reporte As String = "EtiquetaAlbevikConCajas.rpt"
        Dim ConsultaCabecera As String
        Dim RutaLocal As String
        Dim RutaServidor As String = "\RECURSOS\RPT\"
        rp.CrystalReportViewer1.Dock = DockStyle.Fill
        ' Every argument is wrapped in single quotes, so the positions reach the procedure as
        ' text. For idTabla 12, PosEdi 1 and fin 10 the command is Exec PETIQUETAS_RPT '12',  '1',
        ' '10'.
        ConsultaCabecera = "Exec PETIQUETAS_RPT '" & _
        idTabla & "',  '" & _
        PosEdi & "', '" & _
        fin & "'"

        Try
            TablaEmpresa = NegFichas.EjecutarSelect(ConsultaCabecera, NEGGeneral.General.tipoAcceso.SELECT)

            ' A folder that starts with "\\" is used as a network path just as it is. Any other
            ' folder is appended to the application directory. With "\RECURSOS\RPT\" the file
            ' becomes the application directory followed by
            ' \RECURSOS\RPT\EtiquetaAlbevikConCajas.rpt.
            If Strings.Left(RutaServidor, 2) = "\\" Then
                rp.reportDocument1.FileName = RutaServidor & reporte
            Else
                RutaLocal = My.Application.Info.DirectoryPath
                rp.reportDocument1.FileName = RutaLocal.ToString & RutaServidor & reporte
            End If

            ' The query result is bound before the viewer gets the document, so the report opens
            ' already filled.
            rp.reportDocument1.SetDataSource(TablaEmpresa)
            rp.CrystalReportViewer1.ReportSource = rp.reportDocument1
            rp.CrystalReportViewer1.Visible = True
            ' On success the report opens as a child of this form's MDI parent and is not disposed
            ' here, so it stays open after the method returns.
            rp.MdiParent = Me.MdiParent
            rp.Dock = DockStyle.Fill
            rp.Show()
        Catch ex As Exception
            ' After the message, the document and the form are closed and disposed, so a failed
            ' print leaves no half-built report window.
            MessageBox.Show(ex.Message, "Imprimir informe", MessageBoxButtons.OK, MessageBoxIcon.Information)
            rp.reportDocument1.Close()
            rp.reportDocument1.Dispose()
            rp.Dispose()
        End Try

    End Sub
    'MODIFICACION 01/10/2014
    Private Sub BtnGenEti_Click(sender As System.Object, e As System.EventArgs) Handles BtnGenEti.Click
        Dim a As Integer
        Dim b As Integer
        ' The positions are read when the button is clicked, so the report uses whatever start and
        ' end values are set at that moment.
        a = PosEti
        b = PosFinEti
        imprimirEtiquetas(a, b)
    End Sub
    ''' <summary>
    ''' Follows the same steps as imprimirEtiquetas: the same procedure and the same arguments. Only
    ''' the report file differs. A change to the query or to the path handling has to be made in
    ''' both methods.
    ''' </summary>
    Private Sub imprimirEtiquetasSinPrecio(ByVal PosEdi As Integer, ByVal fin As Integer)
        Dim rp As New frmReport("cob")
        Dim TablaEmpresa As New DataTable
        Dim rd As New NEGFichas.Financiero
        Dim MantenimientoWF As New NEGPrilaLin.Cobros
        Dim DtCabecera As New DataTable

        ' The report file is resolved under the same \RECURSOS\RPT\ folder as the priced labels.
        Dim reporte As String = "EtiquetaCynetorConCajasSinPrecio.rpt"
        Dim ConsultaCabecera As String
        Dim RutaLocal As String
        Dim RutaServidor As String = "\RECURSOS\RPT\"
        rp.CrystalReportViewer1.Dock = DockStyle.Fill
        ConsultaCabecera = "Exec PETIQUETAS_RPT '" & _
        idTabla & "',  '" & _
        PosEdi & "', '" & _
        fin & "'"

        Try
            TablaEmpresa = NegFichas.EjecutarSelect(ConsultaCabecera, NEGGeneral.General.tipoAcceso.SELECT)

            If Strings.Left(RutaServidor, 2) = "\\" Then
                rp.reportDocument1.FileName = RutaServidor & reporte
            Else
                RutaLocal = My.Application.Info.DirectoryPath
                rp.reportDocument1.FileName = RutaLocal.ToString & RutaServidor & reporte
            End If

            rp.reportDocument1.SetDataSource(TablaEmpresa)
            rp.CrystalReportViewer1.ReportSource = rp.reportDocument1
            rp.CrystalReportViewer1.Visible = True
            rp.MdiParent = Me.MdiParent
            rp.Dock = DockStyle.Fill
            rp.Show()
        Catch ex As Exception
            ' A failure is handled as in the priced version: a message, and then the report form
            ' is disposed.
            MessageBox.Show(ex.Message, "Imprimir informe", MessageBoxButtons.OK, MessageBoxIcon.Information)
            rp.reportDocument1.Close()
            rp.reportDocument1.Dispose()
            rp.Dispose()
        End Try

    End Sub
    'MODIFICACION 01/10/2014
    Private Sub btnGenEti2_Click(sender As System.Object, e As System.EventArgs) Handles btnGenEti2.Click
        Dim a As Integer
        Dim b As Integer
        ' This uses the same position values as BtnGenEti, so the two buttons print the same label
        ' range and differ only in whether prices appear.
        a = PosEti
        b = PosFinEti
        imprimirEtiquetasSinPrecio(a, b)
    End Sub
    'añadido 22102014
    Private Sub comprobarIdioma()
        Dim DtTipidioma As DataTable
        Dim idtipIdioma, nCajma, idCajma, idm, x As Integer
        Dim DtMaxIdioma As DataTable
        'añadido 22102014
        Try
            DtTipidioma = NGSQL.EjecutarSelect("SELECT IdTipIdioma FROM tipIdioma WHERE desTipIdioma='ESPAÑOL'", NEGGeneralAdvGrid.Grid.tipoAcceso.SELECT)

            If DtTipidioma.Rows.Count < 1 Then
                ' The new language id is the highest existing id plus one. For example, a highest
                ' id of 7 gives 8. If TipIdioma is empty, the first id is 1.
                DtMaxIdioma = NGSQL.EjecutarSelect("SELECT idTipIdioma FROM TipIdioma ORDER BY idTipIdioma DESC", NEGGeneralAdvGrid.Grid.tipoAcceso.SELECT)
                x = 1
                If DtMaxIdioma.Rows.Count > 0 Then x = DtMaxIdioma.Rows(0).Item(0) + 1
                NGSQL.EjecutarSQL("INSERT INTO tipIdioma (idTipIdioma, desTipIdioma) VALUES(" & x & ", 'ESPAÑOL')", NEGGeneralAdvGrid.Grid.tipoAcceso.SELECT)

                DtTipidioma = NGSQL.EjecutarSelect("SELECT idmatIdioma FROM matIdioma WHERE idtipIdioma=" & x & " AND idmaterial=" & idTabla, NEGGeneralAdvGrid.Grid.tipoAcceso.SELECT)

                ' A new name row takes txtmatidioma_3 with single quotes doubled. An existing row
                ' is rewritten from text_1 only when txtmatidioma_3 is empty; otherwise it is left
                ' as it is.
                If DtTipidioma.Rows.Count < 1 Then
                    NGSQL.EjecutarSQL("INSERT INTO matIdioma (idMatIdioma, idMaterial, idTipIdioma, NombreMaterial) VALUES(" & 0 & ", " & idTabla & ", " & x & ", '" & txtmatidioma_3.Text.Replace("'", "''") & "')", NEGGeneralAdvGrid.Grid.tipoAcceso.SELECT)
                Else
                    If txtmatidioma_3.Text = "" Then
                        idCajma = DtTipidioma.Rows(0).Item(0)
                        NGSQL.EjecutarSQL("UPDATE matIdioma SET NombreMaterial='" & text_1.Text.Replace("'", "''") & "' WHERE idMatIdioma=" & idCajma, NEGGeneralAdvGrid.Grid.tipoAcceso.SELECT)
                    End If
                End If
            Else
                ' The language already exists, so its id is read back and used to find the
                ' material's name row.
                DtTipidioma = NGSQL.EjecutarSelect("SELECT IdTipIdioma FROM tipIdioma WHERE desTipIdioma='ESPAÑOL'", NEGGeneralAdvGrid.Grid.tipoAcceso.SELECT)
                idtipIdioma = DtTipidioma.Rows(0).Item(0)
                DtTipidioma = NGSQL.EjecutarSelect("SELECT idmatIdioma FROM matIdioma WHERE idtipIdioma=" & idtipIdioma & " AND idmaterial=" & idTabla, NEGGeneralAdvGrid.Grid.tipoAcceso.SELECT)

                If DtTipidioma.Rows.Count < 1 Then
                    ' A new matIdioma id is the highest existing id plus one. A highest id of 41
                    ' gives 42, and an empty table gives 1.
                    DtMaxIdioma = NGSQL.EjecutarSelect("SELECT idMatidioma FROM MatIdioma ORDER BY idMatIdioma DESC", NEGGeneralAdvGrid.Grid.tipoAcceso.SELECT)
                    nCajma = 1
                    If DtMaxIdioma.Rows.Count > 0 Then nCajma = DtMaxIdioma.Rows(0).Item(0) + 1

                    NGSQL.EjecutarSQL("INSERT INTO matIdioma (idMatIdioma, idMaterial, idTipIdioma, NombreMaterial) VALUES(" & nCajma & ", " & idTabla & ", " & idtipIdioma & ", '" & txtmatidioma_3.Text.Replace("'", "''") & "')", NEGGeneralAdvGrid.Grid.tipoAcceso.SELECT)
                Else
                    If txtmatidioma_3.Text = "" Then
                        idm = DtTipidioma.Rows(0).Item(0)
                        NGSQL.EjecutarSQL("UPDATE matIdioma SET NombreMaterial='" & text_1.Text.Replace("'", "''") & "' WHERE idMatIdioma=" & idm, NEGGeneralAdvGrid.Grid.tipoAcceso.SELECT)
                    End If
                End If
            End If

        Catch ex As Exception
            ' Errors are shown under the method's name and are not raised further, so the caller
            ' continues as if the check had finished.
            MessageBox.Show(ex.Message, "comprobarIdioma", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        'añadido 22102014
    End Sub
    Private Sub cmbmattalcol_4_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbmattalcol_4.SelectedIndexChanged
        Try
            ' Only items whose first column is above zero copy their flags. Columns 2 to 6 fill
            ' the five care checkboxes in order, and column 1 is not read here. A null or
            ' non-boolean value ends up in the Catch as a message.
            If cmbmattalcol_4.SelectedItem(0) > 0 Then
                ChkLavar30.Checked = cmbmattalcol_4.SelectedItem(2)
                ChkNoLejia.Checked = cmbmattalcol_4.SelectedItem(3)
                ChkNoLavarSeco.Checked = cmbmattalcol_4.SelectedItem(4)
                ChkNoPlanchar.Checked = cmbmattalcol_4.SelectedItem(5)
                ChkPlancharCalorSuave.Checked = cmbmattalcol_4.SelectedItem(6)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cmbmattalcol_4_SelectedIndexChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub Material_F_General_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim tabActivo As String

        If e.KeyCode = Keys.F1 Then
            ' While the toolbar panel is disabled, the help topic follows the key of the selected
            ' tab. A tab key with no Case opens no help. While the panel is enabled, F1 always
            ' opens the general form topic.
            If KryptonPanelToolBarFicha.Enabled = False Then
                tabActivo = JTab.SelectedTab.Key.ToLower

                Select Case tabActivo
                    Case "matalmacen"
                        Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "2316")
                    Case "matalternativo"
                        Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "2317")
                    Case "matanexo"
                        Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "2318")
                    Case "matcodrelacional"
                        Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "2319")
                    Case "matespecificacion"
                        Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "2320")
                    Case "matestructura"
                        Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "2321")
                    Case "rlmatcli"
                        Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "2322")
                    Case "matetiquetas"
                        Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "2323")
                    Case "matidioma"
                        Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "2324")
                    Case "matpartida"
                        Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "2325")
                    Case "rlmatpro"
                        Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "2326")
                    Case "mattalcol"
                        Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "2327")
                End Select
            Else
                Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "2311")
            End If
        End If

    End Sub
    Private Sub BtnBuscarUdMedida_Click(sender As System.Object, e As System.EventArgs) Handles BtnBuscarUdMedida.Click
        Try
            ' ComprobacionGestiones disables a checkbox once its management type already has a
            ' unit, so all three disabled means nothing is left to assign.
            If chkrlmatudmedida_3.Enabled = False And chkrlmatudmedida_4.Enabled = False And chkrlmatudmedida_5.Enabled = False Then
                MessageBox.Show("Los tres tipos de gestión tienen asignada una unidad de medida.", "Asignación completa", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            If chkrlmatudmedida_3.Checked = False And chkrlmatudmedida_4.Checked = False And chkrlmatudmedida_5.Checked = False Then
                MessageBox.Show("Ha de seleccionar para que gestión va a utilizar una unidad de medida antes de seleccionarla.", "Seleccione Gestión", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            Else
                ' FilaADevolver stays Nothing when the dialog closes without a choice, and then
                ' the text boxes keep their values. Column 0 goes to txtrlmatudmedida_2 and column
                ' 1 to UdMedida_1.
                Dim Grid As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.CargaConFiltro, "tipUnidadMedida", "Buscar Uds. Medida", "tipUnidadMedida")

                Grid.ShowDialog(Me)
                If Not IsNothing(Grid.FilaADevolver) Then
                    txtrlmatudmedida_2.Text = Grid.FilaADevolver(0).ToString
                    UdMedida_1.Text = Grid.FilaADevolver(1).ToString
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarUdMedida_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Counts how many rlMatUdMedida rows of the material are flagged Compra, Interna or Venta, and
    ''' disables the checkbox of each type that is already taken. Called with "EDITAR", it then
    ''' re-enables the types held by the row idTablaRel, so the row being edited can keep its own
    ''' assignment. For example, with one Compra row and one Interna-and-Venta row, all three are
    ''' disabled; editing the first row enables Compra again.
    ''' </summary>
    Private Sub ComprobacionGestiones(Optional ByVal origen As String = "NUEVO")
        Dim dtTemp As DataTable
        Dim compra, interna, venta, i As Integer
        Dim dtUdMedida As DataTable
        Try
            dtTemp = New DataTable
            dtTemp = NGSQL.EjecutarSelect("SELECT * FROM rlMatUdMedida WHERE idMaterial=" & idTabla, NEGGeneralAdvGrid.Grid.tipoAcceso.SELECT)
            If dtTemp.Rows.Count > 0 Then
                compra = 0
                interna = 0
                venta = 0
                For i = 0 To dtTemp.Rows.Count - 1
                    If dtTemp.Rows(i).Item("Compra") = True Then compra += 1
                    If dtTemp.Rows(i).Item("Interna") = True Then interna += 1
                    If dtTemp.Rows(i).Item("Venta") = True Then venta += 1
                Next
                ' These lines only disable. A type with a count of zero keeps whatever Enabled
                ' state it had before, so a checkbox that was disabled earlier stays disabled
                ' while the material has any rows.
                If compra > 0 Then chkrlmatudmedida_3.Enabled = False
                If interna > 0 Then chkrlmatudmedida_4.Enabled = False
                If venta > 0 Then chkrlmatudmedida_5.Enabled = False
                If origen = "EDITAR" Then
                    dtUdMedida = New DataTable
                    dtUdMedida = NGSQL.EjecutarSelect("SELECT * FROM rlMatUdMedida WHERE idrlMatUdMedida=" & idTablaRel, NEGGeneralAdvGrid.Grid.tipoAcceso.SELECT)
                    If dtUdMedida.Rows.Count > 0 Then
                        If dtUdMedida.Rows(0).Item("Compra") = True Then chkrlmatudmedida_3.Enabled = True
                        If dtUdMedida.Rows(0).Item("Interna") = True Then chkrlmatudmedida_4.Enabled = True
                        If dtUdMedida.Rows(0).Item("Venta") = True Then chkrlmatudmedida_5.Enabled = True
                    End If
                End If
            Else
                ' With no rows for the material, every management type is free, so all three
                ' checkboxes are enabled.
                chkrlmatudmedida_3.Enabled = True
                chkrlmatudmedida_4.Enabled = True
                chkrlmatudmedida_5.Enabled = True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ComprobacionGestiones", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Despite its name, this runs on DoubleClick. It acts only when the related table is
    ''' rlMatUdMedida, and it recalculates the checkboxes in edit mode for the row being opened.
    ''' </summary>
    Private Sub TDBGrid1_Click_1(sender As System.Object, e As System.EventArgs) Handles TDBGrid1.DoubleClick
        Select Case tablaRel.ToUpper
            Case "RLMATUDMEDIDA"
                ComprobacionGestiones("EDITAR")
        End Select
    End Sub
    Private Sub BtnBuscarUnidadA_Click(sender As System.Object, e As System.EventArgs) Handles BtnBuscarUnidadA.Click
        Try
            ' Unlike the management lookup, this loads every unit with a full query instead of the
            ' filtered table load. The choice fills the A pair of boxes: _2 and _3.
            Dim Grid As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.CargaTodos, "SELECT * FROM TipUnidadMedida ", "Buscar Uds. Medida A", "tipUnidadMedida")

            Grid.ShowDialog(Me)
            If Not IsNothing(Grid.FilaADevolver) Then
                txtmatudmedidaab_2.Text = Grid.FilaADevolver(0).ToString
                txtmatudmedidaab_3.Text = Grid.FilaADevolver(1).ToString
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarUnidadA_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub BtnBuscarUnidadB_Click(sender As System.Object, e As System.EventArgs) Handles BtnBuscarUnidadB.Click
        Try
            ' Same lookup as unit A, but the chosen row fills the B pair of boxes: _4 and _5.
            Dim Grid As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.CargaTodos, "SELECT * FROM TipUnidadMedida ", "Buscar Uds. Medida B", "tipUnidadMedida")

            Grid.ShowDialog(Me)
            If Not IsNothing(Grid.FilaADevolver) Then
                txtmatudmedidaab_4.Text = Grid.FilaADevolver(0).ToString
                txtmatudmedidaab_5.Text = Grid.FilaADevolver(1).ToString
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarUnidadB_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
End Class
