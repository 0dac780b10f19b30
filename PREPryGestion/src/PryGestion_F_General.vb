Imports PREFormFicha
Imports ComponentFactory.Krypton.Toolkit
Imports NEGGeneral.General
Imports PREHerramientaBuscar
Imports PREFormFichaFinanciero.FrmPresupuesto
Imports NEGFichas
Imports C1.Win.C1TrueDBGrid
Imports PREFormTablaTipo

Partial Public Class PryGestion_F_General
    Inherits FormFicha

#Region "Eventos Grid Derechas"
    ''' <summary>
    ''' Runs when the grid button is pressed. The Tag of the current related tab decides whether the
    ''' second panel of SplitContainer3 is shown, and the tab's Key decides whether the grid is
    ''' reloaded. Any error is shown in a message box captioned with the handler's name.
    ''' </summary>
    Private Sub TDBGridBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDBGridBTN.Click
        Try

            ' A Tag that converts to -1 collapses the second panel. Any other value shows it.
            If CInt(JTab.TabPages(tablaRel).Tag) = -1 Then
                SplitContainer3.Panel2Collapsed = True
            Else
                SplitContainer3.Panel2Collapsed = False

            End If

            ' The Key is upper-cased so the match does not depend on letter case. All six delivery
            ' note, invoice and order keys reload the grid the same way. Any other key only
            ' changes the panel state.
            Select Case JTab.TabPages(tablaRel).Key.ToString.ToUpper

                Case "PRYALBARANRECIBIDO"
                    cargaEspecial()

                Case "PRYFACTURAEMITIDA"
                    cargaEspecial()

                Case "PRYALBARANEMITIDO"
                    cargaEspecial()

                Case "PRYFACTURARECIBIDA"
                    cargaEspecial()

                Case "PRYPEDIDORECIBIDO"
                    cargaEspecial()

                Case "PRYPEDIDOEMITIDO"
                    cargaEspecial()

            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TDBGridBTN_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the related grid from a stored procedure whose name is "P" plus this form's name in
    ''' upper case. The procedure gets idTabla and the quoted related table name, e.g. idTabla 12
    ''' and tablaRel "PryFacturaEmitida" give "EXEC PPRYGESTION_F_GENERAL 12,'PryFacturaEmitida'".
    ''' Errors are swallowed, so a failed query leaves the grid with no columns.
    ''' </summary>
    Private Sub cargaEspecial()
        Try
            ' Clearing the columns first stops columns from the previous source staying in place
            ' when the new DataSource has a different shape.
            TDBGrid1.Columns.Clear()
            TDBGrid1.DataSource = NGFicha.EjecutarSelect("EXEC P" & Me.Name.ToUpper + " " & idTabla & ",'" & tablaRel & "'")
        Catch ex As Exception
            'no hacemos nada
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Despite its name, this handler is wired to text_6. It only relabels that checkbox to match
    ''' its checked state.
    ''' </summary>
    Private Sub text_3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles text_6.CheckedChanged
        Try
            EstadoCheck("DESARROLLOBASE/PRESENTACION")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "text_3_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Only the maintenance contract tab reacts to a double click, by recomputing the remaining
    ''' hours. The two invoice cases do nothing.
    ''' </summary>
    Private Sub TDBGrid1_DoubleClick_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDBGrid1.DoubleClick
        Select Case tablaRel.ToUpper

            Case "PRYCONTRATOMANTENIMIENTO"
                CalculoHoras()

            Case "PRYFACTURARECIBIDA"

            Case "PRYFACTURAEMITIDA"
        End Select
    End Sub

    ''' <summary>
    ''' Recomputes the hours whenever the current row or column changes on the maintenance contract
    ''' tab, so the remaining-hours box follows the grid.
    ''' </summary>
    Private Sub TDBGrid1_RowColChange_1(ByVal sender As Object, ByVal e As C1.Win.C1TrueDBGrid.RowColChangeEventArgs) Handles TDBGrid1.RowColChange
        Select Case tablaRel.ToUpper
            Case "PRYCONTRATOMANTENIMIENTO"
                CalculoHoras()
        End Select
    End Sub

#Region "Botones Bucar"
    ''' <summary>
    ''' Shared by two search buttons. The button name, upper-cased, chooses both the query shown in
    ''' the search window and the pair of boxes that receive the chosen id and description.
    ''' </summary>
    Private Sub BtnBuscar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscarPresupuesto.Click, BtnBscCliente.Click
        Try
            Dim Formulario As FRMBuscar
            Select Case CType(sender, KryptonButton).Name.ToUpper
                Case "BTNBUSCARPRESUPUESTO"
                    Formulario = New FRMBuscar("IDPRESUPUESTO", "NUMOFICIAL", "SELECT IDPRESUPUESTO,NUMOFICIAL FROM PRESUPUESTO", "", "", Nothing)
                Case "BTNBSCCLIENTE"
                    Formulario = New FRMBuscar("IDCLIENTE", "RAZONSOCIAL", "SELECT IDCLIENTE,RAZONSOCIAL FROM CLIENTE", "", "", Nothing)
            End Select
            Formulario.ShowDialog(Me)
            ' An empty id means the search was closed without a choice, so the boxes keep their
            ' values.
            If Formulario.DevolverColID <> "" Then
                Select Case CType(sender, KryptonButton).Name.ToUpper
                    Case "BTNBUSCARPRESUPUESTO"
                        txtpryanalisis_5.Text = Formulario.DevolverColID
                        presupuesto_1.Text = Formulario.DevolverColDesc
                    Case "BTNBSCCLIENTE"
                        txtpryanalisis_6.Text = Formulario.DevolverColID
                        Cliente_4.Text = Formulario.DevolverColDesc
                End Select
            End If
            Formulario.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Opens a folder picker at a fixed project folder with folder creation turned off. Only an OK
    ''' result writes the chosen path into text_7.
    ''' </summary>
    Private Sub BtnRutasProyecto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCambiarRuta.Click
        Try
            With FBBuscarProyect
                .SelectedPath = "\\EVSATOR\TRABAJO\PROYECTOS VBNET2005\"
                .ShowNewFolderButton = False
                .Description = "Selecciona el Proyecto a Buscar"
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    text_7.Text = .SelectedPath
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnRutasProyecto_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

    ''' <summary>
    ''' One button stores the path of a chosen .doc file in txtpryanalisis_4. The other opens the
    ''' file at that stored path.
    ''' </summary>
    Private Sub BtnRutasDocWord_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCambiarRutaWord.Click, BtnVisualizarDocumento.Click
        Try
            Select Case CType(sender, KryptonButton).Name.ToUpper
                Case "BTNCAMBIARRUTAWORD"
                    With MiPc
                        .Title = "Selecciona una Documento de Word"
                        .Filter = "Documentos (*doc)| *.doc"
                        .InitialDirectory = "c:"
                        If .ShowDialog = Windows.Forms.DialogResult.OK Then
                            txtpryanalisis_4.Text = MiPc.FileName
                        End If
                    End With
                Case "BTNVISUALIZARDOCUMENTO"
                    ' Passes the box text as it stands. AbrirDocumentoWord shows its own message
                    ' if the file cannot be opened.
                    AbrirDocumentoWord(txtpryanalisis_4.Text)

            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnRutasDocWord_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the first column of the selected item in text_4. A value of 2 enables text_6. Any
    ''' other positive value disables and unchecks it, which fires its CheckedChanged handler and
    ''' relabels it "Presentación". A value of 0 or less leaves it unchanged.
    ''' </summary>
    Private Sub CMBAPLICACION_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If text_4.SelectedItem(0) > 0 Then
                If text_4.SelectedItem(0) = 2 Then
                    text_6.Enabled = True
                Else
                    text_6.Enabled = False
                    text_6.Checked = False
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CMBAPLICACION_SelectedIndexChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Handles the context menu of a ComboBoxEx. The combo's CbBuscarEntidad gives the table name,
    ''' and the id/des prefixes give the bound columns, e.g. "TipEstado" gives "idTipEstado" and
    ''' "desTipEstado". Other menu items do nothing.
    ''' </summary>
    Private Sub CMCombo_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMCombo.ItemClicked
        Dim tablaCombo, valueMember, DisplayMember As String
        Dim CBCombo As New CLPComboBox.ComboBoxEx
        Dim TablaTipo As PREFormTablaTipo.FormTablaTipo
        tablaCombo = CType(DirectCast(sender, ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx).CbBuscarEntidad
        valueMember = "id" & tablaCombo
        DisplayMember = "des" & tablaCombo
        CBCombo = DirectCast(sender, ContextMenuStrip).SourceControl
        Dim SQL As String = "SELECT *  FROM " & tablaCombo & ""
        Select Case e.ClickedItem.Name
            Case "NuevoMenuItem"
                ' The type-table editor is sized from this form and owned by it, and ShowDialog
                ' blocks until the user closes it.
                TablaTipo = New PREFormTablaTipo.FormTablaTipo(tablaCombo, Me.Width, Me.Height, Me.Top)
                TablaTipo.ShowInTaskbar = False
                TablaTipo.Dock = DockStyle.Fill
                TablaTipo.Owner = Me
                TablaTipo.ShowDialog()
                TablaTipo.Dispose()
                ' Reloading after the dialog closes makes rows added in the editor appear in the
                ' combo that opened the menu.
                NGFicha.CargarCombo(tablaCombo, valueMember, DisplayMember, 0, CBCombo, NEGGeneral.General.tipoConsulta.Normal, NEGGeneral.General.tipoAcceso.Normal)
        End Select
    End Sub

    ''' <summary>
    ''' Computes the remaining hours as the first box minus the second. Empty boxes are first
    ''' written back as "0" so the conversions succeed. The result uses the current culture's
    ''' separators, e.g. 1500 and 250.5 give "1,249.50" under en-US formatting.
    ''' </summary>
    Private Sub CalculoHoras()

        If txtprycontratomantenimiento_3.Text = "" Then
            txtprycontratomantenimiento_3.Text = "0"
        End If
        If txtprycontratomantenimiento_4.Text = "" Then
            txtprycontratomantenimiento_4.Text = "0"
        End If

        Dim t5, t3, t4 As Double

        ' These conversions run before the Try, so only the subtraction and formatting fall under
        ' its message box.
        t3 = CType(txtprycontratomantenimiento_3.Text, Double)
        t4 = CType(txtprycontratomantenimiento_4.Text, Double)
        Try
            t5 = t3 - t4

            txtprycontratomantenimiento_5.Text = String.Format("{0:#,##0.00}", t5)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CalculoHoras", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Applies the label and colours for one checkbox, chosen by an upper-cased case name. Unknown
    ''' names do nothing.
    ''' </summary>
    Private Sub EstadoCheck(ByVal pCaso As String)
        Try
            Select Case pCaso.ToUpper
                Case "DESARROLLOBASE/PRESENTACION"
                    If text_6.Checked = True Then
                        text_6.Text = "Desarrollo Base"
                    ElseIf text_6.Checked = False Then
                        text_6.Text = "Presentación"
                    End If
                Case "BLOQUEADO/LIBRE"
                    ' Checking text_8 asks for confirmation. Yes shows the red "BLOQUEADO" look
                    ' and records the lock. No only shows the green "LIBRE" look and leaves
                    ' Checked as it is.
                    If text_8.Checked = True Then
                        If MessageBox.Show("A continuación se va producir un bloqueo del Proyecto.¿Estas seguro de que deseas continuar?", "Confirmar bloquo", MessageBoxButtons.YesNo, MessageBoxIcon.Hand) = Windows.Forms.DialogResult.Yes Then
                            text_8.BackColor = Color.Red
                            text_8.Text = "BLOQUEADO"
                            text_8.ForeColor = Color.White

                            'Recoger el nombre del equipo para guardarlo en la tabla historial de bloqueos
                            Process.Start(My.Application.Info.DirectoryPath & "\RECURSOS\PRY\BATH\NombreEquipo.bat").WaitForExit()

                            ' WaitForExit on the batch file above makes sure the text file with
                            ' the machine name is written before it is read here. Only its first
                            ' line is used.
                            Dim ficheroConNombreDelEquipo As String
                            ficheroConNombreDelEquipo = "C:\NombreEquipo.txt"

                            Dim leerNombreEquipo As IO.StreamReader
                            leerNombreEquipo = New IO.StreamReader(ficheroConNombreDelEquipo)

                            Dim NombreEquipo As String
                            NombreEquipo = leerNombreEquipo.ReadLine
                            leerNombreEquipo.Close()

                            ' The lock history gets today's short date, the time as HH:mm:ss, the
                            ' user, the machine name and the application folder. The cleanup batch
                            ' that follows is started without waiting for it.
                            Me.CfgProyectoHistoBloqueosInsert(idTabla, Date.Today.ToShortDateString, Format(Now, "HH:mm:ss"), idUsuario, NombreEquipo, My.Application.Info.DirectoryPath)

                            'Borrar el proceso
                            Process.Start(My.Application.Info.DirectoryPath & "\RECURSOS\PRY\BATH\BorrarFicheroEquipo.bat")
                        Else
                            text_8.BackColor = Color.Lime
                            text_8.Text = "LIBRE"
                            text_8.ForeColor = Color.Black
                        End If
                    ElseIf text_8.Checked = False Then
                        text_8.BackColor = Color.Lime
                        text_8.Text = "LIBRE"
                        text_8.ForeColor = Color.Black
                    End If
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EstadoCheck", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' First collects lines until ReadLine returns an empty string or Nothing, since in VB Nothing
    ''' = "" is True. Then, if text_7 holds a path, it rewrites the file, replacing each collected
    ''' line with the selected application id and the path on two lines. With no lines collected,
    ''' ListaLineas stays Nothing and the Catch shows the error.
    ''' </summary>
    Private Sub GuardarRutas(ByVal pNomAplicacion As String, ByVal pRuta As String, ByVal pExtension As String)
        Dim StreamWrite As IO.StreamWriter
        Dim NumRegMaxRuta As Integer = 0
        Try

            'Sacamos las lineas que hay
            Dim LeerNumLineasTxt As New IO.StringReader(pRuta & pNomAplicacion & "." & pExtension)
            Dim ListaLineas() As String
            Dim LineActual As String
            LineActual = LeerNumLineasTxt.ReadLine
            Do Until LineActual = ""

                ReDim Preserve ListaLineas(NumRegMaxRuta)
                ListaLineas(NumRegMaxRuta) = LineActual

                NumRegMaxRuta += 1

                LineActual = LeerNumLineasTxt.ReadLine

            Loop

            LeerNumLineasTxt.Close()

            If text_7.Text <> "" Then
                StreamWrite = New IO.StreamWriter(pRuta & pNomAplicacion & "." & pExtension)
                For NumRegMaxRuta = 0 To ListaLineas.Length - 1
                    ListaLineas(NumRegMaxRuta) = CInt(text_4.SelectedItem(0)) & vbCrLf & text_7.Text
                    StreamWrite.WriteLine(ListaLineas(NumRegMaxRuta))
                Next
                StreamWrite.Close()
            Else
                MessageBox.Show("No has introducido ninguna ruta.", "Selección Ruta", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        Catch ex As Exception
            'Cerramos el fichero y avisamos al usuario
            If StreamWrite IsNot Nothing Then StreamWrite.Close()
            MessageBox.Show(ex.Message, "GuardarRutas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Expects the file's first line to be a numeric application id and its second line to be a
    ''' path. The path goes into text_7 only when the id equals the first column of text_4's
    ''' selection, e.g. "2" with selection 2 fills it, while selection 1 leaves it. A missing file
    ''' or a non-numeric first line shows the no-route message.
    ''' </summary>
    Private Sub CargarRutas(ByVal pNomAplicacion As String, ByVal pRuta As String, ByVal pExtension As String)
        Dim NomFichero As String
        Dim LeerNumLineasTxt As IO.StreamReader
        Dim NumeroDeRuta As Integer
        Try
            'Sacamos las lineas que hay
            NomFichero = pRuta & pNomAplicacion & "." & pExtension
            LeerNumLineasTxt = New IO.StreamReader(NomFichero)
            NumeroDeRuta = LeerNumLineasTxt.ReadLine
            If CInt(text_4.SelectedItem(0)) = NumeroDeRuta Then
                text_7.Text = LeerNumLineasTxt.ReadLine
            End If
        Catch ex As Exception
            MessageBox.Show("La ruta a la que esta usted intentando acceder no se encuentre disponible por que no hay ninguna ruta asociada a él.Por Favor escoga una ruta para asociarla a él", "El Archivo no se encuentra", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            ' The Finally closes the reader on both success and failure. The Nothing check covers
            ' a failure inside the constructor.
            If LeerNumLineasTxt IsNot Nothing Then LeerNumLineasTxt.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Binds a combo to every row of a table by the ID/DES naming rule, e.g. "CLIENTE" binds
    ''' IDCLIENTE as the value and DESCLIENTE as the text. The members are set before the
    ''' DataSource.
    ''' </summary>
    Private Sub CargarCombo(ByVal pNombreTabla As String, ByVal pNombreCombo As CLPComboBox.ComboBoxEx)
        Try

            pNombreCombo.ValueMember = "ID" & pNombreTabla
            pNombreCombo.DisplayMember = "DES" & pNombreTabla
            pNombreCombo.DataSource = NGSQL.EjecutarSelect("SELECT * FROM " & pNombreTabla, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarCombo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Starts a new Word instance and creates a document from the file used as a template. It then
    ''' saves that document over the same path, marks it saved so closing does not prompt, and shows
    ''' Word maximised. Clearing the variable leaves Word running for the user. On failure Quit
    ''' closes the instance that was started.
    ''' </summary>
    Private Sub AbrirDocumentoWord(ByVal pRutaDocumento As String)
        Dim applicacionWord As Word.Application
        Try

            applicacionWord = New Word.Application

            With applicacionWord
                .Documents.Add(pRutaDocumento.ToString, False, 0)
                .ActiveDocument.SaveAs(pRutaDocumento.ToString)
                .ActiveDocument.Saved = True
                .WindowState = Word.WdWindowState.wdWindowStateMaximize
                .Visible = True
            End With
            applicacionWord = Nothing
        Catch ex As Exception
            If applicacionWord IsNot Nothing Then applicacionWord.Quit()
            MessageBox.Show("El Documento de Word al que usted esta accediendo no se encuentra disponible o no esta guardado correctamente", "AbrirDocumentoWord", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Inserts one lock-history row by column position, so the value order must match the table's
    ''' columns. The id comes from NGFicha.CalcularIdMaximo. Text values have their single quotes
    ''' doubled, and the integers are concatenated as they are.
    ''' </summary>
    Private Sub CfgProyectoHistoBloqueosInsert(ByVal pidCfgProyecto As Integer, ByVal pFecha As String, ByVal pHora As String, ByVal pidCfgUsuario As Integer, ByVal pEquipo As String, ByVal pRutaProyecto As String)

        Dim id As Integer
        Try
            id = NGFicha.CalcularIdMaximo("PryHistoBloqueo", NEGGeneral.General.tipoAcceso.Normal)

            NGSQL.EjecutarSQL(" INSERT INTO PryHistoBloqueo VALUES(  " & id & ", " & pidCfgProyecto & ",'" & Replace(pFecha, "'", "''") & "','" & Replace(pHora, "'", "''") & "', " _
                & pidCfgUsuario & ",'" & Replace(pEquipo, "'", "''") & "','" & Replace(pRutaProyecto, "'", "''") & "') ", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CfgProyectoHistoBloqueos_Insert", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The predefined counter check fills text_11, text_12 and text_19 only when estadoPrincipal
    ''' converts to 1. In every case that does not throw, the official number and counter id are
    ''' then copied to the financial form.
    ''' </summary>
    Private Sub ComprobarContador()
        Try
            If CInt(estadoPrincipal) = 1 Then
                NGFicha.ComprobarContadorPredefinido(text_11, text_12, text_19, idCfgCampo, tabla)
            End If
            preformFichaFin.NumOficial = text_11.Text
            preformFichaFin.idCfgContador = text_12.Text
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Comprobar Contador", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The button's Tag names the counter table to search. After the modal window closes, the
    ''' number is recomputed from the counter id in text_12 and pushed to the financial form.
    ''' </summary>
    Private Sub BtnBuscarCfgContador_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscarCfgContador.Click
        Dim tablaBusquedaCfg As String = CType(sender, KryptonButton).Tag.ToString
        Dim Formulario As PREHerramientaBuscar.FRMBuscar
        Try
            Formulario = New FRMBuscar(tablaBusquedaCfg, SplitContainer2, tabla, dtSeguridadUsuarioFicha, idUsuario, True, idCfgCampo, Nothing)
            NGGeneral.AbrirVentana(Formulario, Me, NEGGeneral.General.tipoFormulario.Modal)
            text_11.Text = NGFicha.Contador(text_12.Text, tabla)
            preformFichaFin.NumOficial = text_11.Text
            preformFichaFin.idCfgContador = text_12.Text
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarCfgContador_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Keeps the financial form's official number in step with each key released in text_11.
    ''' </summary>
    Private Sub text_11_KeyUp1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles text_11.KeyUp
        Try
            preformFichaFin.NumOficial = text_11.Text
        Catch ex As Exception
            MessageBox.Show(ex.Message, "text_11_KeyUp1", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The right outer joins keep the project row even when it has no delivery note. A null state
    ''' in the first row therefore ends the method with the boxes unchanged, and only that first row
    ''' is ever used. The second query turns the state id in text_13 into its description for
    ''' text_19.
    ''' </summary>
    Private Sub ComprobarFactura()
        Dim DtFactura As DataTable
        Try
            DtFactura = NGSQL.EjecutarSelect("SELECT AlVenta.idTipEstadoAlVenta, TipEstadoAlVenta.DesTipEstadoAlVenta FROM TipEstadoAlVenta RIGHT OUTER JOIN AlVenta ON TipEstadoAlVenta.idTipEstadoAlVenta = AlVenta.idTipEstadoAlVenta RIGHT OUTER JOIN PryAlbaranRecibido ON AlVenta.idAlVenta = PryAlbaranRecibido.idAlVenta RIGHT OUTER JOIN PryGestion ON PryAlbaranRecibido.idPryGestion = PryGestion.idPryGestion WHERE PryGestion.idPryGestion=" & idTabla, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
            If DtFactura.Rows.Count < 1 OrElse IsDBNull(DtFactura.Rows(0)(0)) Then
                Return
            Else
                text_13.Text = DtFactura.Rows(0)(0).ToString
                DtFactura = NGSQL.EjecutarSelect("SELECT TipEstadoAlVenta.DesTipEstadoAlVenta FROM TipEstadoAlVenta WHERE TipEstadoAlVenta.IDTipEstadoAlVenta=" & CInt(text_13.Text), NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
                text_19.Text = DtFactura.Rows(0)(0).ToString
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ComprobarFactura", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' An empty counter id leaves text_19 unchanged. An id with no matching counter clears it.
    ''' </summary>
    Private Sub desContador()
        Try
            If text_12.Text <> "" Then
                Dim dt As DataTable
                dt = NGSQL.EjecutarSelect("SELECT descripcion FROM cfgcontador WHERE idcfgcontador=" & CInt(text_12.Text), NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
                If dt.Rows.Count < 1 Then
                    text_19.Text = ""
                Else
                    text_19.Text = dt.Rows(0)(0).ToString
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "desContador", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

End Class
