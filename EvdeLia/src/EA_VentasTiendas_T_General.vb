' Shows a sales grid for a date range. On load, the screen type is set, store control is turned
' off, and the grid is filled for today only. Leaving either date field reloads the grid with both
' fields' dates. Each load clears the selected rows, builds an EXEC statement, refreshes the grid
' and fits the columns.
Imports NEGGeneralAdvGrid
Public Class EA_VentasTiendas_T_General

    Private NGSQL As New SQL

    Private Sub EA_VentasTiendas_T_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Me.tipoPantalla = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.enumTipoPantalla.VentasxAlmacen_x_Fecha
            Me.ControlAlmacen = False
            ' Date values go into String parameters, so they are converted to text in the current
            ' culture's format.
            Call CargarAdvacedGrid(Date.Today, Date.Today)
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message, Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub CargarAdvacedGrid(ByVal pFechaInicio As String, ByVal pFechaFin As String)
        Try

            ' Cleared first so rows picked under the previous range don't carry over.
            Me.dtFilasSeleccionadas.Clear()

            'Asignamos a la propiedad NombreProc el procedimiento almacenado personalizado
            Me.NombreProc = "EXEC PEA_" & Me.Name.ToUpper & "  '" & pFechaInicio.Replace("'", "''") & "','" & pFechaFin.Replace("'", "''") & "'"
            Call Me.RefrescarGrid()

            ' Runs after the refresh so widths fit the new rows.
            GV.BestFitColumns()

        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message, "CargarAdvacedGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub txt_EA_VentasTiendas_0_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_EA_VentasTiendas_0.LostFocus
        Try

            With Me
                ' Passes both dates, start first, so either field reloads the full range.
                Call .CargarAdvacedGrid(txt_EA_VentasTiendas_0.Value.ToShortDateString, txt_EA_VentasTiendas_1.Value.ToShortDateString)
            End With
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message, "txt_EA_VentasTiendas_0_LostFocus", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub txt_EA_VentasTiendas_1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_EA_VentasTiendas_1.LostFocus
        Try

            With Me
                Call .CargarAdvacedGrid(txt_EA_VentasTiendas_0.Value.ToShortDateString, txt_EA_VentasTiendas_1.Value.ToShortDateString)
            End With
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message, "txt_EA_VentasTiendas_1_LostFocus", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
End Class
