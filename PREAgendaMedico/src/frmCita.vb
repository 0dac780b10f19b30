' A Windows Forms dialog that creates or edits one appointment row in the AGECITA table. The
' constructor that is called sets the mode. The DataView constructor sets EDITAR, and Load then
' fills the controls from the view's first row, using each control's Tag as the column name. The
' date-and-staff constructor sets NUEVO and fills the three combos from their lookup tables. Each
' search button opens a lookup dialog and copies the chosen id and description into a pair of text
' boxes, and later searches need earlier ones: an entity before a patient or concept, and a
' patient before a treatment. Accept validates, then builds an INSERT or UPDATE string, and the
' form closes only while datosValidos stays true.
#Region "Imports"
Imports NEGGeneral.General
Imports NEGFichas.General
#End Region

Public Class frmCita

#Region " Variables Privadas "
    ''' <summary>
    ''' Key of the row being edited, read from the DataView in Load and used only in the UPDATE's
    ''' WHERE clause.
    ''' </summary>
    Private idAgecita As Integer
    Private dvCita As New DataView
    Private ngFicha As New NEGFichas.General
    Private ngGeneral As New NEGGeneral.General
    ''' <summary>
    ''' Holds the SQL text for a save, and validarDatos also uses it to build the message that lists
    ''' missing fields.
    ''' </summary>
    Private cadenaSQL As String
    Private estado As tipEstado
    ''' <summary>
    ''' Date for a new appointment, given by the second constructor; an edit writes back the date
    ''' already stored in the loaded row.
    ''' </summary>
    Private Fecha As String
    Private idPersonal As Integer
    ''' <summary>
    ''' Shared success flag. validarDatos resets it to True, and a failed validation or a failed
    ''' save clears it; TBtnAceptar_Click checks it before closing.
    ''' </summary>
    Private datosValidos As Boolean = True
    Private botonPulsado As String
#End Region

    Enum tipEstado As Byte
        EDITAR
        NUEVO
    End Enum

#Region " Constructores "
    ''' <summary>
    ''' Edit mode: the combos are not filled here, because rellenarText fills each one and selects
    ''' its stored value during Load.
    ''' </summary>
    Public Sub New(ByVal pdtCita As DataView)
        Try
            InitializeComponent()

            Me.dvCita = pdtCita
            Me.estado = tipEstado.EDITAR

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CONSTRUCTOR", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' New mode: no row exists to fill the combos from, so they are loaded with their full lookup
    ''' tables here.
    ''' </summary>
    Public Sub New(ByVal pfecha As String, ByVal pidPersonal As Integer)
        Try
            InitializeComponent()
            Me.estado = tipEstado.NUEVO
            Me.cargarCombos(Me.cmbTipoCita)
            Me.cargarCombos(Me.cmbTipRegistro)
            Me.cargarCombos(Me.cmbTipSala)
            Me.Fecha = pfecha
            Me.idPersonal = pidPersonal
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CONSTRUCTOR", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

#Region " Eventos "
    Private Sub frmCita_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            If Me.estado = tipEstado.EDITAR Then
                rellenarText()
                ' Read after the controls are filled. If the view has no rows, Item(0) throws and
                ' the handler below shows the error.
                Me.idAgecita = Me.dvCita.Item(0).Item("idAgeCita")
            End If
            If Me.estado = tipEstado.NUEVO Then
                ' The literal "NULL" passes through textoId unchanged, so the saved row gets a SQL
                ' NULL treatment.
                Me.txtidAgetratamiento.Text = "NULL"
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmCita_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub rellenarText()
        ' Each control's Tag names its source column. The Try sits inside the loop, so a missing
        ' or unconvertible column only skips that control and the rest are still filled.
        For Each cControl As Object In Me.SplitContainer1.Panel2.Controls
            Try
                If TypeOf cControl Is CLPCheckBox.CheckBoxEx Then
                    DirectCast(cControl, CLPCheckBox.CheckBoxEx).Checked = Me.dvCita.Item(0).Item(cControl.tag)
                ElseIf TypeOf cControl Is CLPComboBox.ComboBoxEx Then
                    ' The combo's entity name gives the table and its columns; for example, an
                    ' entity of TipSala queries table TipSala with idTipSala and DesTipSala, and
                    ' the stored value selects the item.
                    Me.ngFicha.CargarCombo(DirectCast(cControl, CLPComboBox.ComboBoxEx).CbBuscarEntidad & "", "id" & DirectCast(cControl, CLPComboBox.ComboBoxEx).CbBuscarEntidad, "Des" & DirectCast(cControl, CLPComboBox.ComboBoxEx).CbBuscarEntidad, Me.dvCita.Item(0).Item(cControl.tag), cControl, NEGGeneral.General.tipoConsulta.ID, NEGGeneral.General.tipoAcceso.consulta)
                ElseIf TypeOf cControl Is CLPTextBox.TextBoxEx Then
                    DirectCast(cControl, CLPTextBox.TextBoxEx).Text = Me.dvCita.Item(0).Item(cControl.tag).ToString
                ElseIf TypeOf cControl Is CLPDateTimePicker.DateTimePickerEx Then
                    CType(cControl, CLPDateTimePicker.DateTimePickerEx).Text = Me.dvCita.Item(0).Item(cControl.tag).ToString
                ElseIf TypeOf cControl Is DevExpress.XtraEditors.MemoEdit Then
                    CType(cControl, DevExpress.XtraEditors.MemoEdit).Text = Me.dvCita.Item(0).Item(cControl.tag).ToString

                End If

            Catch ex As Exception
                MessageBox.Show(ex.Message, cControl.Name & "rellenarText", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try
        Next
    End Sub

    Private Sub BtnBuscarEntFacturable_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscarEntFacturable.Click
        Try
            Try

                Dim frmBuscarMagt As New PREHerramientaBuscar.FRMBuscar("idEntFacturable", "RazonSocial", "SELECT      idEntFacturable, RazonSocial FROM EntFacturable", "", "", Nothing)
                frmBuscarMagt.ShowDialog(Me)

                ' The lookup dialog exposes the chosen row's id and description, which go into the
                ' hidden id box and the visible name box.
                Me.txtidEntFacturable.Text = frmBuscarMagt.DevolverColID
                Me.txtEntFacturable.Text = frmBuscarMagt.DevolverColDesc
            Catch ex As Exception
                MessageBox.Show(ex.Message, "BusquedaProveedor_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try

        Catch ex As Exception

            MessageBox.Show(ex.Message, "BtnBuscarEntFacturable_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnBuscarPaciente_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscarPaciente.Click

        ' Patients are filtered through RLENTPAC by the chosen entity, so an entity id is required
        ' before the search.
        If Me.txtidEntFacturable.Text = "" Then
            MessageBox.Show("Primero debe seleccionar una entidad facturable", "Buscar paciente", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Try


            Dim frmBuscarMagt As New PREHerramientaBuscar.FRMBuscar("idPaciente", "RazonSocial", "SELECT idPaciente,Nombre + ' ' + Apellido1 + ' ' + Apellido2 FROM Paciente WHERE idPaciente IN  (SELECT idPaciente FROM RLENTPAC WHERE IDENTFACTURABLE=" & textoId(Me.txtidEntFacturable.Text) & ")", "", "", Nothing)
            frmBuscarMagt.ShowDialog(Me)

            Me.txtidPaciente.Text = frmBuscarMagt.DevolverColID
            Me.txtPaciente.Text = frmBuscarMagt.DevolverColDesc

        Catch ex As Exception

            MessageBox.Show(ex.Message, "BtnBuscarPaciente_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub btnBuscarRlEntCnt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBuscarRlEntCnt.Click

        ' This check uses the entity description box, while the query below filters on the entity
        ' id box.
        If Me.txtEntFacturable.Text <> "" Then
            Try
                ' The query lists each concept agreed for the entity with its price and number of
                ' sessions; the selected row's idRlEntCnt is kept.
                Dim frmBuscarMagt As New PREHerramientaBuscar.FRMBuscar("idEntFacturable", "CntFacturable.Descripcion", " SELECT   RlEntCnt.idRlEntCnt, CntFacturable.Descripcion, RlEntCnt.Precio, RlEntCnt.NumSesiones  FROM     RlEntCnt INNER JOIN          CntFacturable ON RlEntCnt.idCntFacturable = CntFacturable.idCntFacturable  WHERE   (RlEntCnt.idEntFacturable = " & textoId(Me.txtidEntFacturable.Text) & ")", "", "", Nothing)
                frmBuscarMagt.ShowDialog(Me)

                Me.txtidRlEntCnt.Text = frmBuscarMagt.DevolverColID
                Me.txtConcepto.Text = frmBuscarMagt.DevolverColDesc

            Catch ex As Exception
                MessageBox.Show(ex.Message, "btnBuscarRlEntCnt_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try
        Else
            MessageBox.Show("Para poder buscar un concepto, debe seleccionar primero una entidad facturable", "Buscar concepto facturable", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If
    End Sub

    Private Sub editarRelacion()
        Try
            ' Fecha is taken from the loaded row, so an edit keeps the original date.
            ' SelectedItem(0) is the first column of the combo's row, which is its id. CInt on a
            ' Boolean gives -1 for checked and 0 for unchecked.
            Me.cadenaSQL = "UPDATE AGECITA SET   idTipAgecita=" & textoId(Me.cmbTipoCita.SelectedItem(0)) & ", Fecha='" & Replace(Me.dvCita.Item(0).Item("Fecha").ToString, "'", "''") & "', HoraInicio='" & Replace(Me.dtHoraIni.Text, "'", "''") & "',  HoraFin='" & Replace(Me.dtHoraFin.Text, "'", "''") & "',  idEntFacturable=" & textoId(Me.txtidEntFacturable.Text) & ",  idPaciente=" & textoId(Me.txtidPaciente.Text) & ",  idRlEntCnt=" & textoId(Me.txtidRlEntCnt.Text) & ",  idTipSala=" & textoId(Me.cmbTipSala.SelectedItem(0)) & ",  idTipRegistro=" & textoId(Me.cmbTipRegistro.SelectedItem(0)) & ",  Observaciones='" & Replace(Me.txtObservaciones.Text, "'", "''") & "',  Documentacion='" & Replace(Me.txtDocumentacion.Text, "'", "''") & "',  Recepcionada=" & CInt(Me.chkRecepcionada.Checked) & ",  Confirmar=" & CInt(Me.chkConfirmada.Checked) & ",  idAgeTratamiento=" & textoId(Me.txtidAgetratamiento.Text) & "  WHERE idAgeCita=" & Me.idAgecita & ""
            Me.ngFicha.EjecutarSQL(Me.cadenaSQL, NEGGeneral.General.tipoAcceso.consulta)
        Catch ex As Exception
            Me.datosValidos = False
            MessageBox.Show(ex.Message, "editarRelacion", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub nuevaRelacion()
        ' The new key comes from CalcularIdMaximo and becomes the first value of the INSERT.
        Dim idNuevaCita As Integer = Me.ngFicha.CalcularIdMaximo("AgeCita", NEGGeneral.General.tipoAcceso.consulta)
        Try
            ' The VALUES list is positional, so its 18 entries must match the table's column
            ' order: key, type, date, start, end, entity, patient, staff, concept, room, record
            ' type, observations, documentation, two flags, two NULLs and the treatment.
            Me.cadenaSQL = "INSERT INTO AGECITA VALUES(  " & idNuevaCita & ",  " & textoId(Me.cmbTipoCita.SelectedItem(0)) & ", '" & Replace(Me.Fecha, "'", "''") & "', '" & Replace(Me.dtHoraIni.Text, "'", "''") & "',  '" & Replace(Me.dtHoraFin.Text, "'", "''") & "',  " & textoId(Me.txtidEntFacturable.Text) & ",  " & textoId(Me.txtidPaciente.Text) & ",  " & Me.idPersonal & ",  " & textoId(Me.txtidRlEntCnt.Text) & ",  " & textoId(Me.cmbTipSala.SelectedItem(0)) & ",  " & textoId(Me.cmbTipRegistro.SelectedItem(0)) & ",  '" & Replace(Me.txtObservaciones.Text, "'", "''") & "',  '" & Replace(Me.txtDocumentacion.Text, "'", "''") & "',  " & CInt(Me.chkRecepcionada.Checked) & ",  " & CInt(Me.chkConfirmada.Checked) & ",  NULL,  NULL,  " & textoId(Me.txtidAgetratamiento.Text) & ")"
            Me.ngFicha.EjecutarSQL(Me.cadenaSQL, NEGGeneral.General.tipoAcceso.consulta)
        Catch ex As Exception
            Me.datosValidos = False
            MessageBox.Show(ex.Message, "guardarRelacion", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Trims the value and returns "NULL" for any casing of NULL. Any other value is parsed as a
    ''' signed integer in the invariant culture and returned in canonical form, so " 042 " becomes
    ''' "42". Blank or non-numeric text such as "12a" throws FormatException, which the calling
    ''' method's handler shows.
    ''' </summary>
    Private Function textoId(ByVal valor As Object) As String
        Dim texto As String = Convert.ToString(valor).Trim()
        If String.Equals(texto, "NULL", StringComparison.OrdinalIgnoreCase) Then Return "NULL"
        Dim id As Long
        If Long.TryParse(texto, System.Globalization.NumberStyles.Integer, System.Globalization.CultureInfo.InvariantCulture, id) Then
            Return id.ToString(System.Globalization.CultureInfo.InvariantCulture)
        End If
        Throw New FormatException("Identificador no válido: " & texto)
    End Function
    ''' <summary>
    ''' The combo's entity name drives the binding: DisplayMember is "Des" plus the name,
    ''' ValueMember is "id" plus the name, and the rows come from the table of that name.
    ''' </summary>
    Private Sub cargarCombos(ByVal combo As CLPComboBox.ComboBoxEx)
        Try
            combo.DisplayMember = "Des" & combo.CbBuscarEntidad
            combo.ValueMember = "id" & combo.CbBuscarEntidad
            combo.DataSource = Me.ngFicha.EjecutarSelect("SELECT * FROM " & combo.CbBuscarEntidad, NEGGeneral.General.tipoAcceso.consulta)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarCombos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Validation runs first. It also turns a blank concept or treatment into "NULL" before the SQL
    ''' is built.
    ''' </summary>
    Private Sub TBtnAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click
        If Not Me.validarDatos Then
            Exit Sub
        End If
        ' The mode was fixed by the constructor, so one form instance always inserts or always
        ' updates.
        If Me.estado = tipEstado.NUEVO Then
            nuevaRelacion()
        Else
            editarRelacion()
        End If

        ' Close runs only after a successful save. Any error inside the save is shown by that
        ' method's own handler, which clears datosValidos.
        If Not Me.datosValidos Then
            Exit Sub
        End If
        Close()
    End Sub

    Private Sub TBtnCerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnCerrar.Click
        Close()
    End Sub
    ''' <summary>
    ''' Patient and entity are the only required fields. Every blank one is added to a single
    ''' message, so the user sees all missing fields at once. If an exception occurs, execution
    ''' reaches End Function and the default Boolean, False, is returned.
    ''' </summary>
    Public Function validarDatos() As Boolean
        Dim conError As Boolean = False
        Me.datosValidos = True
        Me.cadenaSQL = "Para poder continuar rellene los siguientes datos: " & vbCrLf
        Try
            If Me.txtidPaciente.Text = "" Then
                Me.cadenaSQL = Me.cadenaSQL & "   - Paciente" & vbCrLf
                conError = True
            End If
            If Me.txtidEntFacturable.Text = "" Then
                Me.cadenaSQL = Me.cadenaSQL & "   - Entidad facturable" & vbCrLf
                conError = True
            End If
            ' An optional concept is written as "NULL" so that textoId accepts it.
            If Me.txtidRlEntCnt.Text = "" Then
                Me.txtidRlEntCnt.Text = "NULL"
            End If
            ' The blank check is on the treatment name box, but it is the id box that gets "NULL".
            If Me.txtTratamiento.Text = "" Then
                Me.txtidAgetratamiento.Text = "NULL"
            End If
            If conError Then
                Me.datosValidos = False
                MessageBox.Show(Me.cadenaSQL, "Datos incompletos", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return Me.datosValidos
        Catch ex As Exception
            MessageBox.Show(ex.Message, "validarDatos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Function

#End Region

    ''' <summary>
    ''' Only right clicks go past this point. They relabel the context menu's first item to match
    ''' the button, and the item handler later reads the same button through SourceControl.
    ''' </summary>
    Private Sub BtnBuscarEntFacturable_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnBuscarEntFacturable.MouseClick, BtnBuscarPaciente.MouseClick, btnBuscarAgeTratamiento.MouseClick

        If e.Button <> Windows.Forms.MouseButtons.Right Then

            Exit Sub
        End If
        Dim botonPulsado As String = sender.name.ToString.ToUpper

        If botonPulsado = "BTNBUSCARENTFACTURABLE" Then
            Me.CMNuevoReg.Items(0).Text = "Nueva entidad facturable"
        ElseIf botonPulsado = "BTNBUSCARPACIENTE" Then
            Me.CMNuevoReg.Items(0).Text = "Nuevo paciente"
        ElseIf botonPulsado = "BTNBUSCARAGETRATAMIENTO" Then
            Me.CMNuevoReg.Items(0).Text = "Nuevo tratamiento"
        End If

    End Sub

    ''' <summary>
    ''' The target is chosen by the name of the menu's SourceControl through a late-bound call, so
    ''' these names must match the button names used in the right-click handler.
    ''' </summary>
    Private Sub CMNuevoReg_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMNuevoReg.ItemClicked
        Dim frmAux As frmNuevoReg
        If sender.SOURCECONTROL.NAME.ToString.ToUpper = "BTNBUSCARENTFACTURABLE" Then
            frmAux = New frmNuevoReg(frmNuevoReg.enumTipoRegistro.ENTIDADFACTURABLE)
            frmAux.ShowDialog()
        ElseIf sender.SOURCECONTROL.NAME.ToString.ToUpper = "BTNBUSCARPACIENTE" Then
            ' A new patient needs its entity, so the entity's id and name are passed to the
            ' new-record form.
            If Me.txtidEntFacturable.Text <> "" Then

                frmAux = New frmNuevoReg(frmNuevoReg.enumTipoRegistro.PACIENTE, Me.txtidEntFacturable.Text, Me.txtEntFacturable.Text)
                frmAux.ShowDialog()
            Else
                MessageBox.Show("Para poder crear un paciente primero debe seleccionar la entidad a la que pertenece", "Crear paciente", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        ElseIf sender.SOURCECONTROL.NAME.ToString.ToUpper = "BTNBUSCARAGETRATAMIENTO" Then
            Dim frmAux2 As frmNuevoTratamiento
            If Me.txtidPaciente.Text = "" Then
                MessageBox.Show("Para poder crear un tratamiento primero debe seleccionar un paciente", "Crear tratamiento", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            ' The text is converted to Integer implicitly, and the patient's display name is
            ' passed as the second argument.
            Dim idpaciente As Integer = Me.txtidPaciente.Text
            Dim tratamiento As String = Me.txtPaciente.Text
            ' The treatment form receives the id and name text boxes themselves, not their values.
            frmAux2 = New frmNuevoTratamiento(idpaciente, tratamiento, Me.txtidAgetratamiento, Me.txtTratamiento)
            frmAux2.ShowDialog()

        End If

    End Sub

    Private Sub btnBuscarAgeTratamiento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarAgeTratamiento.Click
        If Me.txtidPaciente.Text <> "" Then

            Try
                ' Treatments are filtered by the selected patient, so this search is only offered
                ' once a patient id is present.
                Dim frmBuscarMagt As New PREHerramientaBuscar.FRMBuscar("idAgeTratamiento", "Tratamiento", " SELECT   idAgetratamiento, Tratamiento  FROM     AgeTratamiento  WHERE   (idPaciente = " & textoId(Me.txtidPaciente.Text) & ")", "", "", Nothing)
                frmBuscarMagt.ShowDialog(Me)

                Me.txtidAgetratamiento.Text = frmBuscarMagt.DevolverColID
                Me.txtTratamiento.Text = frmBuscarMagt.DevolverColDesc

            Catch ex As Exception
                MessageBox.Show(ex.Message, "btnBuscarAgeTratamiento_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try
        Else
            MessageBox.Show("Para poder buscar un tratamiento, debe seleccionar primero un paciente", "Buscar tratamiento", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If
    End Sub

End Class
