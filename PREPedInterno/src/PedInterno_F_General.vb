' Drives the record form for one "PedInterno" row, built on the shared FormFicha base whose
' inherited state (idTabla, idUsuario, JTab, tablaRel, abiertoDesdeBusqueda) these handlers read
' and write. On load it marks the form as "normal", shows the stored closed flag on the text_10
' check box, and fills the local-site fields from CfgEmpSede. Search buttons pick their lookup
' window by button name and take the view or procedure name from the button's Tag. Combo context
' menus open a type-table editor and then reload the combo. Check-box, quantity and F1 handlers
' keep the screen in step as the user edits.
Imports NEGGeneralAdvGrid.Grid
Imports NEGGeneralAdvGrid.SQL
Imports C1.Win.C1TrueDBGrid
Imports NEGGeneral
Imports System.ComponentModel.TypeConverter

Public Class PedInterno_F_General

    Inherits PREFormFicha.FormFicha
    ''' <summary>
    ''' Helper objects created once per form and shared by the handlers below.
    ''' </summary>
    Private NGSQL As New NEGGeneralAdvGrid.SQL()
    Private NGGeneral As New NEGGeneral.General()
    Private NGFicha As New NEGFichas.General()
    ''' <summary>
    ''' Only read by the Activated handler, which needs a non-empty Name here before it clears
    ''' abiertoDesdeBusqueda.
    ''' </summary>
    Private ultimoBoton As New ComponentFactory.Krypton.Toolkit.KryptonButton   'Control que Guardamos globalmente con el último botón que pulsamos


    Private Sub TBtnAceptar_Click2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click
        Try
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnAceptar_Click2", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub TBtnCerrar_Click2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnCerrar.Click
        Try
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnCerrar_Click2", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub PedInterno_F_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        ' Both conditions must hold; when they do, the flag is cleared on this activation.
        If abiertoDesdeBusqueda = True And ultimoBoton.Name <> "" Then
            abiertoDesdeBusqueda = False
        End If

    End Sub


    Private Sub PedInterno_F_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Set before the loaders run; the header check below reads the inherited idTabla to find
        ' its row.
        tipoFormularioFicha = "normal"

        ComprobarEstadosCheckCabcera()
        CargarDatosTiendaLocal()

    End Sub

    'EVENTOS DE BOTONES
    Private Sub CuadrosBusqueda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarCfgContador.Click, BtnBuscarDestino.Click, BtnBuscarMaterial.Click

        Dim frm14 As PREHerramientaBuscar.FRMBuscar
        Dim vistaEspecial As String
        Dim nombreBoton As String
        Try
            ' A button with no Tag throws here, and the Catch shows the message instead of opening
            ' a window.
            vistaEspecial = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString
            nombreBoton = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Name.ToUpper

            Select Case nombreBoton

                Case "BTNBUSCARCFGCONTADOR"
                    ' The counter search is the only one that also passes idCfgCampo.
                    frm14 = New PREHerramientaBuscar.FRMBuscar(vistaEspecial, SplitContainer2, vistaEspecial, dtSeguridadUsuarioFicha, idUsuario, True, idCfgCampo)

                Case "BTNBUSCARDESTINO"
                    frm14 = New PREHerramientaBuscar.FRMBuscar(vistaEspecial, SplitContainer2, vistaEspecial, dtSeguridadUsuarioFicha, idUsuario, True)

                Case "BTNBUSCARMATERIAL"
                    ' For Tag "X" this builds the statement "EXEC PBuscar_X", which goes to the
                    ' search window with the tab control and tablaRel.
                    Dim Tabla_Relacionada1 As String = "EXEC PBuscar_" & BtnBuscarMaterial.Tag.ToString()
                    frm14 = New PREHerramientaBuscar.FRMBuscar(Tabla_Relacionada1, BtnBuscarMaterial.Tag.ToString(), JTab, tablaRel)

            End Select
            ' The second Select runs once AbrirVentana returns.
            Call NGGeneral.AbrirVentana(frm14, Me, 1)

            Select Case nombreBoton
                Case "BTNBUSCARCFGCONTADOR"
                    ' The form number in text_1 is regenerated from the counter setting in
                    ' text_12; if text_12 is empty, text_1 keeps its value.
                    If Me.text_12.Text <> "" Then
                        Me.text_1.Text = NGFicha.Contador(Me.text_12.Text, "PedInterno")
                    End If
            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CuadrosBusqueda_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    Private Sub CMCombo_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMCombo.ItemClicked
        Dim sql As String
        Dim combo As New CLPComboBox.ComboBoxEx()
        Dim nameEntidad As String
        Dim campoId As String
        Dim campoOpcion As String
        Dim frm14 As PREFormTablaTipo.FormTablaTipo
        Try
            ' The entity comes from the combo that opened the menu; entity "Color" would give
            ' columns "idColor" and "desColor".
            nameEntidad = CType(CType(sender, ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx).CbBuscarEntidad
            campoId = "id" & nameEntidad
            campoOpcion = "des" & nameEntidad
            combo = CType(sender, ContextMenuStrip).SourceControl

            sql = " SELECT * FROM " & nameEntidad & ""

            Select Case e.ClickedItem.Name
                Case "NuevoMenuItem"
                    ' Shown with ShowDialog, so the combo is reloaded below only after the editor
                    ' closes, and the reload includes rows added there.
                    frm14 = New PREFormTablaTipo.FormTablaTipo(nameEntidad, Me.Width, Me.Height, Me.Top)
                    With frm14
                        .ShowInTaskbar = False
                        .Dock = System.Windows.Forms.DockStyle.Fill
                        .Owner = Me
                        .NomFormularioLlamador = Me.Name
                        .ShowDialog()
                        .Dispose()
                    End With

                    Call NGFicha.CargarCombo(nameEntidad, campoId, campoOpcion, 0, combo)

            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CMCombo_ItemClicked", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    Private Sub ComprobarEstadosCheckCabcera()

        Dim NGGes As New NEGTraspasoAlmacen.General
        Dim DtBusc As New DataTable

        Try

            ' Only the first returned row is used; with no rows the check box is left as designed.
            DtBusc = NGGes.DevolverDatosTabla("PedInterno", True, "PedInterno", idTabla)

            'Encargo
            If DtBusc.Rows.Count > 0 Then
                ' A Null in Cerrado makes CBool throw, and the Catch shows it as a message.
                If CBool(DtBusc.Rows(0).Item("Cerrado")) = True Then  'Encargo CERRADO
                    ' If this changes Checked, text_10_CheckedChanged applies the same styling;
                    ' the explicit lines below also cover the case where Checked already held this
                    ' value and no event fires.
                    Me.text_10.Checked = True


                    Me.text_10.Text = "CERRADA"
                    Me.text_10.BackColor = System.Drawing.Color.Red
                    Me.text_10.ForeColor = System.Drawing.Color.White
                ElseIf CBool(DtBusc.Rows(0).Item("Cerrado")) = False Then   'Encargo ABIERTO
                    Me.text_10.Checked = False

                    Me.text_10.Text = "ABIERTA"
                    Me.text_10.BackColor = Color.Transparent
                    Me.text_10.ForeColor = Color.Black
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ComprobarEstadosCheck", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    Private Sub CargarDatosTiendaLocal()

        Dim dt As New DataTable

        Try

            ' ISNULL gives '' rather than Null for a missing name or IP, so the text boxes never
            ' receive DBNull text; IP is shown under the alias Direccion.
            dt = NGSQL.EjecutarSelect(" SELECT        idCfgEmpSede,        ISNULL(Nombre,'') as 'Nombre',        ISNULL(IP,'') as 'Direccion' " & _
                                      " FROM CfgEmpSede " & _
                                      " WHERE     (BBDDLocal = 1)")

            ' Only the first site flagged BBDDLocal = 1 is shown; with none, the three boxes stay
            ' as they were.
            If dt.Rows.Count > 0 Then
                Me.text_4.Text = dt.Rows(0).Item("idCfgEmpSede").ToString
                Me.text_5.Text = dt.Rows(0).Item("Nombre").ToString
                Me.text_6.Text = dt.Rows(0).Item("Direccion").ToString

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarDatosTiendaLocal", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub text_10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles text_10.CheckedChanged
        Try

            ' Keeps user toggles styled the same way as the state loaded in
            ' ComprobarEstadosCheckCabcera: red "CERRADA" when checked, transparent "ABIERTA"
            ' otherwise.
            If Me.text_10.Checked = True Then   'Encargo CERRADO
                Me.text_10.Text = "CERRADA"
                Me.text_10.BackColor = System.Drawing.Color.Red
                Me.text_10.ForeColor = System.Drawing.Color.White
            ElseIf Me.text_10.Checked = False Then   'Encargo ABIERTO
                Me.text_10.Text = "ABIERTA"
                Me.text_10.BackColor = Color.Transparent
                Me.text_10.ForeColor = Color.Black
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "text_10_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub chkpedinternolinea_8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkpedinternolinea_8.CheckedChanged
        Try

            ' Same closed/open styling as text_10, applied to the line-level check box.
            If Me.chkpedinternolinea_8.Checked = True Then   'Encargo CERRADO
                Me.chkpedinternolinea_8.Text = "CERRADA"
                Me.chkpedinternolinea_8.BackColor = System.Drawing.Color.Red
                Me.chkpedinternolinea_8.ForeColor = System.Drawing.Color.White
            ElseIf Me.chkpedinternolinea_8.Checked = False Then   'Encargo ABIERTO
                Me.chkpedinternolinea_8.Text = "ABIERTA"
                Me.chkpedinternolinea_8.BackColor = Color.Transparent
                Me.chkpedinternolinea_8.ForeColor = Color.Black
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "text_10_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Every key release recomputes pending as the initial quantity less the received quantity;
    ''' an empty received box becomes "0". An empty box is turned into "0" first, so pending is never left blank.
    ''' For example, typing "12" with nothing received leaves pending "12" and received "0".
    ''' </summary>
    Private Sub txtpedinternolinea_4_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpedinternolinea_4.KeyUp
        Dim inicial As Decimal
        Dim recibida As Decimal
        If txtpedinternolinea_4.Text = "" Then
            txtpedinternolinea_4.Text = "0"
        End If
        If Me.txtpedinternolinea_5.Text = "" Then
            Me.txtpedinternolinea_5.Text = "0"
        End If
        ' With initial "10" and received "3", pending becomes "7"; a negative result such as "-2"
        ' is shown as is.
        If Decimal.TryParse(Me.txtpedinternolinea_4.Text, inicial) AndAlso Decimal.TryParse(Me.txtpedinternolinea_5.Text, recibida) Then
            Me.txtpedinternolinea_6.Text = (inicial - recibida).ToString
        Else
            ' If either box holds text that is not a number, such as "1a", pending copies the
            ' initial text unchanged.
            Me.txtpedinternolinea_6.Text = Me.txtpedinternolinea_4.Text
        End If
    End Sub

    Private Sub PedInterno_F_General_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            ' A disabled toolbar leads to a help topic chosen by the selected tab key, compared in
            ' lower case; only the "pedinternolinea" tab has one, so F1 on other tabs shows
            ' nothing.
            If KryptonPanelToolBarFicha.Enabled = False Then

                Select Case JTab.SelectedTab.Key.ToLower
                    Case "pedinternolinea"
                        Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "2602")
                End Select

            Else
                ' With the toolbar enabled, F1 always opens the general topic for this form.
                Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "2601")
            End If
        End If
    End Sub
End Class
