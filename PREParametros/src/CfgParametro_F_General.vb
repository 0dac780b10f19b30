' A maintenance form for CfgParametro records, built on a simple record form. A search button
' opens a lookup dialog and copies the chosen row into Text_1 and Text_2. A context menu on combo
' boxes opens a type-table form for the combo's entity and then reloads that combo. When text_3 is
' BOOLEAN, two radio buttons replace the free-text value field, but they still write "1" or "0"
' into Text_5, which always holds the value.
Imports NEGFichas.General
Imports NEGGeneral
Public Class CfgParametro_F_General
    Inherits PREFormFichaSimple.FormFichaSimple
    'MANTENIMIENTO GENERAL DE LA TABLA CfgParametro
    Private NegFicha As New NEGFichas.General


    Private Sub BtnBuscarCfgCampo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarCfgCampo.Click
        'define una instancia de la pantalla frmBuscar
        Dim frmbus As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.TotalmenteEnMemoria, "PBuscar_CfgCampo '" & NegFicha.DevolverBBDDSeguridad & "'", ".:: CfgCampo ::.", "CfgCampo")
        
        'Muestra la pantalla frmBuscar
        frmbus.ShowDialog()

        'Una vez que se cierre frmBuscar mira si hay valores
        If Not IsNothing(frmbus.FilaADevolver) Then

            '* Coge los Datos de las instancias de la clase frmBuscar y las mete en los controles
            '* Correspondientes.

            Text_1.Text = frmbus.FilaADevolver(0).ToString
            ' Column order matters: column 0 fills Text_1 and column 1 fills Text_2.
            Text_2.Text = frmbus.FilaADevolver(1).ToString

            '* Si hubiera que seguir buscando en cascada se haría con otro objeto de frmBuscar
            '* y se pondría el código necesario.
        End If

    End Sub

    Private Sub CMCombo_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMCombo.ItemClicked


        Dim BuscarEntidad As String
        Dim cadena As String
        Dim arg3 As New CLPComboBox.ComboBoxEx
        Dim strDescripcion As String
        Dim sqlw As String
        Dim front As PREFormTablaTipo.FormTablaTipo
        Try

            ' The entity comes from the combo that opened the menu, and the id and des prefixes
            ' name its value and display columns. For example, entity Pais gives idPais and
            ' desPais.
            BuscarEntidad = CType(CType(sender, ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx).CbBuscarEntidad
            sqlw = "id" & BuscarEntidad
            strDescripcion = "des" & BuscarEntidad
            arg3 = CType(CType(sender, ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx)
            cadena = "SELECT *  FROM " & BuscarEntidad & ""
            Dim s As String = e.ClickedItem.Name
            Select Case s
                Case "NuevoMenuItem"

                    ' Only NuevoMenuItem is handled. After the modal form closes, the combo
                    ' reloads so that rows added there appear.
                    front = New PREFormTablaTipo.FormTablaTipo(BuscarEntidad, Me.Width, Me.Height, Me.Top)
                    front.ShowInTaskbar = False
                    front.Dock = Windows.Forms.DockStyle.Fill
                    front.Owner = Me
                    front.ShowDialog()
                    front.Dispose()
                    NegFicha.CargarCombo(BuscarEntidad, sqlw, strDescripcion, 0, arg3, NEGGeneral.General.tipoConsulta.Texto, NEGGeneral.General.tipoAcceso.Normal)

            End Select



        Catch ex As Exception
            ' Any exception, such as a failed cast or load, is shown as a message and swallowed.
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Both Aceptar and Cerrar only close the form.
    ''' </summary>
    Private Sub TBtnAceptar_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click, TBtnCerrar.Click
        Me.Close()
    End Sub

   

    Private Sub text_3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_3.SelectedIndexChanged
        ' This is an exact, case-sensitive match. Entering BOOLEAN defaults the value to "1", and
        ' leaving it clears Text_5.
        If Me.text_3.Text = "BOOLEAN" Then
            GBBoolean.Enabled = True
            GBBoolean.Visible = True
            Text_5.Text = "1"
            RadioButton1.Checked = True
            Text_5.Visible = False
            LabelEx4.Visible = False
        Else
            GBBoolean.Enabled = False
            GBBoolean.Visible = False
            Text_5.Visible = True
            Text_5.Text = ""
            LabelEx4.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' When the selection moves, both radio handlers fire and agree on the value. For example,
    ''' picking RadioButton2 sets "0" in each.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            Text_5.Text = "1"
        Else
            Text_5.Text = "0"
        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            Text_5.Text = "0"
        Else
            Text_5.Text = "1"
        End If
    End Sub
End Class
