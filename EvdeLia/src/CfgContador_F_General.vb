''' <summary>
''' A counter-configuration record form whose Accept and Close buttons hand control back to whatever
''' opened it, and whose search button opens a lookup window. Accept refreshes the owning grid form
''' when the record was opened normally. When it was opened from a search, Accept and Close instead
''' re-flag the calling record form, and both then close. A combo context menu lets the user add
''' rows to the combo's table and then reloads the combo. Checking the predefined box queries
''' CfgContCampo and asks before clearing existing predefined flags.
''' </summary>
Public Class CfgContador_F_General

    Private negGeneral As NEGGeneral.General = New NEGGeneral.General
    Private negFicha As NEGFichas.General = New NEGFichas.General
    ''' <summary>
    ''' Overwritten on each search click; the initial throwaway button keeps it from being Nothing
    ''' before the first click.
    ''' </summary>
    Private ultimoBoton As ComponentFactory.Krypton.Toolkit.KryptonButton = New ComponentFactory.Krypton.Toolkit.KryptonButton


#Region "Clases Heredadas de los Formularios Fichas"
    Private Sub TBtnAceptar_Click2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click
        'Este tipo de ordenación permite saber si el formulario fue abierto desde una busqueda
        If Not Me.abiertoDesdeBusqueda Then
            'Dentro de un Adimensional
            Dim formularioReferencia As PREFormTablaAdvGrid.frmTabla = DirectCast(My.Application.OpenForms.Item(negGeneral.DameNombres(Me.Name, Global.NEGGeneral.General.tipNombre.NOMT)), PREFormTablaAdvGrid.frmTabla)
            formularioReferencia.RefrescarGridDesdeFicha()
        ElseIf Me.abiertoDesdeBusqueda = True Then
            'Fuera de un Adimensional (es abierto desde una tabla externa)
            AbrirFormularioLLamadorBusqueda()
        End If
        Me.Close()
    End Sub

    Private Sub TBtnCerrar_Click2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnCerrar.Click
        ' Unlike Accept, Close never refreshes the grid; it only notifies a search caller.
        If Me.abiertoDesdeBusqueda = True Then
            AbrirFormularioLLamadorBusqueda()
        End If
        Me.Close()
    End Sub

#End Region

#Region "Funcionalidad del Botón de Busqueda"

    Private Sub Busqueda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarCfgCampo_CfgContCampo.Click

        ultimoBoton = sender


        ' The button's Tag must hold the table name; a button without a Tag throws here.
        LanzarVentanaBusqueda(CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString(), sender)


    End Sub

    Public Sub LanzarVentanaBusqueda(ByVal nombretabla As String, ByVal boton As ComponentFactory.Krypton.Toolkit.KryptonButton)


        Dim consultaDB As String = negFicha.DevolverBBDDSeguridad
        'Enlazamos con la tabla1 que se ha pulsado
        casoBusqueda = nombretabla

        Dim formularioBusqueda As PREHerramientaBuscar.FRMBuscar

        ' The button's container picks the FRMBuscar constructor. A splitter panel searches by
        ' table name inside SplitContainer2. A Janus tab page runs the PBuscar_cfgcampo procedure
        ' with the security database name and the Tag. Any other container leaves the form as
        ' Nothing.
        If TypeOf (boton.Parent) Is SplitterPanel Then
            formularioBusqueda = New PREHerramientaBuscar.FRMBuscar(nombretabla, Me.SplitContainer2, tablaRel, dtSeguridadUsuarioFicha, idUsuario, True, 0, Nothing)
        ElseIf TypeOf (boton.Parent) Is Janus.Windows.UI.Tab.UITabPage Then
            formularioBusqueda = New PREHerramientaBuscar.FRMBuscar("EXEC PBuscar_cfgcampo '" & consultaDB & "'", boton.Tag, Me.JTab, tablaRel, Nothing)
        Else
            formularioBusqueda = Nothing
        End If


        negGeneral.AbrirVentana(formularioBusqueda, Me, Global.NEGGeneral.General.tipoFormulario.FichasNoNavegacionHijas)

    End Sub

    Private Sub AbrirFormularioLLamadorBusqueda()

        Dim formularioReferencia As PREFormTabla.frmTabla
        Dim nombreEnsamblado As String = My.Application.Info.AssemblyName.ToString

        ' Builds a temporary table form by reflection, named as assembly name + "." + the caller's
        ' table-form name, only to read its tipoFormulario; it is disposed afterwards.
        formularioReferencia = DirectCast(Activator.CreateInstance(Nothing, nombreEnsamblado & "." & negGeneral.DameNombres(NomFormularioLlamador, Global.NEGGeneral.General.tipNombre.Tabla)).Unwrap, PREFormTabla.frmTabla)
        ' The type string selects which record-form class the open caller is cast to; an unmatched
        ' value leaves the caller untouched.
        Select Case formularioReferencia.tipoFormulario
            Case "normal"
                DirectCast(My.Application.OpenForms.Item(NomFormularioLlamador), PREFormFicha.FormFicha).abiertoDesdeBusqueda = True
            Case "financiero"
                DirectCast(My.Application.OpenForms.Item(NomFormularioLlamador), PREFormFichaFinanciero.FormFichaFinanciero).abiertoDesdeBusqueda = True
            Case "simple"
                DirectCast(My.Application.OpenForms.Item(NomFormularioLlamador), PREFormFichaSimple.FormFichaSimple).abiertoDesdeBusqueda = True

        End Select
        formularioReferencia.Dispose()

    End Sub


#End Region


    Private Sub CMCombo_ItemClicked(ByVal sender As Object, ByVal e As ToolStripItemClickedEventArgs) Handles CMCombo.ItemClicked
        Dim comboEx As New CLPComboBox.ComboBoxEx
        Dim consulta As String
        ' Key and description columns follow a naming convention, so an entity "Pais" gives
        ' "idPais" and "desPais".
        Dim tablaFK As String = DirectCast(DirectCast(sender, ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx).CbBuscarEntidad
        Dim campoClave As String = "id" + tablaFK
        Dim campoDescripcion As String = "des" + tablaFK

        comboEx = DirectCast(DirectCast(sender, ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx)
        consulta = "SELECT *  FROM " & tablaFK & ""
        Select Case e.ClickedItem.Name
            Case "NuevoMenuItem"
                Dim formulario As New PreFormTablaTipo.FormTablaTipo(tablaFK, Me.Width, Me.Height, Me.Top)

                formulario.ShowInTaskbar = False
                formulario.Dock = DockStyle.Fill
                formulario.Owner = Me

                ' ShowDialog blocks until the dialog closes, so the reload below sees any rows
                ' just added.
                formulario.ShowDialog()
                formulario.Dispose()
                negFicha.CargarCombo(tablaFK, campoClave, campoDescripcion, 0, comboEx, Global.NEGGeneral.General.tipoConsulta.Tabla, Global.NEGGeneral.General.tipoAcceso.Normal)
        End Select
    End Sub

    Private Sub txtcfgcontcampo_4_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcfgcontcampo_4.CheckedChanged


        ' Only acts on a check, not an uncheck, so setting Checked to False below does not
        ' re-enter this path.
        If (txtcfgcontcampo_4.Checked And txtcfgcontcampo_4.Enabled) Then

            ComprobarPredefinido()


        End If
    End Sub

    Private Sub ComprobarPredefinido()
        Try
            ' An empty or non-numeric table id throws here and is reported by the catch, which
            ' clears the box.
            Dim idCfgCampo As Long = Long.Parse(txtcfgcontcampo_2.Text)
            Dim consulta As String = " SELECT COUNT(*)  FROM  CfgContCampo  WHERE (idCfgCampo = " & idCfgCampo & ") AND  (Predefinido = 1)"
            ' The first cell holds the COUNT result. Any existing predefined row for this table id
            ' triggers the prompt.
            If negFicha.EjecutarSelect(consulta, Global.NEGGeneral.General.tipoAcceso.Normal).Rows(0).Item(0) >= 1 Then
                'si ya tiene uno mas el actual debe ser 1

                txtcfgcontcampo_4.Checked = False

                If Windows.Forms.MessageBox.Show("La tabla " & tabla & " ya tiene un contador predefinido asignado.¿Aún así deseas asignar este contador para la tabla  " & tabla & " como predefinido?", "Contador Predefinido", Windows.Forms.MessageBoxButtons.YesNo, Windows.Forms.MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                    ' Clears the flag on every row of this table id; setting Checked to True then
                    ' re-enters the handler, where the count is now 0, so no second prompt
                    ' appears.
                    negFicha.EjecutarSQL(" UPDATE CfgContCampo SET    Predefinido=0  WHERE (idCfgCampo = " & idCfgCampo & ")", Global.NEGGeneral.General.tipoAcceso.Normal)
                    txtcfgcontcampo_4.Checked = True
                End If
            End If

        Catch ex As Exception
            ' Any failure, including a bad table id or a query error, is shown and leaves the box
            ' unchecked.
            MessageBox.Show(ex.Message, "ComprobarPredefinido", MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtcfgcontcampo_4.Checked = False
        End Try
    End Sub


End Class
