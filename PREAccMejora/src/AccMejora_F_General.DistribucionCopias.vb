' Lets the user pick a main involved person, list every other involved person in a grid, and
' insert one AccAnexo row for each selected grid row; it also holds the form's search,
' combo-maintenance, close and help handlers. Choosing the involved-person search button reveals
' btnEnviarCopias. Clicking that button needs txtaccanexo_6 filled, and then it shows and loads
' TDBGDistribucionCopias. btnAceptar then runs MostrarDatos, which inserts the rows, hides the
' grid and refreshes. The New buttons reset that state by hiding the button and grid and reloading
' fields through TraspasoDatos. Most branches act only while tablaRel is "accanexo", and
' LanzarVentanaBusqueda records casoBusqueda so the Activated handler can reopen a search.
Imports CLPDateTimePicker
Imports CLPTextBox
Imports CLPComboBox
Imports CLPLabel
Imports System.Data.SqlClient
Imports ComponentFactory.Krypton.Ribbon
Imports Janus.Windows.GridEX
Imports Janus.Windows.TabStrip
Imports CLPCheckBox
Imports C1.Win.C1TrueDBGrid
Imports Janus.Windows.UI.Tab
Imports Janus.Windows.UI.Dock
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports PREHerramientaBuscar

Partial Public Class AccMejora_F_General

    Inherits PREFormFicha.FormFicha


    ''' <summary>
    '''     Esta función nos introduce los datos que ya existían en la BD para relaciones 1 a 1.
    ''' </summary>
    Private Sub TraspasoDatos()
        ' The left joins keep the AccAnexo row even when any person or signature-type id has no
        ' match. The values are later read by column position, so the order of this select list
        ' decides which value lands in each control.
        Dim dtTabla As New DataTable
        Dim sql As String
        sql = "SELECT AccAnexo.*,PersResponsable.Nombre,PersImplicado.Nombre,TipFirmAccRevisada.DesTipFirmAccRevisada,TipFirmAccCerrada.DesTipFirmAccCerrada,TipFirmAccAprobada.desTipFirmAccAprobada " _
               & " FROM AccAnexo " _
               & " LEFT OUTER JOIN " _
               & " PersImplicado ON AccAnexo.idPersImplicado = PersImplicado.idPersImplicado " _
               & " LEFT OUTER JOIN " _
               & " PersResponsable ON AccAnexo.idPersResponsable = PersResponsable.idPersResponsable " _
               & " LEFT OUTER JOIN " _
               & " TipFirmAccRevisada ON AccAnexo.idTipFirmAccRevisada = TipFirmAccRevisada.idTipFirmAccRevisada " _
               & " LEFT OUTER JOIN " _
               & " TipFirmAccCerrada ON AccAnexo.idTipFirmAccCerrada = TipFirmAccCerrada.idTipFirmAccCerrada " _
               & " LEFT OUTER JOIN " _
               & " TipFirmAccAprobada ON AccAnexo.idTipFirmAccAprobada = TipFirmAccAprobada.idTipFirmAccAprobada " _
               & " WHERE AccAnexo.idAccMejora =" & idTabla & ""

        ' A failure in the query or in the reads is shown as a message, and the controls keep
        ' their previous text.
        Try
            dtTabla = NegFicha.EjecutarSelect(sql)

            If dtTabla.Rows.Count > 1 Then
                txtaccanexo_6.Text = dtTabla.Rows(0).Item(6).ToString
                persimplicado_1.Text = dtTabla.Rows(0).Item(8).ToString
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TRASPASO DE DATOS", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Reads column 0 of each selected grid row as the involved-person id and inserts one copy row
    ''' for it, in selection order. With no rows selected, nothing is inserted.
    ''' </summary>
    Private Sub RecorrerDistribuirCopias()
        Dim idpersonaimplicado As Integer
        For index As Integer = 0 To TDBGDistribucionCopias.SelectedRows.Count - 1
            idpersonaimplicado = TDBGDistribucionCopias(TDBGDistribucionCopias.SelectedRows(index), 0)
            DistribuirCopias(idpersonaimplicado)
        Next index
    End Sub
    ''' <summary>
    ''' InsertarDatos shows and swallows its own errors, so a failing row produces a message and the
    ''' loop moves on to the next selected row.
    ''' </summary>
    Private Sub DistribuirCopias(ByVal idPersonaImplicado As Integer)
        Try
            InsertarDatos(idPersonaImplicado)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "DISTRIBUICIÓN COPIAS", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' The order matters: the rows are inserted first, then the selection grid is hidden, then
    ''' RefrescarGrid runs so it sees the new rows.
    ''' </summary>
    Private Sub MostrarDatos()
        Try
            RecorrerDistribuirCopias()
            EstadoDistribuicionCopias(False)
            RefrescarGrid()

        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "MOSTRAR DATOS", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    ''' <summary>
    ''' Sentencia utilizada para introducir los datos Copias.
    ''' </summary>
    Private Sub InsertarDatos(ByVal idPersonaImplicado As Integer)

        Try
            Dim sql As String
            ' Each insert takes a fresh id from CalcularIdMaximo and reuses the same header
            ' values: txtaccanexo_1, the first field of each of the three combos' selected items,
            ' and txtaccanexo_5. Selecting three people therefore yields three rows that differ
            ' only in idAccAnexo and idPersImplicado. Single quotes in the text value are doubled
            ' before it is wrapped in quotes, and a non-numeric txtaccanexo_1 makes CLng throw
            ' into the catch below.
            sql = "INSERT INTO AccAnexo ( idAccAnexo, idAccMejora, idTipFirmAccRevisada, idTipFirmAccAprobada, idTipFirmAccCerrada, idPersResponsable, idPersImplicado) " _
                  & "VALUES (" & NegFicha.CalcularIdMaximo("AccAnexo") & "," _
                  & CLng(txtaccanexo_1.Text) & "," _
                  & cmbaccanexo_2.SelectedItem(0) & "," _
                  & cmbaccanexo_3.SelectedItem(0) & "," _
                  & cmbaccanexo_4.SelectedItem(0) & ",'" _
                  & txtaccanexo_5.Text.Replace("'", "''") & "'," _
                  & idPersonaImplicado & ")"

            NegFicha.EjecutarSQL(sql)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Insertar Datos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' True shows both the label and the grid used to pick copy recipients; False hides both.
    ''' </summary>
    Private Sub EstadoDistribuicionCopias(ByVal est As Boolean)
        lbldistribuicioncopias.Visible = est
        Me.TDBGDistribucionCopias.Visible = est
    End Sub
    Private Sub AccMejora_F_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.tipoFormularioFicha = "normal"
    End Sub
    Private Sub AccMejora_F_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        ' Repeats the last search only once after the form was opened from a search, and only when
        ' Busqueda_Click recorded a button. Clearing the flag stops later activations from
        ' reopening it.
        If Me.abiertoDesdeBusqueda And Not ultimoBoton.Name = "" Then
            LanzarVentanaBusqueda(Me.casoBusqueda, Me.ultimoBoton)
            abiertoDesdeBusqueda = False
        End If
    End Sub
    Private Sub TBtnAceptar_Click2(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click, TBtnCerrar.Click
        Me.Close()
    End Sub
    Private Sub TBtnNuevo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnNuevo.Click
        ' Only the accanexo relation resets the copy workflow; other relations do nothing here.
        Select Case tablaRel
            Case "accanexo"
                Me.btnEnviarCopias.Visible = False
                EstadoDistribuicionCopias(False)
                TraspasoDatos()
        End Select
    End Sub
    Private Sub CMCombo_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) _
         Handles CMCombo.ItemClicked
        Dim cmb As New CLPComboBox.ComboBoxEx
        Dim entidadBuscar As String
        Dim campoValor As String '  'id del combo
        Dim campoTexto As String '  'des del combo
        Dim sql As String

        ' The entity comes from the combo that opened the context menu, and the id and description
        ' column names are built from it. For example, TipFirmAccCerrada gives idTipFirmAccCerrada
        ' and desTipFirmAccCerrada.
        entidadBuscar = CType(CType(sender, ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx).CbBuscarEntidad
        'el id y des del campo tabla q contiene las opciones del combo
        campoValor = "id" & entidadBuscar
        campoTexto = "des" & entidadBuscar

        cmb = CType(CType(sender, ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx)

        sql = "SELECT * " _
               & " FROM " & entidadBuscar & ""

        ' Only NuevoMenuItem is handled. A modal table editor for the entity opens, and once it
        ' closes the same combo is reloaded so that a record added there can be chosen.
        Select Case e.ClickedItem.Name
            Case "NuevoMenuItem"
                Dim FrmNuevoReg As New PREFormTablaTipo.FormTablaTipo(entidadBuscar, Me.Width, Me.Height, Me.Top)

                FrmNuevoReg.ShowInTaskbar = False
                FrmNuevoReg.Dock = DockStyle.Fill
                FrmNuevoReg.Owner = Me
                FrmNuevoReg.ShowDialog()
                FrmNuevoReg.Dispose()

                NegFicha.CargarCombo(entidadBuscar, campoValor, campoTexto, 0, cmb)

        End Select
    End Sub
    Private Sub Busqueda_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
         Handles   BtnBuscarPersonalResponsable.Click, _
                   BtnBuscarPersonalImplicado.Click, _
                   BtnBuscarPersonal.Click, _
                   BtnBuscarNoConformidad.Click

        ' The button's Tag holds the table name to search. The button is kept in ultimoBoton so
        ' the Activated handler can repeat the search.
        ultimoBoton = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton)
        LanzarVentanaBusqueda(CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString, CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton))
        ' Only the involved-person button reveals btnEnviarCopias, which starts the copy
        ' distribution.
        Select Case CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Name.ToUpper
            Case "BTNBUSCARPERSONALIMPLICADO"
                btnEnviarCopias.Visible = True
            Case Else
        End Select
    End Sub
    Public Sub LanzarVentanaBusqueda(ByVal nombretabla As String, ByVal boton As ComponentFactory.Krypton.Toolkit.KryptonButton)
        Dim buscar As FRMBuscar
        casoBusqueda = nombretabla

        ' The container given to the search window follows the button's parent. A split-panel
        ' parent uses SplitContainer2 with an extra True argument, a tab-page parent uses JTab,
        ' and any other parent leaves buscar as Nothing.
        If TypeOf boton.Parent Is SplitterPanel Then
            buscar = New FRMBuscar(nombretabla, SplitContainer2, tablaRel, dtSeguridadUsuarioFicha, idUsuario, True)
        ElseIf TypeOf boton.Parent Is UITabPage Then
            buscar = New FRMBuscar(nombretabla, JTab, tablaRel, dtSeguridadUsuarioFicha, idUsuario)
        Else
            buscar = Nothing
        End If

        NegGeneral.AbrirVentana(buscar, Me, Global.NEGGeneral.General.tipoFormulario.Busqueda)

    End Sub
    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click, btnCancelar.Click, btnNuevaRela.Click
        ' One handler serves three buttons, dispatched on the upper-cased button name; each branch
        ' acts only for the accanexo relation.
        Select Case CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Name.ToUpper
            Case "BTNACEPTAR"
                Select Case tablaRel
                    Case "accanexo"
                        MostrarDatos()

                End Select

            Case "BTNCANCELAR"
                Select Case tablaRel
                    Case "accanexo"
                        EstadoDistribuicionCopias(False)

                End Select

            ' Does the same reset as TBtnNuevo_Click for the accanexo relation.
            Case "BTNNUEVARELA"
                Select Case tablaRel
                    Case "accanexo"
                        Me.btnEnviarCopias.Visible = False
                        EstadoDistribuicionCopias(False)
                        TraspasoDatos()
                End Select
        End Select
    End Sub
    Private Sub btnEnviarCopias_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnviarCopias.Click

        Try
            ' Without a main involved person, the grid stays hidden and a message asks for one
            ' first.
            If Me.txtaccanexo_6.Text <> "" Then
                Try

                    EstadoDistribuicionCopias(True)
                    Dim sql As String
                    ' Loads every involved person except the one in txtaccanexo_6, so the main
                    ' person cannot be chosen as a copy recipient. Non-numeric text makes CLng
                    ' throw, and the inner catch reports it.
                    sql = "SELECT persimplicado.* " _
                          & "FROM persimplicado  " _
                          & "WHERE (idpersimplicado <> " & CLng(txtaccanexo_6.Text) & ")"
                    NegGeneral.CargarGrid(TDBGDistribucionCopias, sql, Global.NEGGeneral.General.tipoConsulta.S, Global.NEGGeneral.General.tipoAcceso.D)


                Catch ex As Exception
                    MessageBox.Show(ex.Message, "ENVIAR COPIAS_CLICK", MessageBoxButtons.OK, MessageBoxIcon.Information)

                End Try

            ElseIf Me.txtaccanexo_6.Text = "" Then
                MessageBox.Show("Debés elegir antes un Personal Implicado", "Personal/Implicado", MessageBoxButtons.OK, MessageBoxIcon.Information)

                EstadoDistribuicionCopias(False)

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnEnviarCopias_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub
    Private Sub AccMejora_F_General_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        'Pulsada la tecla F1 mostramos la ayuda de la ventana
        If e.KeyCode = Keys.F1 Then
            ' While the toolbar panel is disabled, the help topic follows the selected tab's key,
            ' and tabs other than the two listed show no help. Otherwise the general topic for the
            ' form opens.
            If KryptonPanelToolBarFicha.Enabled = False Then
                Select Case JTab.SelectedTab.Key.ToLower
                    Case "accanexo"
                        Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "3402")
                    Case "accplanaccionseguimiento"
                        Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "3403")
                End Select
            Else
                Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "3401")
            End If
        End If
    End Sub
End Class
