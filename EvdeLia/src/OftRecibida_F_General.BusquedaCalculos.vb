' Opens a search window, fetches a cost price for the order line and keeps the line and header
' totals current. LanzarVentanaBusqueda picks the search window's host from the container that
' holds the clicked button. BtnBusquedaEspecial_Click first runs the search for the selected radio
' option, then looks up a price for the chosen material (with supplier) or billable concept. It
' always ends by recalculating the line. Key-ups on line fields recalculate the line, key-ups on
' header fields and Accept recalculate the header, and the grid button shows or collapses the
' lines panel.
Imports System.Data.SqlClient
Imports System.Data.Sql
Imports System.Data

Partial Public Class OftRecibida_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    Sub LanzarVentanaBusqueda(ByVal nombretabla As String, ByVal boton As ComponentFactory.Krypton.Toolkit.KryptonButton)

        Dim ventana As PREHerramientaBuscar.FRMBuscar
        ' casoBusqueda is set even when no window gets built below.
        Me.casoBusqueda = nombretabla

        If TypeOf boton.Parent Is SplitterPanel Then
            ventana = New PREHerramientaBuscar.FRMBuscar(nombretabla, Me.SplitContainer4, tablaRel, dtSeguridadUsuarioFicha, MenuMDI.idUsuario)
        ElseIf TypeOf boton.Parent Is Janus.Windows.UI.Tab.UITabPage Then
            ventana = New PREHerramientaBuscar.FRMBuscar(nombretabla, Me.JTab, tablaRel, dtSeguridadUsuarioFicha, MenuMDI.idUsuario)
        Else
            ' Any other parent leaves ventana as Nothing, and it is still passed to AbrirVentana.
            ventana = Nothing
        End If
        negGeneral.AbrirVentana(ventana, Me)

    End Sub
    Private Sub BtnBusquedaEspecial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBusquedaEspecial.Click
        ' Starts as an empty table, so the Rows.Count checks below hold even when no price lookup
        ' runs and fall through to the zero branch.
        Dim dsBusquedaEspecial As New DataTable
        Dim PrecioCoste As Double

        Try
            If Me.RadioButMaterial.Checked Then
                BusquedaRadioButton("Material", sender)
            ElseIf Me.RadioButConceptosFacturables.Checked Then
                BusquedaRadioButton("CntFacturable", sender)
            End If

            ' Runs after BusquedaRadioButton, so the code and supplier fields may have just been
            ' filled by the search.
            If Me.RadioButMaterial.Checked Then
                If Me.txtoftlinea_3.Text <> "" Then
                    ' Without a supplier only the message is shown; the table stays empty and both
                    ' fields are set to 0.
                    If Me.text_3.Text <> "" Then
                        dsBusquedaEspecial = Me.negFichaFinanciero.PrecioProveedor(Me.text_3.Text, Me.txtoftlinea_3.Text)
                    Else
                        MessageBox.Show("Debería haber seleccionado antes el proveedor", "Asignar Precio", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                End If
                'Si encontre algo se lo pongo
                If dsBusquedaEspecial.Rows.Count > 0 Then
                    ' Column 0 of the first row is the price and column 1 goes to txtoftlinea_9.
                    ' For example, 1234.5 formats as 1,234.50, with separators taken from the
                    ' current culture.
                    PrecioCoste = dsBusquedaEspecial.Rows(0).Item(0)
                    Me.txtoftlinea_7.Text = Microsoft.VisualBasic.Strings.Format(PrecioCoste, "#,##0.00")
                    Me.txtoftlinea_9.Text = dsBusquedaEspecial.Rows(0).Item(1).ToString
                Else
                    ' The integer 0 becomes the text "0" by implicit conversion.
                    Me.txtoftlinea_7.Text = 0
                    Me.txtoftlinea_9.Text = 0
                End If
            ElseIf Me.RadioButConceptosFacturables.Checked Then
                If Me.txtoftlinea_4.Text <> "" Then
                    ' text_3 is checked here but is not passed to PrecioCntFacturable.
                    If Me.text_3.Text <> "" Then
                        dsBusquedaEspecial = Me.negFichaFinanciero.PrecioCntFacturable(Me.txtoftlinea_4.Text)
                    End If
                    'Si encontre algo se lo pongo
                    If dsBusquedaEspecial.Rows.Count > 0 Then
                        PrecioCoste = dsBusquedaEspecial.Rows(0).Item(0)
                        Me.txtoftlinea_7.Text = Microsoft.VisualBasic.Strings.Format(PrecioCoste, "#,##0.00")
                    Else
                        Me.txtoftlinea_7.Text = 0
                    End If
                    ' For billable concepts txtoftlinea_9 is reset to 0 whether or not a price was
                    ' found.
                    Me.txtoftlinea_9.Text = 0
                End If
            End If
            ' Runs whatever the radio state, including after the missing-supplier message.
            CalcularDatosLinea()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBusquedaEspecial_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Select Case Me.tablaRel
            Case "oftlinea"
                CalculoDatosCabecera()
        End Select
    End Sub

    Private Sub Cabecera(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles text_5.KeyUp, text_10.KeyUp, text_12.KeyUp
        CalculoDatosCabecera()
    End Sub

    ''' <summary>
    ''' Recalculates on every keystroke in these line fields.
    ''' </summary>
    Private Sub Lineas(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtoftlinea_7.KeyUp, txtoftlinea_9.KeyUp, txtoftlinea_6.KeyUp
        CalcularDatosLinea()
    End Sub

    Private Sub TDBGridBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDBGridBTN.Click
        Try
            'Para ocultar el tablón de lineas si se es de solo dos tablas
            If CInt(JTab.TabPages.Item(tablaRel).Tag) = -1 Then
                Me.SplitContainer3.Panel2Collapsed = True
            Else
                Me.SplitContainer3.Panel2Collapsed = False
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "TDBGridBTN_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class
