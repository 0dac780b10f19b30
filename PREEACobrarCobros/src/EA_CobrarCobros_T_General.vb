''' <summary>
''' Lists receivables in a grid and lets the user open a payment dialog for each selected entry that
''' is not yet collected. On load it puts the form in window mode, registers one "CobrarCobros"
''' action, builds the procedure name from the form's name, refreshes the grid and hides the id
''' columns. EjecutarProceso runs the base handling first. It then walks the selected rows in order
''' and refreshes the data once at the end.
''' </summary>
Public Class EA_CobrarCobros_T_General

    Private ngSQL As New NEGFichas.General
    Private idCfgCampoDest As Integer
    Private Sub EA_CobrarCobros_T_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            tipoPantalla = enumTipoPantalla.ventana

            Me.ControlAlmacen = False

            Me.CmBtnEjecutarProceso.Items.Add("Cobrar Cobros")
            ' The name must match "COBRARCOBROS" once upper-cased, since EjecutarProceso compares
            ' against that.
            Me.CmBtnEjecutarProceso.Items(0).Name = "CobrarCobros"

            ' For example, a form named EA_CobrarCobros_T_General gives "EXEC
            ' PEA_EA_CobrarCobros_T_General".
            Me.NombreProc = "EXEC PEA_" & Me.Name

            Me.RefrescarGrid()
            Me.DiseñoAdvancedGrid()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Cobrar Cobros - Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Public Overrides Sub EjecutarProceso(ByVal Caso As String)
        MyBase.EjecutarProceso(Caso)

        ' With nothing selected, only a message is shown and RefrescarDatos is skipped.
        If dtFilasSeleccionadas.Rows.Count > 0 Then
            Select Case Caso.ToUpper.ToString

                Case "COBRARCOBROS"
                    Dim indice, IdGstCobro As Integer
                    Dim grupo As String

                    For indice = 0 To dtFilasSeleccionadas.Rows.Count - 1

                        grupo = dtFilasSeleccionadas.Rows(indice).Item("Situación Cobro")
                        IdGstCobro = dtFilasSeleccionadas.Rows(indice).Item("idGstCobro")

                        ' Rows already collected are reported and skipped, and the loop goes on
                        ' with the rest.
                        If grupo.ToUpper = "COBRADO" Then
                            MessageBox.Show("El cobro: " & IdGstCobro & ", con núm. factura: " & dtFilasSeleccionadas.Rows(indice).Item("NumFactura").ToString() & ", ya esta 'COBRADO'", "Error al cobrar", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Else
                            ' Each dialog is modal, so the dialogs open one after another, and
                            ' Using disposes each form once it closes.
                            Using FrmCobrar As New FrmCobrar(IdGstCobro)
                                FrmCobrar.ShowDialog()
                            End Using
                        End If
                    Next

            End Select
            ' This runs even when Caso matches no branch.
            Me.RefrescarDatos()
        Else
            MessageBox.Show("Debe seleccionar alguna línea", "Ejecutar Proceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    Private Sub DiseñoAdvancedGrid()
        Try
            ' If any lookup throws, the catch shows its message and the remaining steps, including
            ' BestFitColumns, are skipped.
            GV.Columns("idFaVenta").Visible = False
            GV.Columns("idCliente").Visible = False
            GV.Columns("idCliBanco").Visible = False
            GV.Columns("idTipFormaPago").Visible = False
            GV.Columns("idBancoPropio").Visible = False
            GV.Columns("idTipSituacionCobro").Visible = False

            GV.BestFitColumns()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "DiseñoAdvancedGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


End Class
