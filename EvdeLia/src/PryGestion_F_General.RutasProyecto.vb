' Event handlers and helpers for a project record form. They open modal search windows for
' budgets, clients, counters and staff, then copy the returned id and description into form
' fields. They also pick a project folder and a Word document, record project locks with the
' machine name in a history table, and show available maintenance hours. The counter fields
' text_11 and text_12 are mirrored into preformFichaFin. ComprobarFactura and desContador both
' write text_19, so whichever of them runs last sets what it shows.
Imports System.IO
Imports NEGGeneral.General
Imports NEGGeneralAdvGrid.Grid
Imports NEGGeneralAdvGrid
Imports PREMenuMDI.FRMMenuMDI
Imports NEGMenuMDI.MenuMDIGen



Imports PreFormTablaTipo.FormTablaTipo
Imports C1.Win.C1TrueDBGrid.FilterTypeEnum
Imports CLPCheckBox.CheckBoxEx
Imports C1.Win.C1TrueDBGrid.FilterOperatorEnum

Imports NEGGeneral.NGGeneral
Imports PREFormTabla.frmTabla

Imports PREHerramientaBuscar.FRMBuscar
Imports NEGFicha.NGFicha
Imports PREMessagePersonal.MessagePersonal
Imports NEGExportarContabilidad.ExportarContabilidad

Partial Public Class PryGestion_F_General
    Inherits PREFormFicha.FormFicha


#Region "Eventos No Sistema"

    ''' <summary>
    ''' Shared by the budget and client search buttons, which are told apart by their upper-cased
    ''' control name. Each opens a search window over a two-column id/description query. When the
    ''' window returns a non-empty id, the id goes into a text box (txtpryanalisis_5 or
    ''' txtpryanalisis_6) and the description into the matching display box. A sender with any other
    ''' name leaves BuscadorVentana as Nothing, and the resulting exception is shown by the Catch.
    ''' </summary>
    Private Sub BtnBuscar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnBuscarPresupuesto.Click, BtnBscCliente.Click
        Try
            Dim tipoLLamador As String
            Dim tipoRetornado As String
            Dim BuscadorVentana As FRMBuscar
            tipoLLamador = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Name.ToUpper
            If tipoLLamador = "BTNBUSCARPRESUPUESTO" Then
                BuscadorVentana = New FRMBuscar("IDPRESUPUESTO", "NUMOFICIAL", "SELECT IDPRESUPUESTO,NUMOFICIAL FROM PRESUPUESTO", , , Nothing)
            ElseIf tipoLLamador = "BTNBSCCLIENTE" Then
                BuscadorVentana = New FRMBuscar("IDCLIENTE", "RAZONSOCIAL", "SELECT IDCLIENTE,RAZONSOCIAL FROM CLIENTE", , , Nothing)
            End If
            BuscadorVentana.ShowDialog(Me)

            ' An empty id means the window was closed without a choice, so no field is changed.
            If BuscadorVentana.DevolverColID <> "" Then
                tipoRetornado = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Name.ToUpper
                If tipoRetornado = "BTNBUSCARPRESUPUESTO" Then
                    txtpryanalisis_5.Text = BuscadorVentana.DevolverColID
                    Me.presupuesto_1.Text = BuscadorVentana.DevolverColDesc
                ElseIf tipoRetornado = "BTNBSCCLIENTE" Then
                    txtpryanalisis_6.Text = BuscadorVentana.DevolverColID
                    Me.Cliente_4.Text = BuscadorVentana.DevolverColDesc
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Lets the user pick an existing project folder, starting at a fixed shared folder with folder
    ''' creation turned off. The chosen path is written to text_7 only when the dialog returns OK.
    ''' GuardarRutas reads the path from text_7.
    ''' </summary>
    Private Sub BtnRutasProyecto_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnCambiarRuta.Click
        Try
            With Me.FBBuscarProyect
                .SelectedPath = "\\servidor.example\TRABAJO\PROYECTOS VBNET2005\"
                .ShowNewFolderButton = False
                .Description = "Selecciona el Proyecto a Buscar"
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    Me.text_7.Text = .SelectedPath
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnRutasProyecto_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' One handler for two buttons. The change button picks a .doc file and stores its full path in
    ''' txtpryanalisis_4. The view button opens whatever path is currently in that box, so it
    ''' depends on a path having been set first.
    ''' </summary>
    Private Sub BtnRutasDocWord_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnCambiarRutaWord.Click, BtnVisualizarDocumento.Click
        Try
            Dim tipo As String
            tipo = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Name.ToUpper
            If tipo = "BTNCAMBIARRUTAWORD" Then
                With Me.MiPc
                    .Title = "Selecciona una Documento de Word"
                    .Filter = "Documentos (*doc)| *.doc"
                    .InitialDirectory = "c:"
                    If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                        Me.txtpryanalisis_4.Text = .FileName
                    End If
                End With
            ElseIf tipo = "BTNVISUALIZARDOCUMENTO" Then
                AbrirDocumentoWord(Me.txtpryanalisis_4.Text)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnRutasDocWord_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#Region "ESTO ES PRUEBAS ARCHIVOS INI"
    ''' <summary>
    ''' Reads the first column of the item selected in text_4. When it equals 2, the text_6 checkbox
    ''' is enabled. Any other positive value disables text_6 and unchecks it. A value of zero or
    ''' less leaves text_6 untouched.
    ''' </summary>
    Private Sub CMBAPLICACION_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        Try
            If CType(Me.text_4, ComboBox).SelectedItem(0) > 0 Then
                If CType(Me.text_4, ComboBox).SelectedItem(0) = 2 Then
                    Me.text_6.Enabled = True
                Else
                    Me.text_6.Enabled = False
                    CType(Me.text_6, Janus.Windows.EditControls.UICheckBox).Checked = False
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CMBAPLICACION_SelectedIndexChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

#End Region

#Region "Metodos No Sistema"


    ''' <summary>
    ''' Handles the combo context menu, working on whichever ComboBoxEx opened the menu.
    ''' CbBuscarEntidad gives the table name, and the key and description columns are formed as "id"
    ''' plus the table name and "des" plus the table name. For a table named Zona, for example, that
    ''' gives idZona and desZona.
    ''' </summary>
    Private Sub CMCombo_ItemClicked(ByVal sender As Object, _
                                  ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMCombo.ItemClicked

        Dim nombreTabla, ejecutarSql As String
        Dim ComboLLamador As New CLPComboBox.ComboBoxEx

        Dim frmNuevoTabla As PreFormTablaTipo.FormTablaTipo
        Dim id As String
        Dim descrip As String

        nombreTabla = CType(CType(sender, ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx).CbBuscarEntidad
        id = "id" & nombreTabla
        descrip = "des" & nombreTabla
        ComboLLamador = CType(CType(sender, ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx)
        ejecutarSql = "SELECT *  FROM " & nombreTabla & ""

        Select Case e.ClickedItem.Name
            ' Only the new-item entry is acted on. The table editing form is shown modally, owned
            ' by this form. Once it closes, the combo is reloaded from the table so any rows added
            ' there appear in the list.
            Case "NuevoMenuItem"
                'Funcion para poder sacar formularios de distintas tecnologias

                frmNuevoTabla = New PreFormTablaTipo.FormTablaTipo(nombreTabla, Me.Width, Me.Height, Me.Top)
                frmNuevoTabla.ShowInTaskbar = False
                frmNuevoTabla.Dock = DockStyle.Fill
                frmNuevoTabla.Owner = Me
                frmNuevoTabla.ShowDialog()
                NGFicha.CargarCombo(nombreTabla, id, descrip, , ComboLLamador)
        End Select

    End Sub

    ''' <summary>
    ''' Available hours are contract hours minus consumed hours, shown with two decimals and group
    ''' separators. For example, 40 contract hours and 12.5 consumed give 27.50, and 1500 contract
    ''' hours with an empty consumed box give 1,500.00 (the separators follow the current culture).
    ''' </summary>
    Private Sub CalculoHoras()
        Dim hconsumidas, hcontrato As Double
        Dim hdisponibles As Double
        Dim ex As Exception
        ' An empty box is set to 0 so that CDbl has a number to convert.
        If Me.txtprycontratomantenimiento_3.Text = "" Then
            Me.txtprycontratomantenimiento_3.Text = 0
        End If

        If Me.txtprycontratomantenimiento_4.Text = "" Then
            Me.txtprycontratomantenimiento_4.Text = 0
        End If

        ' Both conversions run before the Try, so a non-numeric entry raises its exception to the
        ' caller instead of showing this method's message box.
        hcontrato = CDbl(Me.txtprycontratomantenimiento_3.Text)
        hconsumidas = CDbl(Me.txtprycontratomantenimiento_4.Text)
        Try
            hdisponibles = hcontrato - hconsumidas

            Me.txtprycontratomantenimiento_5.Text = hdisponibles.ToString("#,##0.00")
        Catch ex
            MessageBox.Show(ex.Message, "CalculoHoras", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Creates an instance of the calling form's class by name, from the assembly name and the
    ''' DameNombres result, only to read its tipoFormulario. The already-open form with the name in
    ''' NomFormularioLlamador is then cast to the matching base class and flagged as opened from a
    ''' search. Any other tipoFormulario value flags nothing.
    ''' </summary>
    Private Sub AbrirFormularioLLamadorBusqueda()
        'Comprobar que el formulario llamador tipo de busqueda
        Dim PreForm As New PREFormTabla.frmTabla
        PreForm = Activator.CreateInstance(Nothing, My.Application.Info.AssemblyName.ToString & "." & DameNombres(NomFormularioLlamador, 3)).Unwrap
        Select Case PreForm.tipoFormulario
            Case "normal"
                CType(My.Application.OpenForms.Item(NomFormularioLlamador), PREFormFicha.FormFicha).abiertoDesdeBusqueda = True
            Case "financiero"
                CType(My.Application.OpenForms.Item(NomFormularioLlamador), PREFormFichaFinanciero.FormFichaFinanciero).abiertoDesdeBusqueda = True
            Case "simple"
                CType(My.Application.OpenForms.Item(NomFormularioLlamador), PREFormFichaSimple.FormFichaSimple).abiertoDesdeBusqueda = True
        End Select
    End Sub

    ''' <summary>
    ''' pCaso chooses which checkbox to react to, matched without regard to case. The first case
    ''' only relabels text_6 to match its checked state.
    ''' </summary>
    Private Sub EstadoCheck(ByVal pCaso As String)
        Dim ruta As String
        Dim bloqueo As StreamReader
        Dim nombre As String
        Try
            Select Case pCaso.ToUpper
                Case "DESARROLLOBASE/PRESENTACION"
                    If CType(Me.text_6, Janus.Windows.EditControls.UICheckBox).Checked = True Then
                        CType(Me.text_6, Janus.Windows.EditControls.UICheckBox).Text = "Desarrollo Base"
                    ElseIf CType(Me.text_6, Janus.Windows.EditControls.UICheckBox).Checked = False Then
                        CType(Me.text_6, Janus.Windows.EditControls.UICheckBox).Text = "Presentación"
                    End If
                ' Checking text_8 asks for confirmation before locking. On Yes it turns red with
                ' the text BLOQUEADO and a lock history row is written. On No it shows LIBRE
                ' again, even though the checkbox itself stays checked. Unchecking always shows
                ' LIBRE with no history row.
                Case "BLOQUEADO/LIBRE"
                    If CType(Me.text_8, Janus.Windows.EditControls.UICheckBox).Checked = True Then
                        If MessageBox.Show("A continuación se va producir un bloqueo del Proyecto.¿Estas seguro de que deseas continuar?", "Confirmar bloquo", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = Windows.Forms.DialogResult.Yes Then
                            CType(Me.text_8, Janus.Windows.EditControls.UICheckBox).BackColor = Color.Red
                            CType(Me.text_8, Janus.Windows.EditControls.UICheckBox).Text = "BLOQUEADO"
                            CType(Me.text_8, Janus.Windows.EditControls.UICheckBox).ForeColor = Color.White
                            ' WaitForExit holds the lock steps until the batch file has finished,
                            ' because the text file read below must exist before it is opened.
                            Process.Start(My.Application.Info.DirectoryPath & "\RECURSOS\PRY\BATH\NombreEquipo.bat").WaitForExit()
                            ' The machine name is taken from the first line of this file, read
                            ' once the batch file has finished, and goes into the lock
                            ' history row.
                            ruta = "C:\NombreEquipo.txt"
                            bloqueo = New StreamReader(ruta)
                            nombre = bloqueo.ReadLine
                            bloqueo.Close()
                            ' The time uses "hh", which is a 12-hour clock with no AM/PM marker,
                            ' so 14:05:00 is stored as 02:05:00.
                            CfgProyectoHistoBloqueosInsert(Me.idTabla, Date.Today.ToShortDateString, Format(Now, "hh:mm:ss"), idUsuario, nombre, My.Application.Info.DirectoryPath)
                            ' The cleanup batch file is started without waiting, after the name
                            ' has already been read and stored.
                            Process.Start(My.Application.Info.DirectoryPath & "\RECURSOS\PRY\BATH\BorrarFicheroEquipo.bat")
                        Else
                            CType(Me.text_8, Janus.Windows.EditControls.UICheckBox).BackColor = Color.Lime
                            CType(Me.text_8, Janus.Windows.EditControls.UICheckBox).Text = "LIBRE"
                            CType(Me.text_8, Janus.Windows.EditControls.UICheckBox).ForeColor = Color.Black
                        End If

                    ElseIf CType(Me.text_8, Janus.Windows.EditControls.UICheckBox).Checked = False Then
                        CType(Me.text_8, Janus.Windows.EditControls.UICheckBox).BackColor = Color.Lime
                        CType(Me.text_8, Janus.Windows.EditControls.UICheckBox).Text = "LIBRE"
                        CType(Me.text_8, Janus.Windows.EditControls.UICheckBox).ForeColor = Color.Black
                    End If
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EstadoCheck", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' The StringReader walks the lines of the composed path string itself, not the file's
    ''' contents. Each line read becomes one element of Array. Reading stops at the first empty
    ''' line, or at the end where ReadLine returns Nothing, which compares equal to "".
    ''' </summary>
    Private Sub GuardarRutas(ByVal pNomAplicacion As String, ByVal pRuta As String, ByVal pExtension As String)
        Dim Array() As String
        Dim i As Integer = 0
        Try

            Dim rutaFichero As New StringReader(pRuta & pNomAplicacion & "." & pExtension)
            Dim texto = rutaFichero.ReadLine
            Do Until texto = ""
                ReDim Preserve Array(i)
                Array(i) = texto
                i += 1
                texto = rutaFichero.ReadLine
            Loop
            rutaFichero.Close()

            ' For each collected element, the file at the composed path is rewritten with two
            ' lines: the first column of the text_4 selection as an integer, then the path in
            ' text_7. CargarRutas reads back exactly this layout. An empty text_7 leaves the file
            ' alone and warns the user.
            If Me.text_7.Text <> "" Then
                Dim fichero As New StreamWriter(pRuta & pNomAplicacion & "." & pExtension)
                For i = 0 To Array.Length - 1
                    Array(i) = CType(text_4.SelectedItem(0), Integer) & vbCrLf & Me.text_7.Text
                    fichero.WriteLine(Array(i))
                Next
                fichero.Close()
            Else
                MessageBox.Show("No has introducido ninguna ruta.", "Selección Ruta", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        Catch Ex As Exception
            MessageBox.Show(Ex.Message, "GuardarRutas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Expects a file at pRuta &amp; pNomAplicacion &amp; "." &amp; pExtension whose first line is
    ''' an integer and whose second line is a path. Only when that integer matches the first column
    ''' of the text_4 selection is the path copied into text_7. Otherwise text_7 keeps its value. A
    ''' missing file or a non-numeric first line shows the "no route associated" message.
    ''' </summary>
    Private Sub CargarRutas(ByVal pNomAplicacion As String, ByVal pRuta As String, ByVal pExtension As String)
        Dim texto As StreamReader
        Dim ruta As String
        Dim NumEncontrado As Integer
        Try
            ruta = pRuta & pNomAplicacion & "." & pExtension
            texto = New StreamReader(ruta)
            NumEncontrado = CType(texto.ReadLine, Integer)
            If CType(text_4.SelectedItem(0), Integer) = NumEncontrado Then

                Me.text_7.Text = texto.ReadLine
                ' Exit Sub inside the Try still runs the Finally block, so the reader is closed on
                ' this path too.
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show("La ruta a la que esta usted intentando acceder no se encuentre disponible por que no hay ninguna ruta asociada a él.Por Favor escoga una ruta para asociarla a él", "El Archivo no se encuentra", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            If texto IsNot Nothing Then texto.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Binds a combo to every row of the named table, assuming the key column is ID plus the table
    ''' name and the display column is DES plus the table name. The members are set before
    ''' DataSource so the binding uses them when the rows arrive.
    ''' </summary>
    Private Sub CargarCombo(ByVal pNombreTabla As String, ByVal pNombreCombo As CLPComboBox.ComboBoxEx)
        Try
            pNombreCombo.ValueMember = "ID" & pNombreTabla
            pNombreCombo.DisplayMember = "DES" & pNombreTabla
            pNombreCombo.DataSource = NGSQL.EjecutarSelect("SELECT * FROM " & pNombreTabla, tipoAcceso.usuario)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarCombo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Documents.Add treats the file as a template and opens a new document based on it. SaveAs
    ''' then writes that document back over the same path, and Saved = True stops Word from asking
    ''' to save again. The instance is made visible and maximised, and the local reference is then
    ''' released while the window stays open.
    ''' </summary>
    Private Sub AbrirDocumentoWord(ByVal pRutaDocumento As String)
        Try
            Dim WAP As Word.Application = New Word.ApplicationClass
            With WAP
                .Documents.Add(pRutaDocumento, False, 0)
                .ActiveDocument.SaveAs(pRutaDocumento)
                .ActiveDocument.Saved = True

                .WindowState = Word.WdWindowState.wdWindowStateMaximize
                .Visible = True
            End With
            WAP = Nothing
        Catch ex As Exception
            MessageBox.Show("El Documento de Word al que usted esta accediendo no se encuentra disponible o no esta guardado correctamente", "AbrirDocumentoWord", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Adds one PryHistoBloqueo row, with its id taken from NGFicha.CalcularIdMaximo. The INSERT
    ''' gives no column list, so the values must follow the table's column order: id, project, date,
    ''' time, user, machine, application path. Text values have single quotes doubled inside their
    ''' literals.
    ''' </summary>
    Private Sub CfgProyectoHistoBloqueosInsert(ByVal pidCfgProyecto As Integer, ByVal pFecha As String, ByVal pHora As String, ByVal pidCfgUsuario As Integer, ByVal pEquipo As String, ByVal pRutaProyecto As String)
        Dim vlvlID As Integer
        Try

            vlvlID = NGFicha.CalcularIdMaximo("PryHistoBloqueo", 0)
            NGSQL.EjecutarSQL(" INSERT INTO PryHistoBloqueo VALUES(  " & vlvlID & ", " & pidCfgProyecto & ",'" & Replace(pFecha, "'", "''") & "','" & Replace(pHora, "'", "''") & "', " & pidCfgUsuario & ",'" & Replace(pEquipo, "'", "''") & "','" & Replace(pRutaProyecto, "'", "''") & "') ", tipoAcceso.usuario)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CfgProyectoHistoBloqueos_Insert", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#Region "Comprobar Contador"
    ''' <summary>
    ''' Re-evaluates the predefined counter only when estadoPrincipal converts to 1. In every case
    ''' it then copies the official number and counter id into preformFichaFin. An empty or
    ''' non-numeric text_12 makes CInt throw, which is reported by the Catch.
    ''' </summary>
    Private Sub ComprobarContador()
        Try
            If CType(estadoPrincipal, Integer) = 1 Then
                NGFicha.ComprobarContadorPredefinido(text_11, text_12, text_19, idCfgCampo, tabla)
            End If
            preformFichaFin.NumOficial = text_11.Text
            preformFichaFin.idCfgContador = CInt(text_12.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Comprobar Contador", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' The button's Tag names the table to search. After the search window closes, text_12 is
    ''' expected to hold the chosen counter id. The official number is recomputed from it, and both
    ''' values are pushed to preformFichaFin. Reading Tag happens before the Try, so a missing Tag
    ''' is not caught here.
    ''' </summary>
    Private Sub BtnBuscarCfgContador_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnBuscarCfgContador.Click
        Dim tablaBuscador As String
        tablaBuscador = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString
        Try

            Dim BuscadorVentana As New PREHerramientaBuscar.FRMBuscar(tablaBuscador, Me.SplitContainer2, Me.tabla, dtSeguridadUsuarioFicha, idUsuario, True, idCfgCampo)

            NGGeneral.AbrirVentana(BuscadorVentana, Me)
            text_11.Text = NGFicha.Contador(CInt(text_12.Text), tabla)
            preformFichaFin.NumOficial = text_11.Text
            preformFichaFin.idCfgContador = CInt(text_12.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarCfgContador_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps preformFichaFin.NumOficial equal to text_11 after every key release, including manual
    ''' edits.
    ''' </summary>
    Private Sub text_11_KeyUp1(ByVal sender As Object, ByVal e As KeyEventArgs) Handles text_11.KeyUp
        preformFichaFin.NumOficial = text_11.Text
    End Sub
#End Region
#Region "Comprobar Factura"
    ''' <summary>
    ''' The RIGHT OUTER JOINs start from PryGestion, so the current project returns a row even when
    ''' it has no received delivery note. In that case the state column is NULL and the method
    ''' exits, leaving text_13 and text_19 as they were.
    ''' </summary>
    Private Sub ComprobarFactura()
        Dim dtComprobarFat As DataTable
        'Comprobar estado
        dtComprobarFat = NGSQL.EjecutarSelect("SELECT AlVenta.idTipEstadoAlVenta, TipEstadoAlVenta.DesTipEstadoAlVenta FROM TipEstadoAlVenta RIGHT OUTER JOIN AlVenta ON TipEstadoAlVenta.idTipEstadoAlVenta = AlVenta.idTipEstadoAlVenta RIGHT OUTER JOIN PryAlbaranRecibido ON AlVenta.idAlVenta = PryAlbaranRecibido.idAlVenta RIGHT OUTER JOIN PryGestion ON PryAlbaranRecibido.idPryGestion = PryGestion.idPryGestion WHERE PryGestion.idPryGestion=" & idTabla, tipoAcceso.usuario)
        If dtComprobarFat.Rows.Count < 1 OrElse IsDBNull(dtComprobarFat.Rows(0).Item(0)) Then
            Exit Sub
        End If
        ' The state id goes to text_13, and its description is looked up separately and written to
        ' text_19, the same box desContador fills. The second lookup reads Rows(0) directly, so it
        ' relies on that state id existing in TipEstadoAlVenta.
        Me.text_13.Text = dtComprobarFat.Rows(0).Item(0)
        dtComprobarFat = NGSQL.EjecutarSelect("SELECT TipEstadoAlVenta.DesTipEstadoAlVenta FROM TipEstadoAlVenta WHERE TipEstadoAlVenta.IDTipEstadoAlVenta=" & CInt(Me.text_13.Text), tipoAcceso.usuario)
        Me.text_19.Text = dtComprobarFat.Rows(0).Item(0)
    End Sub
#End Region
#Region "Mostrar Des Contador"
    ''' <summary>
    ''' Shows the description of the counter whose id is in text_12. An empty text_12 leaves text_19
    ''' unchanged, while an id with no matching row clears it.
    ''' </summary>
    Private Sub desContador()
        Dim dtDContador As DataTable
        If Me.text_12.Text <> "" Then
            dtDContador = NGSQL.EjecutarSelect("SELECT descripcion FROM cfgcontador WHERE idcfgcontador=" & CInt(Me.text_12.Text), tipoAcceso.usuario)
            If dtDContador.Rows.Count < 1 Then
                Me.text_19.Text = ""
            Else
                Me.text_19.Text = dtDContador.Rows(0).Item(0)
            End If
        End If
    End Sub
#End Region

    Private Sub UiTabPage12_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UiTabPage12.Click

    End Sub

#End Region

    ''' <summary>
    ''' ultimoBoton is set before the search is launched, and the search window is given the
    ''' button's Tag as the table to search. Afterwards the three name fields are joined with single
    ''' spaces, so A, B and C become "A B C". An empty field still leaves its spaces.
    ''' </summary>
    Private Sub BtnBuscarPersonal_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnBuscarPersonal.Click
        Try
            ultimoBoton = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton)
            LanzarVentanaBusqueda(CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString, CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton))
            Me.personal_7.Text = personal_8.Text & " " & personal_9.Text & " " & personal_10.Text
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Busqueda_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub UiTabPage1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UiTabPage1.Click

    End Sub

    ''' <summary>
    ''' Lists only budgets not yet linked to any project: the RIGHT OUTER JOIN keeps every budget,
    ''' and PryGestion.idPryGestion IS NULL drops those that have one. RazonSocial is passed as an
    ''' extra column so the client name comes back from the search window as DevolverColOpcional1.
    ''' </summary>
    Private Sub BtnPresupuesto_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnPresupuesto.Click
        Dim nomCampoBusqueda, nomCampoFijar As String
        Dim sqlText As String
        Dim nomTabla As String

        nomTabla = "PRESUPUESTO"
        nomCampoFijar = "NUMOFICIAL"
        sqlText = "SELECT Presupuesto.IDPRESUPUESTO, Presupuesto.NUMOFICIAL, RAZONSOCIAL FROM PryGestion RIGHT OUTER JOIN Presupuesto ON PryGestion.idPresupuesto = Presupuesto.idPresupuesto WHERE (PryGestion.idPryGestion IS NULL)"
        Dim BuscadorVentana As New FRMBuscar("id" & nomTabla, nomCampoFijar, sqlText, "RazonSocial")
        BuscadorVentana.ShowDialog(Me)
        If BuscadorVentana.DevolverColID <> "" Then
            Me.text_17.Text = BuscadorVentana.DevolverColID
            Me.txtDesPre.Text = BuscadorVentana.DevolverColDesc
            Me.txtClientePre.Text = BuscadorVentana.DevolverColOpcional1
            Dim dtCliente As DataTable
            ' The client is found by its company name, and the first matching row supplies the id
            ' in text_18. Finding a client also disables BtnCliente. When no client matches,
            ' text_18 and BtnCliente are left as they were.
            dtCliente = NGSQL.EjecutarSelect("SELECT * FROM CLIENTE WHERE RAZONSOCIAL='" & Replace(BuscadorVentana.DevolverColOpcional1, "'", "''") & "'", tipoAcceso.usuario)
            If dtCliente.Rows.Count > 0 Then
                Me.text_18.Text = dtCliente.Rows(0).Item("IDCLIENTE")
                Me.BtnCliente.Enabled = False
            End If
        End If
    End Sub
End Class
