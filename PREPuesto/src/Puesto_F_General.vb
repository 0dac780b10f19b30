Imports NEGGeneral
Imports NEGGeneral.General
Imports NEGFichas.General
Imports System.Data
Imports System.Windows.Forms


''' <summary>
''' This is the record form for job positions, with a characteristics tab and a linked courses tab
''' on top of the shared FormFicha behaviour.
''' </summary>
Public Class Puesto_F_General
    'hereda de la ventana Base
    Inherits PREFormFicha.FormFicha

#Region "Metodos de la cabecera"


    'definicion, inicializacion y destruccion del objeto
    Private NGFicha As New NEGFichas.General 'objeto para el mantenimiento de tablas
    Private NGGeneral As New NEGGeneral.General 'objeto para el mantenimiento de tablas

#End Region

#Region "Metodos de eventos del formulario"

    ' iniciamos el componente
    Public Sub New()
        ' Llamada necesaria para el diseñador.
        Try


            InitializeComponent()

        Catch ex As Exception
            'visualizamos los mensajes de error del constructor en caso de que los haya
            MessageBox.Show(ex.Message, "Constructor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub
    ' al cargar el formulario habilitamos el boton nuevo segun existan caracteristicas del puesto
    Private Sub Puesto_F_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Si tenemos en  modo ficha activado
        If KryptonPanelToolBarFicha.Enabled Then
            Dim dt As DataTable
            ' The tab key is lowercased and compared to the designer key, so renaming the tab key
            ' silently skips this check.
            Dim nompest As String = JTab.SelectedTab.Key.ToLower
            Select Case nompest
                Case "puecaracteristica"
                    ' A position keeps at most one characteristics row, so Nuevo is turned off as
                    ' soon as any row exists for idTabla.
                    dt = NGFicha.EjecutarSelect( _
                                 "SELECT * FROM puecaracteristica WHERE idpuesto=" & idTabla, _
                                 NEGGeneral.General.tipoAcceso.Lectura)
                    'si tenemos algun registro desactivamos el boton de nuevo de la relacional
                    If dt.Rows.Count > 0 Then
                        TBtnNuevo.Enabled = False
                    Else
                        TBtnNuevo.Enabled = True
                    End If
            End Select

        End If

    End Sub


#End Region

#Region "Metodos de la cuadricula"
    ''' <summary>
    ''' This repeats the Load check so the Nuevo state is worked out again on every grid click.
    ''' </summary>
    Private Sub TDBGridBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDBGridBTN.Click

        'Si tenemos en  modo ficha activado
        If KryptonPanelToolBarFicha.Enabled Then
            Dim dt As DataTable
            Dim nompest As String = JTab.SelectedTab.Key.ToLower
            Select Case nompest
                Case "puecaracteristica"

                    dt = NGFicha.EjecutarSelect( _
                                 "SELECT * FROM puecaracteristica WHERE idpuesto=" & idTabla, _
                                 NEGGeneral.General.tipoAcceso.Lectura)

                    'si tenemos algun registro desactivamos el boton de nuevo de la relacional
                    If dt.Rows.Count > 0 Then
                        TBtnNuevo.Enabled = False
                    Else
                        TBtnNuevo.Enabled = True
                    End If
            End Select

        End If
    End Sub

#End Region

    Private Sub CMCombo_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMCombo.ItemClicked
        Dim sqlstring As String
        Dim cmb_combo As New CLPComboBox.ComboBoxEx 'CREAMOS UN OBJETO PARA PODER CARGAR EL CONTROL QUE EJECUTA EN CONTEXTO
        Dim nombcampo As String
        Dim formtablatipo As PREFormTablaTipo.FormTablaTipo
        Dim nombre_tabla As String
        Dim nombid As String

        ' The menu's SourceControl must be a ComboBoxEx, or the cast throws and only a message box
        ' is shown.
        Try
            'necesitamos obtener el objeto completo comboboxex para saber cual hemos pulsado
            nombre_tabla = CType(CType(sender, System.Windows.Forms.ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx).CbBuscarEntidad
            'obtenemos el nombre del campo de la tabla el identificador i el descriptor
            nombid = "id" & nombre_tabla
            nombcampo = "des" & nombre_tabla
            cmb_combo = CType(CType(sender, System.Windows.Forms.ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx)
            sqlstring = "SELECT *  FROM " & nombre_tabla & ""

            'segun el item de contexto que hemos pulsado ejecutaremos el mantenimiento de tablas tipo (si le damos a nuevo)
            Select Case e.ClickedItem.Name
                ' After the dialog closes the combo is reloaded from the table whether or not a
                ' value was added, so a new entry shows up without reopening the form.
                Case "NuevoMenuItem"
                    'cargamos el formulario tabla nueva
                    formtablatipo = New PREFormTablaTipo.FormTablaTipo(nombre_tabla, Me.Width, Me.Height, Me.Top)
                    formtablatipo.ShowInTaskbar = False
                    formtablatipo.Dock = DockStyle.Fill
                    formtablatipo.Owner = Me
                    'Mostramos el formulario para añadir un nuevo valor
                    formtablatipo.ShowDialog()
                    formtablatipo.Dispose()
                    'cargamos el combo con el nuevo valor
                    NGFicha.CargarCombo(nombre_tabla, nombid, nombcampo, 0, _
                                                           cmb_combo, _
                                                           NEGGeneral.General.tipoConsulta.ccTodos, _
                                                           NEGGeneral.General.tipoAcceso.Lectura)

            End Select

        Catch ex As Exception
            'visualizamos los mensajes de error en caso de que los haya
            MessageBox.Show(ex.Message, "CMCombo_ItemClicked", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

#Region "Buscadores"

    Private Sub BtnCurso_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCurso.Click
        ' Errors from the search window are shown and swallowed, so the course fields keep their
        ' previous values.
        Try

            Dim sqlstring As String 'contendra la consulta sql
            'Cargamos la select que nos carga los datos en el buscador
            sqlstring = "SELECT * FROM CURSO"
            'los datos en la ventana de busqueda se cargan enfunccion de lo pulsado, pasando el formulario la cadena para realizar la consulta
            Dim oConsulta As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.cadena_consulta, sqlstring, ToolTip1.GetToolTip(BtnCurso), tabla)
            'Mostramos el formulario para seleccionar un curso
            oConsulta.ShowDialog(Me)
            'Si la consulta nos devuelve una fila con datos, cargamos los datos contenidos en ella en el formulario
            'Comprobamos si esta vacia o a nothing el filaadevolver, si viene vacia es que hemos cerrado 
            'sin seleccionar nada
            If Not oConsulta.FilaADevolver Is DBNull.Value AndAlso Not oConsulta.FilaADevolver Is Nothing Then
                ' The indexes 0, 1 and 4 follow the column order of SELECT * FROM CURSO, so adding
                ' or reordering columns in that table moves wrong values into these fields.
                txtrlpuecur_2.Text = oConsulta.FilaADevolver(0).ToString
                curso_0.Text = oConsulta.FilaADevolver(1).ToString
                curso_1.Text = oConsulta.FilaADevolver(4).ToString
            End If
            oConsulta.Dispose()

        Catch ex As Exception
            'visualizamos los mensajes de error en caso de que los haya
            MessageBox.Show(ex.Message, "BtnCurso_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click

        Select Case JTab.SelectedTab.Key.ToLower
            Case "puecaracteristica"
                ' Accepting on the characteristics tab leaves one row in place, so Nuevo is turned
                ' off to stop a second one.
                TBtnNuevo.Enabled = False

        End Select
    End Sub
    Private Sub TBtnEliminar_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnEliminar.Click
        Select Case JTab.SelectedTab.Key.ToLower

            Case "puecaracteristica"
                ' Deleting the only characteristics row allows a new one again.
                TBtnNuevo.Enabled = True
        End Select
    End Sub
#Region "Botones"
    Private UltimoBoton As New ComponentFactory.Krypton.Toolkit.KryptonButton 'identificador del ultimo boton pulsado
    Private ValidarCabecera As Boolean = True
    Private Sub TBtnAceptar_Click2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click

        Try
            If ValidarCabecera Then
                'customizacion cerramos 
                Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnAceptar_Click2", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub TBtnCerrar_Click2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnCerrar.Click
        Close()
    End Sub
#End Region

    ''' <summary>
    ''' This only sees F1 while a child control has focus because KeyPreview is set to True in the
    ''' designer.
    ''' </summary>
    Private Sub Puesto_F_General_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        'ayuda
        If e.KeyCode = Keys.F1 Then
            'Si no estamos en modo edicion (ficha desactivada) la ayuda será de busqueda
            If Not KryptonPanelToolBarFicha.Enabled Then
                ' In search mode each tab opens its own help topic, and other tab keys open
                ' nothing.
                Select Case JTab.SelectedTab.Key.ToLower
                    Case "puecaracteristica"
                        Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "3022")
                    Case "rlpuecur"
                        Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "3023")

                End Select
            Else
                'si estamos en modo edicion la ayuda sera de mantenimiento
                Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "3021")
            End If
        End If
    End Sub
End Class
