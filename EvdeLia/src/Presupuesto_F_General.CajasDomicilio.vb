' Declares the header and address controls of the budget form, along with helper routines that
' clear, fill or preset them. The address path works in two steps: EnlazarDomicilioPredeterminado
' blanks the hidden address boxes through LimpiarCajasDomicilioPredeterminado, then fills them
' from the client's default address row. ComprobarContador copies the counter boxes into
' NumOficial and idCfgContador. BusquedaRadioButton presets line boxes before opening a search
' window, and AsignarValorDatosLinea puts zeros into empty line boxes. Routines with a Try block
' show any exception in an information message box instead of letting it propagate.
Imports CLPTextBox
Imports CLPComboBox
Imports NEGGeneral
Imports PREFormTabla
Imports CLPLabel
Imports NEGFichas
Imports PREFormFichaFinanciero.FormFichaFinanciero
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports PREGestionConsultasAdvGrid
Imports PREFormTablaAdvGrid
Imports PREHerramientaBuscar.frm_BarraBusContainer
Imports PREGenerarPartida
Imports PREEliminacionMaterial.Eliminacion
Imports PREGenerarMaterial.GenerarMaterial
Imports PRECopiarMaterial.CopiarMaterial
Imports PREGenerarKitVenta.GenerarKitVenta
Imports NEGCalculoFinanciero.EspacioTrabajoProyectosDataTableAdapters
Imports EvdeLia.Opciones_F_General
Imports EvdeLia.Almacen_F_General
Imports NEGPrilaLin.PresupuestoConfigFicha

Partial Public Class Presupuesto_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    ''' <summary>
    ''' These controls are declared WithEvents, so handlers in this partial class can attach to them
    ''' with Handles clauses.
    ''' </summary>
    Friend WithEvents text_30 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents LabelEx74 As CLPLabel.LabelEx
    Friend WithEvents LabelEx75 As CLPLabel.LabelEx
    Friend WithEvents text_29 As CLPTextBox.TextBoxEx
    Friend WithEvents Btn_NewVer As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents text_31 As CLPTextBox.TextBoxEx
    Friend WithEvents text_32 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx48 As CLPLabel.LabelEx
    Friend WithEvents LabelEx18 As CLPLabel.LabelEx
    Friend WithEvents Btn_CopPresu As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Btn_NuevaVersion As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents text_0 As CLPTextBox.TextBoxEx
    Friend WithEvents GBCopia As System.Windows.Forms.GroupBox
    Friend WithEvents Btn_Aceptar_copia As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txt_NOPC As CLPTextBox.TextBoxEx
    Friend WithEvents text_9 As CLPTextBox.TextBoxEx
    Friend WithEvents text_10 As CLPTextBox.TextBoxEx
    Friend WithEvents text_11 As CLPTextBox.TextBoxEx
    Friend WithEvents text_12 As CLPTextBox.TextBoxEx
    Friend WithEvents text_13 As CLPComboBox.ComboBoxEx
    Friend WithEvents text_14 As CLPTextBox.TextBoxEx
    Friend WithEvents text_15 As CLPTextBox.TextBoxEx
    Friend WithEvents text_16 As CLPTextBox.TextBoxEx
    Friend WithEvents text_17 As CLPTextBox.TextBoxEx
    Friend WithEvents text_18 As CLPTextBox.TextBoxEx
    Friend WithEvents text_19 As CLPTextBox.TextBoxEx
    Friend WithEvents text_27 As CLPTextBox.TextBoxEx
    Friend WithEvents text_28 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx16 As CLPLabel.LabelEx
    Friend WithEvents LabelEx19 As CLPLabel.LabelEx
    Friend WithEvents LabelEx20 As CLPLabel.LabelEx
    Friend WithEvents LabelEx22 As CLPLabel.LabelEx
    Friend WithEvents LabelEx23 As CLPLabel.LabelEx
    Friend WithEvents LabelEx37 As CLPLabel.LabelEx
    Friend WithEvents LabelEx54 As CLPLabel.LabelEx
    Friend WithEvents LabelEx68 As CLPLabel.LabelEx
    Friend WithEvents LabelEx69 As CLPLabel.LabelEx
    Friend WithEvents LabelEx70 As CLPLabel.LabelEx
    Friend WithEvents Btn_Buscar_direccionenvio As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Btn_Pry As ComponentFactory.Krypton.Toolkit.KryptonButton

    Private Sub LimpiarCajasCabecera()
        ' Only the direct children of Panel2 are visited, so boxes inside nested containers are
        ' left alone. The loop variable is typed Object, which means the property reads below are
        ' late-bound.
        For Each ctrl As Object In Me.SplitContainer4.Panel2.Controls
            If TypeOf (ctrl) Is CLPTextBox.TextBoxEx Then
                ' A box is cleared only if it has a search position of zero or more, is numeric,
                ' and names a search entity other than "CfgContador". This keeps the counter box's
                ' value. Because the test uses And rather than AndAlso, all four properties are
                ' read every time.
                If ctrl.CbBuscarPosicion >= 0 And ctrl.CbBuscarEntidad <> "CfgContador" And ctrl.CbTipoTexto = CLPTextBox.TipTexto.Numero And ctrl.CbBuscarEntidad <> "" Then
                    ctrl.Text = ""
                End If
            End If
        Next
    End Sub

    Private Sub ComprobarContador()
        Try
            If text_32.Text <> "" Then
                ' The predefined counter is checked only when text_32 has text and the form is in
                ' CrearCopia state. The call receives the boxes themselves, so it can change
                ' text_1 and text_20 before they are read below.
                If estadoPrincipal = PREFormFichaFinanciero.FormFichaFinanciero.tipestadoPrincipal.CrearCopia Then
                    NegFicha.ComprobarContadorPredefinido(text_1, text_20, text_32, idCfgCampo, tabla)
                End If
            End If
            ' NumOficial is assigned before the conversion below runs. If that conversion fails,
            ' NumOficial is updated but idCfgContador keeps its previous value.
            NumOficial = text_1.Text 'labelnumofi
            ' CInt throws when text_20 is empty or not numeric. The Catch block then reports the
            ' error under the title "Comprobar Contador".
            idCfgContador = CInt(text_20.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Comprobar Contador", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub AbrirFormularioLLamadorBusqueda()
        Dim frmtabla As New PREFormTabla.frmTabla 'Formulario Tabla
        Try
            'Crear una instancia del formulario de Tabla que queremos lanzar.
            frmtabla = CType(Activator.CreateInstance(Nothing, My.Application.Info.AssemblyName.ToString & "." & NegGeneral.DameNombres(NomFormularioLlamador, General.tipNombre.formulariotabla)).Unwrap, PREFormTabla.frmTabla)
            'Se averigua la instancia es normal o advgrid.
            Select Case frmtabla.tipoFormulario
                ' tipoFormulario decides which base form class the open calling form is cast to.
                ' Any other value leaves the flag unset.
                Case "normal"
                    ' OpenForms.Item returns Nothing when no open form has that name. The
                    ' resulting NullReferenceException is caught and shown.
                    CType(My.Application.OpenForms.Item(NomFormularioLlamador), PREFormFicha.FormFicha).abiertoDesdeBusqueda = True
                Case "financiero"
                    CType(My.Application.OpenForms.Item(NomFormularioLlamador), PREFormFichaFinanciero.FormFichaFinanciero).abiertoDesdeBusqueda = True
                Case "simple"
                    CType(My.Application.OpenForms.Item(NomFormularioLlamador), PREFormFichaSimple.FormFichaSimple).abiertoDesdeBusqueda = True
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "AbrirFormularioLLamadorBusqueda", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub LimpiarCajasDomicilioPredeterminado(ByVal limpiar As Boolean)
        ' A False argument leaves every box untouched.
        If limpiar = True Then
            text_22.Text = "" 'Campo oculto idCliDomicilio
            text_23.Text = "" 'Campo oculto Direccion
            text_24.Text = "" 'Campo oculto Poblacion
            text_26.Text = "" 'Campo oculto cp
            text_25.Text = "" 'Campo oculto Provincia
        End If
    End Sub

    Private Sub EnlazarDomicilioPredeterminado()
        Dim sSQL As String
        Dim dttDomicilioPre As DataTable
        Try
            ' With no client in text_2, nothing is queried and the address boxes keep their
            ' current values.
            If text_2.Text <> "" Then
                ' CLng turns text_2 into a number before it is concatenated, so only digits reach
                ' the SQL. Non-numeric text throws and is caught. Only the client's address with
                ' Predeterminado = 1 and idTipDomicilioCliente = 5 is selected. Because of the
                ' LEFT JOIN, a missing province still returns the row, with an empty province.
                sSQL = " SELECT        CliDomicilio.idCliDomicilio, " & _
                       "       CliDomicilio.Direccion, " & _
                       "       CliDomicilio.Poblacion, " & _
                       "       TipProvincia.DesTipProvincia, " & _
                       "       CliDomicilio.CP " & _
                       "FROM        CliDomicilio LEFT OUTER JOIN " & _
                       "       TipProvincia ON CliDomicilio.idTipProvincia = TipProvincia.idTipProvincia  " & _
                       "WHERE        (CliDomicilio.idCliente = " & CLng(text_2.Text).ToString() & ") AND " & _
                       "       (CliDomicilio.Predeterminado = 1) AND " & _
                       "   	(CliDomicilio.idTipDomicilioCliente=5)"

                dttDomicilioPre = NegFicha.EjecutarSelect(sSQL, General.tipoAcceso.AccesoCliente)
                ' The boxes are cleared before the result is read. This stops a previous client's
                ' address from remaining when the new client has none.
                LimpiarCajasDomicilioPredeterminado(True)
                If dttDomicilioPre.Rows.Count > 0 Then
                    ' Only the first row is used if several match. Column order is 0 id, 1
                    ' address, 2 town, 3 province, 4 postcode. Note that text_26 takes column 4
                    ' and text_25 takes column 3.
                    text_22.Text = dttDomicilioPre.Rows(0).Item(0).ToString
                    text_23.Text = dttDomicilioPre.Rows(0).Item(1).ToString
                    text_24.Text = dttDomicilioPre.Rows(0).Item(2).ToString
                    text_26.Text = dttDomicilioPre.Rows(0).Item(4).ToString
                    text_25.Text = dttDomicilioPre.Rows(0).Item(3).ToString
                Else
                    MessageBox.Show("El Cliente " + text_4.Text + vbNewLine + " no tiene ningún domicilio como predeterminado ", "Enlazar Domicilio Predeterminado", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EnlazarDomicilioPredeterminado", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BusquedaRadioButton(ByVal NombraTabla As String, ByVal sender As Object)

        ' Integers assigned to Text are converted implicitly, so text_6 becomes "1" and text_18
        ' copies that same "1".
        txtprelinea_6.Text = 1
        txtprelinea_18.Text = txtprelinea_6.Text
        txtprelinea_19.Text = 0
        txtprelinea_4.Text = -1
        txtprelinea_3.Text = -1

        txtprelinea_5.CbBuscarPosicion = 2

        ' "Material" is changed to "MaterialVenta" for both the button tag and the search entity.
        ' Any other table name is used as given.
        If NombraTabla = "Material" Then
            BtnBusquedaEspecial.Tag = NombraTabla + "Venta"
            txtprelinea_5.CbBuscarEntidad = NombraTabla + "Venta"
        Else
            BtnBusquedaEspecial.Tag = NombraTabla
            txtprelinea_5.CbBuscarEntidad = NombraTabla
        End If

        ultimoBoton = sender
        ' The search uses the sender's own Tag, not the BtnBusquedaEspecial tag set above. sender
        ' must be a KryptonButton with a non-Nothing Tag, or this line throws, and there is no Try
        ' here to catch it.
        LanzarVentanaBusqueda(CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString, CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton))


    End Sub

    ''' <summary>
    ''' Only boxes 6 to 10, 12 and 13 get a default. An empty string becomes "0", while whitespace
    ''' or other text is left as it is.
    ''' </summary>
    Private Sub AsignarValorDatosLinea()
        If txtprelinea_6.Text = "" Then
            txtprelinea_6.Text = 0
        End If
        If txtprelinea_7.Text = "" Then
            txtprelinea_7.Text = 0
        End If
        If txtprelinea_8.Text = "" Then
            txtprelinea_8.Text = 0
        End If
        If txtprelinea_9.Text = "" Then
            txtprelinea_9.Text = 0
        End If
        If txtprelinea_10.Text = "" Then
            txtprelinea_10.Text = 0
        End If
        If txtprelinea_12.Text = "" Then
            txtprelinea_12.Text = 0
        End If
        If txtprelinea_13.Text = "" Then
            txtprelinea_13.Text = 0
        End If
    End Sub


End Class
