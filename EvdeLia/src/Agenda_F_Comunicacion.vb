' Shows one agenda entry as a form: its description, date, times and classification, the
' personnel, clients, suppliers and projects linked to it, and any record the entry points to. The
' constructors either fill the fields from the first row of a selected view or create a new entry
' in the database at once; both set IdAgendaActual, which every later query and statement filters
' on. The message page lists the linked parties as button-bar items, while the involved page
' offers candidate grids where a double-click adds a link, and a double-click in the linked grid
' removes one; each change reloads both grids, because the candidate queries leave out parties
' already linked. Aceptar writes the edited fields back to AgeDiario, sends a notice through
' ENVIOMENSAJE for every network equipment name of the linked personnel, and closes the form. Most
' methods catch their own errors and show them in a message box titled with the method name, so a
' failing step leaves the form open.
Imports NEGFichas
Imports NEGGeneral
Public Class Agenda_F_Comunicacion
    ''' <summary>
    ''' Key of the AgeDiario row being shown. It is set by RellenarText or NuevaCita, and every
    ''' SELECT, INSERT and DELETE in the form builds its filter from it.
    ''' </summary>
    Dim IdAgendaActual As Integer
    Dim Propietario As Boolean
    Public Nuevo As Boolean

    Dim negocioFichas As New NEGFichas.General
    ''' <summary>
    ''' Personnel id passed to the constructors. NuevaCita links it to a new entry, and
    ''' CargarInformacionRelacionada passes it on to CargarGrid.
    ''' </summary>
    Dim idUsuAge As Integer
    ''' <summary>
    ''' Holds the result of the last CargarBntRelaciones query; each call replaces it.
    ''' </summary>
    Dim dtInvolucrados As New DataTable
    Dim negocioGeneral As New NEGGeneral.General
#Region "Metodos y Funciones"
    ''' <summary>
    ''' Order matters here. The linked-personnel grid and the owner's name need IdAgendaActual,
    ''' which the constructor has already set. The related-record panel is decided last, after the
    ''' message page has been selected.
    ''' </summary>
    Private Sub Agenda_F_Comunicacion_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' The form opens on the personnel tab, so the linked grid starts with RLAgePer rows.
            Call CargarGridInvolucrados("RLAgePer")
            KrNavAgenda.SelectedPage = Me.KrPageMensaje
            CargarNombreUsuarioAgenda()
            CargarInformacionRelacionada()
            negocioGeneral.CargarEstilosGridNaranja(TDBGInvolucradas)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Agenda_F_Comunicacion_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Reads idTablaRel, nomTablaRel and nomFormulario from the entry's AgeDiario row. When
    ''' idTablaRel is set, the entry points to a row in another table, and that row is shown in
    ''' TDBGPrueba, filtered to its id. When idTablaRel is null, the lower panel is collapsed and
    ''' the description box grows to fill the space. When the entry has no AgeDiario row at all, the
    ''' panel is left as the designer set it.
    ''' </summary>
    Private Sub CargarInformacionRelacionada()

        Dim dtInfoRel As New DataTable
        Dim dtClasificacion As New DataTable
        Dim NumFilas As Integer


        Dim generalRel As New NEGGeneral.General
        Dim idTablaRel As Integer
        Dim nomTablaRel, nomFormulario As String
        Dim NuevoId As Integer
        Try

            dtInfoRel = negocioFichas.EjecutarSelect( _
            " Select idTablaRel, nomtablaRel,nomFormulario FROM AgeDiario  WHERE idAgediario=" & IdAgendaActual & " ", NEGGeneral.General.tipoAcceso.Empresa)
            If dtInfoRel.Rows.Count > 0 Then
                ' Only the id column is tested for DBNull. The table and form names are read with
                ' ToString, so a null there becomes an empty string.
                If Not dtInfoRel.Rows(0).Item(0) Is DBNull.Value Then
                    idTablaRel = dtInfoRel.Rows(0).Item(0)
                    nomTablaRel = dtInfoRel.Rows(0).Item(1).ToString
                    nomFormulario = dtInfoRel.Rows(0).Item(2).ToString
                    generalRel.CargarEstilosGridNaranja(Me.TDBGPrueba)
                    ' The key column is "id" plus the table name. For a table named X and
                    ' idTablaRel 7, the query is "SELECT TOP 1 * FROM X WHERE idX=7".
                    dtClasificacion = negocioFichas.EjecutarSelect(" SELECT TOP 1 *  FROM " & nomTablaRel & "  WHERE id" & nomTablaRel & "=" & idTablaRel & "", NEGGeneral.General.tipoAcceso.Empresa)
                    If dtClasificacion.Rows.Count > 0 Then
                        ' Column 1 of the matched row, which is the column after the one selected
                        ' first, is the value passed to CargarGrid as the relation id.
                        NuevoId = dtClasificacion.Rows(0).Item(1)

                        Call generalRel.CargarGrid(Me.TDBGPrueba, nomFormulario, NEGGeneral.General.tipoConsulta.Relacionada, NEGGeneral.General.tipoAcceso.Empresa, NuevoId, nomTablaRel, idUsuAge, True)
                        ' Filtering the key column to idTablaRel narrows the loaded grid to the
                        ' single related row.
                        Me.TDBGPrueba.Columns("id" & nomTablaRel).FilterText = idTablaRel.ToString
                        ' The split caption is the external name that CfgCampo, in the
                        ' configuration database, gives the internal table name. If CfgCampo has
                        ' no such row, Rows(0) throws and the catch below shows the message.
                        Me.TDBGPrueba.Splits(0).Caption = negocioFichas.EjecutarSelect("SELECT     NombreExterno FROM         CfgCampo WHERE     (NombreInterno = '" & nomTablaRel & "')", NEGGeneral.General.tipoAcceso.Configuracion).Rows(0).Item(0).ToString
                    End If

                    Me.SplitContainer5.Panel2Collapsed = False
                Else
                    ' The 20-pixel margin keeps the enlarged description box inside the panel it
                    ' now fills.
                    Me.SplitContainer5.Panel2Collapsed = True
                    Me.text_1.Height = Me.SplitContainer5.Panel2.Height - 20
                End If

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarInformacionRelacionada", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Shows, in txtEnviadoPor, the full name of the personnel linked with Propietario = 1. If no
    ''' owner row exists, Rows(0) throws and the error appears in a message box, with the field left
    ''' unchanged.
    ''' </summary>
    Private Sub CargarNombreUsuarioAgenda()
        Try
            ' The three name parts are joined without ISNULL. A null surname therefore makes the
            ' whole name null.
            txtEnviadoPor.Text = negocioFichas.EjecutarSelect(" SELECT " & _
                                  "Nombre + ' ' + Apellido1 + ' ' + Apellido2  " & _
                                  "FROM " & _
                                      "RLAgePer INNER JOIN   " & _
                                            "Personal ON RLAgePer.idPersonal = Personal.idPersonal " & _
                                "WHERE    (RLAgePer.idAgeDiario =  " & IdAgendaActual & ") AND (RLAgePer.Propietario = 1) ", NEGGeneral.General.tipoAcceso.Empresa).Rows(0).Item(0)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarNombreUsuarioAgenda", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#Region "New()"
    ''' <summary>
    ''' Opens an existing entry. Columns 0 to 6 of the first row of the view fill the fields, and
    ''' column 0 also becomes IdAgendaActual.
    ''' </summary>
    Public Sub New(ByVal dtCitaSeleccionada As DataView, ByVal IdUsuarioAgenda As Integer)

        ' Este llamado es exigido por el diseñador.
        InitializeComponent()
        Try
            idUsuAge = IdUsuarioAgenda

            ' A failure in RellenarText is reported there and does not reach this Try, so
            ' construction always completes.
            RellenarText(dtCitaSeleccionada)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Sub New", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' As the agenda (PREAgenda.Agenda_T_Comunicacion) opens a selected entry: also whether the agenda's person owns it,
    ''' the program that shows the agenda and the day it shows (the entry's own dates come from its row).
    ''' </summary>
    Public Sub New(ByVal dtCitaSeleccionada As DataView, ByVal IdUsuarioAgenda As Integer, ByVal pPropietario As Boolean, ByVal aplicacion As String, ByVal DiaActual As String)
        ' Runs the two-argument constructor first, so the fields and IdAgendaActual are set before
        ' the owner flag is stored. The aplicacion and DiaActual arguments are not used here.
        Me.New(dtCitaSeleccionada, IdUsuarioAgenda)
        Propietario = pPropietario
    End Sub
    ''' <summary>
    ''' Creates a new entry dated Fecha for the given personnel. NuevaCita runs during construction,
    ''' so the database rows exist before the form is shown.
    ''' </summary>
    Public Sub New(ByVal Fecha As String, ByVal IdUsuarioAgenda As Integer)

        ' Este llamado es exigido por el diseñador.
        InitializeComponent()
        Try
            idUsuAge = IdUsuarioAgenda
            ' The date is set before NuevaCita runs; NuevaCita itself sets only the id box.
            text_2.Text = Fecha
            NuevaCita()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Sub New", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region
    ''' <summary>
    ''' A new entry is written immediately and Aceptar later only updates it. Only the description
    ''' is cleared, so date, times and classification carry over from the previous entry; the page
    ''' shown is reloaded for the new entry, and the other page reloads when it is opened.
    ''' </summary>
    Private Sub TBtnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnNuevo.Click
        Try
            ' NuevaCita replaces IdAgendaActual, so the page reload below and any later Aceptar
            ' apply to the new entry.
            NuevaCita()
            Call BorrarCajas()
            ' Calls the page handler directly, because the selected page does not change and no
            ' event would fire.
            Call KryptonNavigator1_SelectedPageChanged(sender, e)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnNuevo_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub TBtnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnCerrar.Click
        Try
            Me.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnCerrar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds whatever the newly selected page shows for the current entry. The message page gets
    ''' four button-bar groups of linked parties. The involved page reloads all four candidate
    ''' grids, moves to the personnel tab and reloads the personnel links.
    ''' </summary>
    Private Sub KryptonNavigator1_SelectedPageChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KrNavAgenda.SelectedPageChanged
        Dim sql, NomCampo As String
        Try

            Select Case KrNavAgenda.SelectedPage.Name.ToString
                Case "KrPageMensaje"


                    ' ISNULL around each name part keeps the joined name from becoming null when a
                    ' surname is missing.
                    sql = " SELECT   " & _
                        " Personal.idPersonal,  " & _
                        " ISNULL(Personal.Nombre, '') + ' ' + ISNULL(Personal.Apellido1, '') + ' ' + ISNULL(Personal.Apellido2, '') AS NOMBRE  " & _
                        " FROM     Personal INNER JOIN          " & _
                        " RLAgePer ON Personal.idPersonal = RLAgePer.idPersonal  " & _
                        " WHERE    (RLAgePer.idAgeDiario = " & IdAgendaActual & ")"

                    ' The group name passed in must match a group key in BntRelaciones, or the
                    ' Groups lookup fails.
                    Call CargarBntRelaciones("Personal", sql)

                    sql = " SELECT   " & _
                       " Cliente.idCliente,  " & _
                       " Cliente.Nombre  " & _
                       " FROM     RLAgeCli INNER JOIN          " & _
                       " Cliente ON RLAgeCli.idCliente = Cliente.idCliente  " & _
                       " WHERE    (RLAgeCli.idAgeDiario = " & IdAgendaActual & ")"

                    Call CargarBntRelaciones("Cliente", sql)

                    sql = "SELECT   " & _
                       " Proveedor.idProveedor,  " & _
                       " Proveedor.Nombre  " & _
                       " FROM     RLAgePro INNER JOIN          " & _
                       " Proveedor ON RLAgePro.idProveedor = Proveedor.idProveedor  " & _
                       " WHERE    (RLAgePro.idAgeDiario = " & IdAgendaActual & ")"

                    Call CargarBntRelaciones("Proveedor", sql)

                    sql = " SELECT   PryGestion.idPryGestion,  " & _
                       " PryGestion.Nombre  " & _
                       " FROM     RLAgePry INNER JOIN          " & _
                       " PryGestion ON RLAgePry.idPryGestion = PryGestion.idPryGestion  " & _
                       " WHERE    (RLAgePry.idAgeDiario = " & IdAgendaActual & ")"

                    Call CargarBntRelaciones("PryGestion", sql)


                Case "KrPageInvolucrados"

                    Call CargarPersonal()
                    Call CargarProveedores()
                    Call CargarClientes()
                    Call CargarProyectos()

                    KrPersonal.Select()
                    ' Switching to the first tab may also raise
                    ' KrNavigatorInvolucrados_SelectedPageChanged, which reloads the same grids a
                    ' second time.
                    KrNavigatorInvolucrados.SelectedPage = KrNavigatorInvolucrados.Pages(0)

                    Call CargarGridInvolucrados("RLAgePer")

                Case Else


            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "KryptonNavigator1_SelectedPageChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the candidate grid and the linked grid for the tab that has just been chosen. The
    ''' tab's Tag is compared in upper case. Tags other than the four shown change nothing.
    ''' </summary>
    Private Sub KrNavigatorInvolucrados_SelectedPageChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles KrNavigatorInvolucrados.SelectedPageChanged
        Try
            ' Skips the work while the navigator is still being created, when the page changes
            ' before the form and its data are ready.
            If KrNavigatorInvolucrados.Created Then
                Select Case KrNavigatorInvolucrados.SelectedPage.Tag.ToString.ToUpper
                    Case "PERSONAL"
                        Call CargarPersonal()

                        Call CargarGridInvolucrados("RLAgePer")
                    Case "CLIENTES"
                        Call CargarClientes()
                        Call CargarGridInvolucrados("RLAgeCli")
                    Case "PROYECTOS"
                        Call CargarProyectos()
                        Call CargarGridInvolucrados("RLAgePry")
                    Case "PROVEEDORES"
                        Call CargarProveedores()
                        Call CargarGridInvolucrados("RLAgePro")

                End Select
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "KrNavigatorInvolucrados_SelectedPageChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub TDBGInvolucradas_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDBGInvolucradas.DoubleClick
        Try
            ' Column 1 holds the party's own id, while column 0 holds the hidden relation key. The
            ' cell text is converted to Integer on the call, so an empty row throws and the catch
            ' reports it.
            Call EliminarPersonaInvolucrada(TDBGInvolucradas.Columns(1).CellText(TDBGInvolucradas.Row))
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TDBGInvolucradas_DoubleClick", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Links the chosen person to the entry. It then reloads the linked grid and the candidate
    ''' grid, so the person moves from one list to the other.
    ''' </summary>
    Private Sub TDBGridPersonal_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDBGridPersonal.DoubleClick
        Try
            ' Column 0 is the hidden id column of the candidate grid.
            Call AgregarPersonaCita("Personal", TDBGridPersonal.Columns(0).CellText(TDBGridPersonal.Row))

            Call CargarGridInvolucrados("RLAgePer")
            Call CargarPersonal()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TDBGridPersonal_DoubleClick", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as for personnel, using RLAgeCli and the client grid.
    ''' </summary>
    Private Sub TDBGridClientes_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDBGridClientes.DoubleClick
        Try
            Call AgregarPersonaCita("Cliente", TDBGridClientes.Columns(0).CellText(TDBGridClientes.Row))

            Call CargarGridInvolucrados("RLAgeCli")
            Call CargarClientes()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TDBGridResidentes_DoubleClick", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Same flow, using RLAgePry and the project grid.
    ''' </summary>
    Private Sub TDBGridProyectos_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDBGridProyectos.DoubleClick
        Try
            Call AgregarPersonaCita("PryGestion", TDBGridProyectos.Columns(0).CellText(TDBGridProyectos.Row))

            Call CargarGridInvolucrados("RLAgePry")
            Call CargarProyectos()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TDBGridResidentes_DoubleClick", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Same flow, using RLAgePro and the supplier grid.
    ''' </summary>
    Private Sub TDBGridProveedores_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDBGridProveedores.DoubleClick
        Try
            Call AgregarPersonaCita("Proveedor", TDBGridProveedores.Columns(0).CellText(TDBGridProveedores.Row))

            Call CargarGridInvolucrados("RLAgePro")
            Call CargarProveedores()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TDBGridResidentes_DoubleClick", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the form into the existing AgeDiario row, notifies the linked personnel, and closes
    ''' the form. If the id or classification box is not numeric, CInt throws before anything is
    ''' written and the form stays open.
    ''' </summary>
    Private Sub TBtnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click
        Try
            Dim idAgenda As Integer = CInt(text_0.Text)
            Dim idClasificacion As Integer = CInt(text_5.Text)
            ' Text values have their single quotes doubled so they stay inside the SQL literals.
            ' The times are written in the short time format of the current culture.
            negocioFichas.EjecutarSQL("UPDATE Agediario SET  Descripcion= '" & (text_1.Text.Replace("'", "''")) & "',  Fecha='" & text_2.Text.Replace("'", "''") & "',  HoraInicio='" & dt_3.Value.ToShortTimeString().Replace("'", "''") & "',  HoraFinal='" & dt_4.Value.ToShortTimeString().Replace("'", "''") & "',  idClasificacionAgeDiario=" & idClasificacion.ToString() & "   WHERE (idagediario=" & idAgenda.ToString() & ") ", NEGGeneral.General.tipoAcceso.Empresa)
            Dim dt As New DataTable

            ' One row is returned for each network equipment name of each person linked to the
            ' entry, so someone with two names is notified twice.
            dt = negocioFichas.EjecutarSelect(" SELECT UpdateEquipoRed.Nombre  FROM UpdateEquipoRed INNER JOIN       RLAgePer ON UpdateEquipoRed.idPersonal = RLAgePer.idPersonal  WHERE (idagediario=" & idAgenda.ToString() & ")", NEGGeneral.General.tipoAcceso.Empresa)

            For i As Integer = 0 To dt.Rows.Count - 1
                ' The name is passed as the second argument, with its quotes doubled. The message
                ' text is fixed.
                negocioFichas.EjecutarSQL("EXEC ENVIOMENSAJE 'Ha recibido un nuevo mensaje en la Agenda de EvdeLia', '" & dt.Rows(i).Item(0).ToString().Replace("'", "''") & "'", NEGGeneral.General.tipoAcceso.Empresa)
            Next i

            ' Close is reached only if the update and all notices succeed, because any exception
            ' jumps to the catch.
            Me.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnAceptar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the linked grid from one of the four relation tables, chosen by name without regard to
    ''' case. Every query puts the relation key in column 0, which is then hidden, and the party id
    ''' in column 1, which the double-click handler reads. An unknown name leaves the previous data
    ''' in place but still hides column 0 and restyles the grid.
    ''' </summary>
    Public Sub CargarGridInvolucrados(ByVal tablaCargar As String)
        Try
            Select Case tablaCargar.ToUpper
                Case "RLAGEPER"
                    Me.TDBGInvolucradas.DataSource = negocioFichas.EjecutarSelect(" SELECT   " & _
                                                " RLAgePer.IdRLAgePer, Personal.idPersonal, Personal.Nombre, Personal.Apellido1, Personal.Apellido2, RLAgePer.idAgeDiario" & _
                                                " FROM      Personal INNER JOIN" & _
                                                              " RLAgePer ON Personal.idPersonal = RLAgePer.idPersonal" & _
                                                " WHERE     (RLAgePer.idAgeDiario = " & IdAgendaActual & " )", NEGGeneral.General.tipoAcceso.Empresa)


                Case "RLAGECLI"
                    Me.TDBGInvolucradas.DataSource = negocioFichas.EjecutarSelect("SELECT   " & _
                             " RLAgeCli.IdRLAgeCli, Cliente.idCliente, " & _
                             " Cliente.Nombre" & _
                             " FROM     RLAgeCli INNER JOIN " & _
                             " Cliente ON RLAgeCli.idCliente = Cliente.idCliente" & _
                             " WHERE    (RLAgeCli.idAgeDiario = " & IdAgendaActual & ")", NEGGeneral.General.tipoAcceso.Empresa)

                Case "RLAGEPRO"
                    Me.TDBGInvolucradas.DataSource = negocioFichas.EjecutarSelect("SELECT   " & _
                           " RLAgePro.IdRLAgePro, Proveedor.idProveedor, " & _
                           " Proveedor.Nombre" & _
                           " FROM     RLAgePro INNER JOIN " & _
                           " Proveedor ON RLAgePro.idProveedor = Proveedor.idProveedor" & _
                           " WHERE    (RLAgePro.idAgeDiario = " & IdAgendaActual & ")", NEGGeneral.General.tipoAcceso.Empresa)

                Case "RLAGEPRY"
                    Me.TDBGInvolucradas.DataSource = negocioFichas.EjecutarSelect("SELECT    " & _
                         " RLAgePry.IdRLAgePry , PryGestion.idPryGestion, " & _
                         " PryGestion.Nombre" & _
                         " FROM     RLAgePry INNER JOIN " & _
                         " PryGestion ON RLAgePry.idPryGestion = PryGestion.idPryGestion" & _
                         " WHERE    (RLAgePry.idAgeDiario = " & IdAgendaActual & ")", NEGGeneral.General.tipoAcceso.Empresa)


            End Select
            Me.TDBGInvolucradas.Splits(0).DisplayColumns(0).Visible = False
            negocioGeneral.CargarEstilosGridNaranja(TDBGInvolucradas)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarGridInvolucrados", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Removes the link between the current entry and the given id from the relation table of the
    ''' open tab. The parameter is a personnel, client, project or supplier id depending on that
    ''' tab. The linked grid is reloaded, but the candidate grid is not; it catches up when the tab
    ''' is chosen again.
    ''' </summary>
    Private Sub EliminarPersonaInvolucrada(ByVal idPersonal As Integer)
        Try

            Dim resp As MessageBoxButtons
            Dim respuesta As DialogResult

            Select Case KrNavigatorInvolucrados.SelectedPage.Tag.ToString.ToUpper
                Case "PERSONAL"

                    negocioFichas.EjecutarSQL("DELETE FROM RLAgePer WHERE idAgeDiario= " & IdAgendaActual & " and idPersonal=" & idPersonal & "", NEGGeneral.General.tipoAcceso.Empresa)

                    Call CargarGridInvolucrados("RLAgePer")
                Case "CLIENTES"


                    negocioFichas.EjecutarSQL("DELETE FROM RLAgeCli WHERE idAgeDiario= " & IdAgendaActual & " and idCliente=" & idPersonal & "", NEGGeneral.General.tipoAcceso.Empresa)

                    Call CargarGridInvolucrados("RLAgeCli")
                Case "PROYECTOS"

                    negocioFichas.EjecutarSQL("DELETE FROM RLAgePry WHERE idAgeDiario= " & IdAgendaActual & " and idPryGestion=" & idPersonal & "", NEGGeneral.General.tipoAcceso.Empresa)

                    Call CargarGridInvolucrados("RLAgePry")

                Case "PROVEEDORES"

                    negocioFichas.EjecutarSQL("DELETE FROM RLAgePro WHERE idAgeDiario= " & IdAgendaActual & " and idProveedor=" & idPersonal & "", NEGGeneral.General.tipoAcceso.Empresa)

                    Call CargarGridInvolucrados("RLAgePro")
            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EliminarPersonaInvolucrada", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' The view's columns are read by position: 0 id, 1 description, 2 date, 3 start time, 4 end
    ''' time, 5 classification id, 6 text_6. An empty view throws on the first line and leaves every
    ''' field blank.
    ''' </summary>
    Private Sub RellenarText(ByVal dtCitaSeleccionada As DataView)
        Try
            text_0.Text = dtCitaSeleccionada(0)(0).ToString
            text_1.Text = dtCitaSeleccionada(0)(1).ToString
            text_2.Text = dtCitaSeleccionada(0)(2).ToString
            dt_3.Text = dtCitaSeleccionada(0)(3).ToString
            dt_4.Text = dtCitaSeleccionada(0)(4).ToString
            text_5.Text = dtCitaSeleccionada(0)(5).ToString
            text_6.Text = dtCitaSeleccionada(0)(6).ToString
            ' The id text is converted to Integer on assignment, so a non-numeric id throws here
            ' after the boxes have already been filled.
            IdAgendaActual = dtCitaSeleccionada(0)(0).ToString
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RellenarText", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Creates the entry before anything is typed: it takes an id for agediario, stores it through
    ''' insertarId, and links the current personnel to it in rlAgePer. IdAgendaActual is set last,
    ''' so if a step fails it keeps its previous value.
    ''' </summary>
    Private Sub NuevaCita()
        Try
            text_0.Text = negocioFichas.CalcularIdMaximo("agediario", NEGGeneral.General.tipoAcceso.Empresa)
            negocioFichas.insertarId("agediario", text_0.Text)
            ' The personnel link row takes four extra values, 1, 1, 1 and 3, after the relation
            ' id, the entry id and the personnel id.
            negocioFichas.EjecutarSQL("INSERT INTO rlAgePer VALUES (" & negocioFichas.CalcularIdMaximo("rlAgePer", NEGGeneral.General.tipoAcceso.Empresa) & ",  " & text_0.Text & " ,  " & idUsuAge & " ,  1 ,1,1,3) ", NEGGeneral.General.tipoAcceso.Empresa)
            IdAgendaActual = text_0.Text
        Catch ex As Exception
            MessageBox.Show(ex.Message, "NuevaCita", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Clients and projects are EvdeLia's relations (as the agenda's PegarCita copies them only there); another
    ''' program that shows the agenda does not see those groups.
    ''' </summary>
    Public Sub ocultarGrupos(ByVal aplicacion As String)
        BntRelaciones.Groups("Cliente").Visible = aplicacion.ToUpper = "EVDELIA"
        BntRelaciones.Groups("PryGestion").Visible = aplicacion.ToUpper = "EVDELIA"
    End Sub
    ''' <summary>
    ''' Replaces the items of one button-bar group with one item per query row. Column 0 becomes the
    ''' item key, and column 1 becomes both the text and the tooltip. An empty result leaves the
    ''' group empty.
    ''' </summary>
    Private Sub CargarBntRelaciones(ByVal NombreRelacion As String, ByVal Consulta As String)
        Dim bntItem As Janus.Windows.ButtonBar.ButtonBarItem
        Try

            ' Clearing first stops repeated page changes from piling up duplicate items.
            BntRelaciones.Groups(NombreRelacion).Items.Clear()

            dtInvolucrados = negocioFichas.EjecutarSelect(Consulta, NEGGeneral.General.tipoAcceso.Empresa)


            For i As Integer = 0 To dtInvolucrados.Rows.Count - 1
                bntItem = New Janus.Windows.ButtonBar.ButtonBarItem
                bntItem.Key = dtInvolucrados.Rows(i).Item(0).ToString
                bntItem.Text = dtInvolucrados.Rows(i).Item(1)
                bntItem.Visible = True
                bntItem.ToolTipText = dtInvolucrados.Rows(i).Item(1)
                Me.BntRelaciones.Groups(NombreRelacion).Items.Add(bntItem)

            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarBntRelaciones", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Builds the relation table name from "RLAge" plus the first three letters of TipoPersona.
    ''' Length - (Length - 3) is always 3, so "Personal" gives RLAgePer, "Cliente" gives RLAgeCli,
    ''' "Proveedor" gives RLAgePro and "PryGestion" gives RLAgePry.
    ''' </summary>
    Private Sub AgregarPersonaCita(ByVal TipoPersona As String, ByVal idPersona As Integer)
        Try
            ' insertarId is called with the id that CalcularIdMaximo returns for the same relation
            ' table, before the INSERT below asks CalcularIdMaximo for its id again.
            negocioFichas.insertarId("RLAge" & Microsoft.VisualBasic.Left(TipoPersona, TipoPersona.Length - (TipoPersona.Length - 3)), negocioFichas.CalcularIdMaximo("RLAge" & Microsoft.VisualBasic.Left(TipoPersona, TipoPersona.Length - (TipoPersona.Length - 3)), NEGGeneral.General.tipoAcceso.Empresa))
            ' The case match is exact, so only "Personal" gets the longer row with the extra
            ' values 1, 1, 1 and 3. Other types insert only the relation id, the entry id and the
            ' party id.
            Select Case TipoPersona
                Case ("Personal")
                    negocioFichas.EjecutarSQL("INSERT INTO RLAge" & Microsoft.VisualBasic.Left(TipoPersona, TipoPersona.Length - (TipoPersona.Length - 3)) & " VALUES (" & negocioFichas.CalcularIdMaximo("RLAgePer", NEGGeneral.General.tipoAcceso.Empresa) & " , " & IdAgendaActual & " , " & idPersona & " , 1,1,1,3)", NEGGeneral.General.tipoAcceso.Empresa)
                Case Else
                    negocioFichas.EjecutarSQL("INSERT INTO RLAge" & Microsoft.VisualBasic.Left(TipoPersona, TipoPersona.Length - (TipoPersona.Length - 3)) & " VALUES (" & negocioFichas.CalcularIdMaximo("RLAge" & Microsoft.VisualBasic.Left(TipoPersona, TipoPersona.Length - (TipoPersona.Length - 3)), NEGGeneral.General.tipoAcceso.Empresa) & " , " & IdAgendaActual & " , " & idPersona & ")   ", NEGGeneral.General.tipoAcceso.Empresa)
            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "AgregarPersonaCita", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Lists the personnel who may still be linked: those whose PerAnexo state is 1 and who are not
    ''' already in RLAgePer for this entry. The WHERE condition on PerAnexo also drops personnel
    ''' with no PerAnexo row, despite the outer join. It also renames the linked grid's caption.
    ''' </summary>
    Sub CargarPersonal()
        Try
            Me.TDBGridPersonal.DataSource = negocioFichas.EjecutarSelect(" SELECT Personal.idPersonal, " & _
             "        ISNULL( Nombre, '') + ' ' + ISNULL( Apellido1, '') + ' ' + ISNULL(Apellido2, '') AS NOMBRE " & _
             " FROM PerAnexo RIGHT OUTER JOIN" & _
             "       Personal ON PerAnexo.idPersonal = Personal.idPersonal " & _
             " WHERE (PerAnexo.idTipEstadoPersonal = 1) AND (Personal.idPersonal NOT IN (SELECT idPersonal FROM RLAgePer WHERE idAgeDiario=" & IdAgendaActual & " )) ", NEGGeneral.General.tipoAcceso.Empresa)
            ' Column 0 is the id; it stays in the data for the double-click handler and is only
            ' hidden from view.
            Me.TDBGridPersonal.Splits(0).DisplayColumns(0).Visible = False
            Me.TDBGInvolucradas.Splits(0).Caption = "Personal"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarPersonal", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Lists clients whose CliAnexo state is 1 and that are not yet linked to this entry. It
    ''' follows the same pattern as CargarPersonal.
    ''' </summary>
    Sub CargarClientes()
        Try
            Me.TDBGridClientes.DataSource = negocioFichas.EjecutarSelect(" SELECT Cliente.idCliente," & _
            "Cliente.Nombre AS NOMBRE  " & _
            " FROM CliAnexo RIGHT OUTER JOIN" & _
            "        Cliente ON CliAnexo.idCliente = Cliente.idCliente " & _
            " WHERE " & _
            " (CliAnexo.idTipEstadoCliente = 1) AND (Cliente.idCliente NOT IN (SELECT idCliente FROM RLAgeCli " & _
            " WHERE idAgeDiario=" & IdAgendaActual & " )) ", NEGGeneral.General.tipoAcceso.Empresa)
            Me.TDBGridClientes.Splits(0).DisplayColumns(0).Visible = False
            Me.TDBGInvolucradas.Splits(0).Caption = "Clientes"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarClientes", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Suppliers are not filtered by any state, only by whether they are already linked to this
    ''' entry.
    ''' </summary>
    Sub CargarProveedores()
        Try
            Me.TDBGridProveedores.DataSource = negocioFichas.EjecutarSelect("SELECT idProveedor," & _
                   "        Proveedor.Nombre AS NOMBRE" & _
                   " FROM Proveedor" & _
                   " WHERE " & _
                   " Proveedor.idProveedor NOT IN (SELECT idProveedor FROM RLAgePro WHERE idAgeDiario=" & IdAgendaActual & " ) ", NEGGeneral.General.tipoAcceso.Empresa)
            Me.TDBGridProveedores.Splits(0).DisplayColumns(0).Visible = False
            Me.TDBGInvolucradas.Splits(0).Caption = "Proveedor"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarProveedores", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Projects, like suppliers, are filtered only by whether they are already linked.
    ''' </summary>
    Sub CargarProyectos()
        Try
            Me.TDBGridProyectos.DataSource = negocioFichas.EjecutarSelect("SELECT idPryGestion ," & _
                   "        PryGestion.Nombre AS NOMBRE" & _
                   " FROM PryGestion" & _
                   " WHERE " & _
                   " PryGestion.idPryGestion NOT IN (SELECT idPryGestion FROM RLAgePry  WHERE idAgeDiario=" & IdAgendaActual & " ) ", NEGGeneral.General.tipoAcceso.Empresa)
            Me.TDBGridProyectos.Splits(0).DisplayColumns(0).Visible = False
            Me.TDBGInvolucradas.Splits(0).Caption = "Proyectos"

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarProyectos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Only the description is cleared. Date, times and classification stay as they were, for
    ''' TBtnNuevo_Click.
    ''' </summary>
    Private Sub BorrarCajas()
        text_1.Text = ""
    End Sub
#End Region
End Class
