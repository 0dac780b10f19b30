' Collects a date, a professional (or all), a billing entity (or all) and an appointment-state
' filter, then opens the daily appointments report in a viewer window inside the MDI parent passed
' in. The constructor seeds the date and professional, and the lookup buttons and "all" checkboxes
' keep idProfesional and idEntidad in step with their text boxes, with -1 meaning none chosen. The
' print button runs validar and then Imprimir. Imprimir finds the report's folder in CFGINFORME,
' runs the stored procedure with the filters and binds the rows to the report. The viewer form is
' created up front and disposed on every path that does not show it.
Imports NEGFichas
Imports NEGGeneral
Imports System.Drawing.Printing

Public Class frmImprimirCitas

    Private NGFicha As New NEGFichas.General
    Private NGGeneral As New NEGGeneral.General
    Private UltimoBoton As New ComponentFactory.Krypton.Toolkit.KryptonButton
    ''' <summary>
    ''' Runs every query on this form, both the CFGINFORME lookup and the report procedure.
    ''' </summary>
    Dim NGSQL As New NEGFichas.General
    ''' <summary>
    ''' Becomes the MdiParent of the report viewer; the constructor replaces this placeholder form
    ''' with the caller's.
    ''' </summary>
    Dim MDI As New Form

    Dim idCfgCampo As Int32
    Dim idProfesional As Integer
    ''' <summary>
    ''' Starts at -1, so validar demands an entity unless "all entities" is checked; -1 is also what
    ''' the procedure receives for all entities.
    ''' </summary>
    Dim idEntidad As Integer = -1

    ''' <summary>
    ''' InitializeComponent must run before dtFecha and txtNombrePersonal are set; any error is only
    ''' shown, and the form is still built.
    ''' </summary>
    Public Sub New(ByVal pmdi As System.Windows.Forms.Form, ByVal pidCfgCampo As Int32, ByVal pFecha As String, ByVal pidProfesional As Int32, ByVal pnomProfesional As String)
        Try

            InitializeComponent()
            MDI = pmdi
            idCfgCampo = pidCfgCampo
            dtFecha.Text = pFecha
            idProfesional = pidProfesional
            txtNombrePersonal.Text = pnomProfesional

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnImprimircitas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        If validar() Then
            Imprimir()
        End If
    End Sub

    ''' <summary>
    ''' Builds one message naming every missing filter, so the user sees them all at once; with both
    ''' checkboxes clear and both ids -1 it lists two lines and returns False.
    ''' </summary>
    Private Function validar() As Boolean
        Dim resultado As Boolean = True
        Dim cadena As String
        cadena = "Para poder imprimir las citas complete la siguiente información: " & vbCrLf

        If (Not chkTodosPersonal.Checked) And idProfesional = -1 Then
            cadena = cadena & "    - Profesional." & vbCrLf
            resultado = False
        End If

        If (Not chkTodosEntidad.Checked) And idEntidad = -1 Then
            cadena = cadena & "    - Entidad facturable." & vbCrLf
            resultado = False
        End If

        If Not resultado Then
            MessageBox.Show(cadena, "Información incompleta", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

        Return resultado
    End Function

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens the report only when both the report record and at least one appointment row exist;
    ''' otherwise it shows a message and disposes the unused viewer.
    ''' </summary>
    Sub Imprimir()
        Dim dt As New DataTable
        Dim infConsulta As DataTable
        Dim consultaEstados As String
        Dim VentanaEstado As frmReport = New frmReport("cob")
        infConsulta = New DataTable
        Dim rptFileName As String

        'variable para saber si es recepcionadas o confirmadas
        Dim estadoRecep As String = "0"
        Dim estadoConf As String = "0"
        Dim path As String
        Dim Consulta As String

        ' The state pair passed to the procedure: all gives '-1','-1', Recepcionadas gives
        ' '1','-1', Confirmadas gives '-1','1'; if neither radio is checked both stay "0", giving
        ' '0','0'.
        If chkTodosEstado.Checked Then
            consultaEstados = "'-1','-1'"
        Else
            If rbRecepcionadas.Checked Then
                estadoRecep = "1"
                estadoConf = "-1"
            End If

            If rbConfirmadas.Checked Then
                estadoConf = "1"
                estadoRecep = "-1"
            End If
            consultaEstados = "'" & estadoRecep & "','" & estadoConf & "'"
        End If

        'Buscamos el informe en CfgInforme....
        dt = NGSQL.EjecutarSelect("SELECT * FROM CFGINFORME WHERE NombreInterno='InformeCitasDiarias.rpt' AND idCfgcampo=" & idCfgCampo & "", NEGGeneral.General.tipoAcceso.TEXT)

        If dt.Rows.Count > 0 Then
            ' Column 4 is the folder (RutaInforme); the file name is NombreInterno, the name searched for.
            path = CStr(dt.Rows(0).Item(4))
            rptFileName = CStr(dt.Rows(0).Item("NombreInterno"))

            If chkTodosPersonal.Checked Then
                '@Profesional=-1,@Fecha='18/10/2010',@Todos='TODOS',@identidad=-1
                Consulta = "EXEC PAgendaMedico_CitasDiarias_RPT '-1','" & dtFecha.Text & "', 'TODOS', '" & idEntidad & "'," & consultaEstados
            Else
                '@Profesional=707,@Fecha='18/10/2010',@Todos='PERSONAL',@identidad=-1
                Consulta = "EXEC PAgendaMedico_CitasDiarias_RPT  '" & idProfesional & "','" & dtFecha.Text & "', 'PERSONAL','" & idEntidad & "'," & consultaEstados
            End If

            '--Obtenemos el diseño del informe---
            VentanaEstado.CrystalReportViewer1.Dock = DockStyle.Fill

            Try
                infConsulta = NGSQL.EjecutarSelect(Consulta, NEGGeneral.General.tipoAcceso.TEXT)
                If infConsulta.Rows.Count > 0 Then
                    ' A folder starting with \\ is used as a network path; any other folder is
                    ' glued directly onto the application directory, so a stored "\Informes\"
                    ' yields appdir\Informes\InformeCitasDiarias.rpt.
                    If Strings.Left(path, 2) = "\\" Then
                        VentanaEstado.reportDocument1.FileName = path & rptFileName
                    Else
                        VentanaEstado.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString() & path & rptFileName
                    End If
                    ' The data set is the procedure's result table, so the report's fields must
                    ' match its columns.
                    VentanaEstado.reportDocument1.SetDataSource(infConsulta)
                    VentanaEstado.CrystalReportViewer1.ReportSource = VentanaEstado.reportDocument1
                    VentanaEstado.CrystalReportViewer1.Visible = True
                    VentanaEstado.MdiParent = MDI
                    VentanaEstado.Dock = DockStyle.Fill
                    ' This dialog closes before the viewer appears; the viewer now belongs to the
                    ' MDI parent.
                    Me.Close()
                    VentanaEstado.Show()
                Else
                    ' An empty result set counts as no appointments for that date, whatever the
                    ' filters were.
                    MessageBox.Show("No se han encontrado citas para el día " & dtFecha.Text & "", "Imprimir citas", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    VentanaEstado.reportDocument1.Dispose()
                    VentanaEstado.Dispose()
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Imprimir informe", MessageBoxButtons.OK, MessageBoxIcon.Information)
                VentanaEstado.reportDocument1.Dispose()
                VentanaEstado.Dispose()
            End Try
        Else
            MessageBox.Show("No se ha encontrado el informe", "Imprimir citas", MessageBoxButtons.OK, MessageBoxIcon.Information)
            VentanaEstado.reportDocument1.Dispose()
            VentanaEstado.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' The lookup's id and description are copied only when a description comes back, so cancelling
    ''' the search keeps the previous entity.
    ''' </summary>
    Private Sub BtnBuscarEntFacturable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarEntFacturable.Click
        Try
            Dim buscador As New PREHerramientaBuscar.FRMBuscar("idEntFacturable", "RazonSocial", "SELECT idEntFacturable,RazonSocial FROM EntFacturable", "", "", Nothing)

            buscador.ShowDialog(Me)

            If buscador.DevolverColDesc <> "" Then
                idEntidad = buscador.DevolverColID
                txtEntFacturable.Text = buscador.DevolverColDesc
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarEntFacturable_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Checking resets the id to -1 and clears the name; unchecking leaves -1, so validar forces a
    ''' fresh pick before printing.
    ''' </summary>
    Private Sub chkTodosPersonal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTodosPersonal.CheckedChanged
        BtnBuscarPersonal.Enabled = Not chkTodosPersonal.Checked
        If chkTodosPersonal.Checked Then
            idProfesional = -1
            txtNombrePersonal.Text = ""
        End If
    End Sub

    Private Sub chkTodosEntidad_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTodosEntidad.CheckedChanged
        BtnBuscarEntFacturable.Enabled = Not chkTodosEntidad.Checked
        If chkTodosEntidad.Checked Then
            idEntidad = -1
            txtEntFacturable.Text = ""
        End If
    End Sub

    Private Sub BtnBuscarPersonal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarPersonal.Click
        Try
            ' Same lookup pattern as the entity search, listing personnel filtered by their state
            ' column, with the full name built from name and both surnames.
            Dim buscador As New PREHerramientaBuscar.FRMBuscar(" idPersonal", " Personal", " SELECT idPersonal, Nombre + ' ' + Apellido1 + ' ' + Apellido2 as Profesional " & _
                                                               "  FROM Personal WHERE idTipEstadoPersonal=1", "", "", Nothing)

            buscador.ShowDialog(Me)

            If buscador.DevolverColDesc <> "" Then
                idProfesional = buscador.DevolverColID
                txtNombrePersonal.Text = buscador.DevolverColDesc
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarEntFacturable_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' With all states chosen, the radio buttons are disabled because Imprimir then ignores them.
    ''' </summary>
    Private Sub chkTodosEstado_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTodosEstado.CheckedChanged
        gbEstados.Enabled = Not chkTodosEstado.Checked
    End Sub
End Class
