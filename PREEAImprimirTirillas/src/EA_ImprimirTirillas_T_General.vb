' A form that manages a queue of labels stored in TMPTirillas. On load it builds the action menu
' and fills the grid from a stored procedure named after the form. The inherited EjecutarProceso
' passes menu item names to private routines that work on the rows in dtFilasSeleccionadas.
' Printing gets the report path from CfgInforme and prints each selected row once per unit of its
' Cantidad. Each printed row is then moved into HisTirillas by guardarHisTirillas, which the
' save-without-printing action also uses. Every routine that changes the queue resets NombreProc
' and calls RefrescarGrid, so the grid matches the table again.
Imports PREEjecutarAccionAdvGrid
Imports PREFormTablaAdvGrid.frmReport
Imports System.Data.SqlClient

Public Class EA_ImprimirTirillas_T_General
    Inherits frmEjecutarAccionAdvGrid
    ''' <summary>
    ''' Data-access helper shared by every routine here for SQL commands, selects and the next
    ''' HisTirillas id.
    ''' </summary>
    Private negficha As New NEGFichas.General


    Private Sub EA_ImprimirTirillas_T_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim barra As New ToolStripSeparator
        Dim barra1 As New ToolStripSeparator

        tipoPantalla = enumTipoPantalla.InicioFinFichas
        ControlAlmacen = False

        CmBtnEjecutarProceso.Items.Add("Histórico etiquetas impresas")
        ' Each item's Name, upper-cased, must match a Case label in EjecutarProceso, so
        ' "addHistorico" reaches Case "ADDHISTORICO". Renaming an item without changing its Case
        ' stops the item from doing anything.
        CmBtnEjecutarProceso.Items(0).Name = "Historico"
        ' The icons are read as streams: libgdiplus opens a file name itself and takes no backslashes.
        CmBtnEjecutarProceso.Items(0).Image = Image.FromStream(IO.File.OpenRead(My.Application.Info.DirectoryPath.ToString & "\RECURSOS\IMG\form_blue (Barra).ico"))

        ' Separators take an index in Items too, so the numbers used below depend on this exact
        ' order of Add calls. Inserting an item shifts every later index.
        CmBtnEjecutarProceso.Items.Add(barra1)
        CmBtnEjecutarProceso.Items(1).Name = "Barra1"

        CmBtnEjecutarProceso.Items.Add("Añadir etiquetas a la cola")
        CmBtnEjecutarProceso.Items(2).Name = "AddTirilla"
        CmBtnEjecutarProceso.Items(2).Image = Image.FromStream(IO.File.OpenRead(My.Application.Info.DirectoryPath.ToString & "\RECURSOS\IMG\add2_16.ico"))

        CmBtnEjecutarProceso.Items.Add("Eliminar etiquetas de la cola")
        CmBtnEjecutarProceso.Items(3).Name = "DelTirilla"
        CmBtnEjecutarProceso.Items(3).Image = Image.FromStream(IO.File.OpenRead(My.Application.Info.DirectoryPath.ToString & "\RECURSOS\IMG\ToolBarFicha\delete2.ico"))

        CmBtnEjecutarProceso.Items.Add(barra)
        CmBtnEjecutarProceso.Items(4).Name = "Barra"

        CmBtnEjecutarProceso.Items.Add("Imprimir etiquetas de la cola")
        CmBtnEjecutarProceso.Items(5).Name = "PrintTirilla"
        CmBtnEjecutarProceso.Items(5).Image = Image.FromStream(IO.File.OpenRead(My.Application.Info.DirectoryPath.ToString & "\RECURSOS\IMG\ToolBarTabla\printer16.ico"))

        CmBtnEjecutarProceso.Items.Add("Guardar en el historico sin imprimir")
        CmBtnEjecutarProceso.Items(6).Name = "addHistorico"
        CmBtnEjecutarProceso.Items(6).Image = Image.FromStream(IO.File.OpenRead(My.Application.Info.DirectoryPath.ToString & "\RECURSOS\IMG\scroll2.ico"))


        ' With a form named X this gives "EXEC PEA_X". The same string is set again before each
        ' RefrescarGrid call in this form.
        NombreProc = "EXEC PEA_" + Me.Name
        Me.RefrescarGrid()

    End Sub

#Region "Métodos de funcionamiento"
    ''' <summary>
    ''' The base routine runs first, then the upper-cased case name picks the action. A name with no
    ''' matching Case does nothing here. Any exception from an action is shown in a message box
    ''' rather than passed on.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(ByVal Caso As String)
        MyBase.EjecutarProceso(Caso)
        Try
            Select Case Caso.ToUpper
                Case "ADDTIRILLA"
                    Dim _frminsert As New frmAddTirilla
                    _frminsert.ShowDialog()
                    _frminsert.Dispose()
                    ' The grid is reloaded after the dialog closes, so labels added there appear
                    ' in the queue. The Historico branch does not reload because it does not
                    ' change the queue.
                    NombreProc = "EXEC PEA_" + Me.Name
                    Me.RefrescarGrid()

                Case "DELTIRILLA"
                    Call Me.EliminarTirillas()

                Case "PRINTTIRILLA"
                    Call Me.ImprimirTirillas()

                Case "HISTORICO"
                    Dim _frm As New frmHisTirillas
                    _frm.ShowDialog()
                    _frm.Dispose()

                Case "ADDHISTORICO"
                    Call Me.AddHistorico()


            End Select


        Catch ex As Exception
            MessageBox.Show(ex.Message, "EjecutarProceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Deletes the selected queue rows after a Yes answer, with one DELETE for each row's
    ''' idTMPTirillas, and then reloads the grid. With no selection it only shows a message.
    ''' </summary>
    Private Sub EliminarTirillas()

        If dtFilasSeleccionadas.Rows.Count > 0 Then
            If MessageBox.Show("¿Desea eliminar las etiquetas seleccionadas?", "Eliminar etiquetas", _
                               MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then

                Dim ff As Integer
                Dim mitirilla As Integer

                For ff = 0 To dtFilasSeleccionadas.Rows.Count - 1
                    mitirilla = dtFilasSeleccionadas.Rows(ff).Item("idTMPTirillas")
                    ' The id is an Integer joined straight into the SQL text. If a selected row
                    ' has a value that cannot convert, an exception goes to EjecutarProceso's
                    ' handler, and rows already deleted stay deleted.
                    negficha.EjecutarSQL("DELETE FROM TMPTirillas WHERE idTMPTirillas=" & mitirilla, NEGGeneral.General.tipoAcceso.ConsultarDatos)
                Next

                NombreProc = "EXEC PEA_" + Me.Name
                Me.RefrescarGrid()

            End If
        Else
            System.Windows.Forms.MessageBox.Show("No se puede eliminar, no ha seleccionado ninguna etiqueta. ", "Operación cancelada")
        End If
    End Sub

    ''' <summary>
    ''' Asks for confirmation and then prints. The reload afterwards is needed because ImpTirillas
    ''' moves each printed row out of TMPTirillas.
    ''' </summary>
    Private Sub ImprimirTirillas()

        If dtFilasSeleccionadas.Rows.Count > 0 Then
            If MessageBox.Show("¿Desea imprimir las etiquetas seleccionadas?", "Imprimir Etiquetas", _
                                    MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                Call Me.ImpTirillas()

                NombreProc = "EXEC PEA_" + Me.Name
                Me.RefrescarGrid()
            End If

        Else
            System.Windows.Forms.MessageBox.Show("No se puede imprimir, no ha seleccionado ninguna etiqueta. ", "Operación cancelada")
        End If
    End Sub

    ''' <summary>
    ''' Prints every selected row through the Crystal report named in CfgInforme. Each row is moved
    ''' to the history once all its copies are sent.
    ''' </summary>
    Private Sub ImpTirillas()

        Dim frmRpt As New PREFormTablaAdvGrid.frmReport("cob")
        Dim dtImprimir As New DataTable
        Dim dtinf As New DataTable
        Dim nombreinfomre As String
        Dim RutaCompletaInforme As String
        Dim sqlstr As String

        nombreinfomre = "Imprimir_Tirillas.rpt"

        ' If no CfgInforme row has this internal name, nothing is printed and only a message is
        ' shown. When several rows match, only the first one's RutaInforme is used.
        dtinf = negficha.EjecutarSelect("SELECT * FROM CfgInforme WHERE NombreInterno='" & nombreinfomre & "'", NEGGeneral.General.tipoAcceso.ConsultarDatos)
        If dtinf.Rows.Count > 0 Then
            RutaCompletaInforme = dtinf.Rows(0).Item("RutaInforme")

            Try
                Dim i, j, cantidad, idTmpTirillas As Integer

                If dtFilasSeleccionadas.Rows.Count > 0 Then
                    For j = 0 To dtFilasSeleccionadas.Rows.Count - 1
                        cantidad = dtFilasSeleccionadas.Rows(j).Item("Cantidad")
                        idTmpTirillas = dtFilasSeleccionadas.Rows(j).Item("idTMPTirillas")
                        ' Each unit of Cantidad is a separate query and a separate print job. For
                        ' example, Cantidad 3 runs "Exec Imprimir_Tirillas_RPT id, 1", then ", 2"
                        ' and ", 3". A Cantidad of 0 or less prints nothing, but the row still
                        ' goes to the history.
                        For i = 1 To cantidad
                            frmRpt.CrystalReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
                            sqlstr = "Exec Imprimir_Tirillas_RPT " & idTmpTirillas & ", " & i

                            dtImprimir = negficha.EjecutarSelect(sqlstr, NEGGeneral.General.tipoAcceso.ConsultarDatos)

                            ' A path starting with "\\" is used as it stands. Any other path is
                            ' added to the application folder, so RutaInforme "\Informes\" gives
                            ' DirectoryPath & "\Informes\Imprimir_Tirillas.rpt". In both cases
                            ' RutaInforme must end with a separator.
                            If Strings.Left(RutaCompletaInforme, 2) = "\\" Then
                                frmRpt.reportDocument1.FileName = RutaCompletaInforme & nombreinfomre 'RutaCompletaInforme es la ruta completa donde esta el informe
                            Else
                                frmRpt.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString & RutaCompletaInforme & nombreinfomre 'RutaCompletaInforme es la ruta completa donde esta el informe
                            End If
                            frmRpt.reportDocument1.SetDataSource(dtImprimir)
                            frmRpt.CrystalReportViewer1.ReportSource = frmRpt.reportDocument1
                            frmRpt.CrystalReportViewer1.Visible = False
                            frmRpt.MdiParent = Me.MdiParent
                            frmRpt.Dock = DockStyle.Fill
                            ' Sends one uncollated copy covering pages 0 to 1 straight to the
                            ' printer. The viewer is hidden and the form is never shown.
                            frmRpt.reportDocument1.PrintToPrinter(1, False, 0, 1)
                        Next

                        ' Runs only after all copies of this row have been sent. If printing fails
                        ' partway, the catch below ends the loop, rows handled earlier are already
                        ' in the history, and the later rows stay queued.
                        Call Me.guardarHisTirillas(idTmpTirillas)
                    Next
                End If


            Catch ex As Exception
                MessageBox.Show(ex.Message, "Imprimir informe", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try
        Else
            MessageBox.Show("El informe de impresión no ha sido declarado.", "Operación Cancelada", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        ' Runs whether or not the report was found, so the report document and the form are always
        ' released.
        frmRpt.reportDocument1.Close()
        frmRpt.reportDocument1.Dispose()
        frmRpt.Dispose()

    End Sub

    ''' <summary>
    ''' Copies one queue row into HisTirillas and then deletes it from TMPTirillas. The row is read
    ''' again from the database by id rather than taken from the grid. If the id is no longer in the
    ''' table, nothing happens.
    ''' </summary>
    Private Sub guardarHisTirillas(ByVal idTMP As Integer)

        Dim dt As New DataTable
        Dim fecha, hora, modelo As String
        Dim idTipTejido, idTipComposicion, idMtrGrupoTalla, idMtrTalla, idPartida As Integer
        Dim cantidad, idmaterial, idmtrtipo, idmtrfamilia, newid As Integer

        Try
            dt = negficha.EjecutarSelect("SELECT * FROM TMPTirillas WHERE idTMPTirillas=" & idTMP, NEGGeneral.General.tipoAcceso.ConsultarDatos)
            If dt.Rows.Count > 0 Then
                ' The new id is taken before the insert.
                newid = negficha.CalcularIdMaximo("HisTirillas", NEGGeneral.General.tipoAcceso.ConsultarDatos)
                idTipTejido = dt.Rows(0).Item("idTipTejido")
                idTipComposicion = dt.Rows(0).Item("idTipComposicion")
                idMtrGrupoTalla = dt.Rows(0).Item("idMtrGrupoTalla")
                idMtrTalla = dt.Rows(0).Item("idMtrTalla")
                modelo = dt.Rows(0).Item("Modelo")
                idPartida = dt.Rows(0).Item("idPartida")
                cantidad = dt.Rows(0).Item("Cantidad")
                idmaterial = dt.Rows(0).Item("idMaterial")

                ' Only idMtrTipo and idMtrFamilia fall back to 0 when null. A null in another
                ' copied column throws on conversion, and the catch reports it without inserting
                ' or deleting.
                If IsDBNull(dt.Rows(0).Item("idMtrTipo")) = False Then
                    idmtrtipo = dt.Rows(0).Item("idMtrTipo")
                Else : idmtrtipo = 0
                End If

                If IsDBNull(dt.Rows(0).Item("idMtrFamilia")) = False Then
                    idmtrfamilia = dt.Rows(0).Item("idMtrFamilia")
                Else : idmtrfamilia = 0
                End If

                ' Fecha is sent as yyyyMMdd; a missing one becomes today.
                If IsDBNull(dt.Rows(0).Item("Fecha")) = False Then
                    fecha = CDate(dt.Rows(0).Item("Fecha")).ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture)
                Else : fecha = Now.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture)
                End If

                ' The stored Hora text is kept unchanged. Without it, the current time is used in
                ' the current culture's short format.
                If IsDBNull(dt.Rows(0).Item("Hora")) = False Then
                    hora = dt.Rows(0).Item("Hora")
                Else : hora = Now.ToShortTimeString
                End If

                ' Text values have their single quotes doubled before being put into the SQL. The
                ' insert comes before the delete, so an insert that throws leaves the row in the
                ' queue.
                negficha.EjecutarSQL("INSERT INTO HisTirillas (idHisTirillas, Fecha, Hora, idTipTejido, idTipComposicion, idMtrGrupoTalla, idMtrTalla, Modelo, idPartida, Cantidad, idMaterial, idMtrTipo, idMtrFamilia) VALUES (" & newid & ", '" & Replace(fecha, "'", "''") & "', '" & Replace(hora, "'", "''") & "', " & idTipTejido & ", " & idTipComposicion & ", " & idMtrGrupoTalla & ", " & idMtrTalla & ", '" & Replace(modelo, "'", "''") & "', " & idPartida & ", " & cantidad & ", " & idmaterial & ", " & idmtrtipo & ", " & idmtrfamilia & ") ", NEGGeneral.General.tipoAcceso.ConsultarDatos)
                negficha.EjecutarSQL("DELETE FROM TMPTirillas WHERE idTMPTirillas=" & idTMP, NEGGeneral.General.tipoAcceso.ConsultarDatos)
            End If

        Catch ex As Exception
            ' Errors are handled here, so when this is called from ImpTirillas or AddHistorico,
            ' the loop moves on to the next selected row.
            MessageBox.Show(ex.Message, "guardarHisTirillas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Moves the selected rows to the history without printing them. Confirmation is asked before
    ''' the selection is checked. With nothing selected, a Yes answer only reloads the grid, with no
    ''' message.
    ''' </summary>
    Private Sub AddHistorico()

        Try

            If MessageBox.Show("¿Desea guardar en el historico las etiquetas seleccionadas sin imprimir?", "Guardar Etiquetas en Histórico", _
                                    MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then

                If dtFilasSeleccionadas.Rows.Count > 0 Then

                    Dim i As Integer
                    Dim idtmp As Integer

                    For i = 0 To dtFilasSeleccionadas.Rows.Count - 1
                        idtmp = dtFilasSeleccionadas.Rows(i).Item("idTMPTirillas")
                        Call Me.guardarHisTirillas(idtmp)
                    Next

                End If

                NombreProc = "EXEC PEA_" + Me.Name
                Me.RefrescarGrid()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "AddHistorico", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub


End Class
