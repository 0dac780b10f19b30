' Lets the user pick a material, load its price rows through a stored procedure, and rewrite the
' prices of the rows they select. The material search fills TxtIdMaterial and TxtDesMaterial, and
' cargarGrid reloads the rows whenever the material, TxtValor or the euro/percentage choice
' changes. EjecutarProceso checks the inputs, then CambiarPrecios sends each selected row to
' cambiarTV, cambiarPE or cambiarPV according to its Tipo. cambiarTV and cambiarPE collect the ids
' of rows whose Opcion is RBTNVENTA. The two actualizarPBen methods then copy the material's
' MatAnexo.PrecioVenta into those rows, so they must run after the loop.
Imports PREHerramientaBuscarAG
Imports NEGFichas

Public Class EA_ActualizacionPVBTarPVEC_T_General

    Dim strError As String
    Dim negficha As New NEGFichas.General

    Private Sub BtnBuscarMaterial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarMaterial.Click
        Try
            ' The search form is disposed when the Using block ends, so its selected row is read
            ' before that point.
            Using FOrm As New frmBuscar(frmBuscar.TipoCarga.SinTablas, "PBuscar_Material", "Seleccione un material", "Material")
            FOrm.ShowDialog(Me)

            ' The row must be neither DBNull nor Nothing. Column 0 is taken as the material id and
            ' column 1 as its description.
            If FOrm.FilaADevolver IsNot DBNull.Value Then
                If FOrm.FilaADevolver IsNot Nothing Then
                    TxtIdMaterial.Text = FOrm.FilaADevolver(0).ToString
                    TxtDesMaterial.Text = FOrm.FilaADevolver(1).ToString
                    cargarGrid()
                End If
            End If
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarMaterial_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub EA_ActualizacionPVBTarPVEC_T_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try   
            ' The item's name matches the case that EjecutarProceso compares after ToUpper.
            CmBtnEjecutarProceso.Items.Add("Cambiar Precios")
            CmBtnEjecutarProceso.Items(0).Name = "CAMBIARPRECIOS"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "LOAD", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Public Overrides Sub EjecutarProceso(ByVal Caso As String)
        ' The base implementation runs first, before this form's own case is checked.
        MyBase.EjecutarProceso(Caso)
        Try
            ' Nested checks assign strError rather than append to it, so only the innermost
            ' failing check's message is shown. For example, with no material and an empty value,
            ' the message asks for the value.
            If Caso.ToUpper = "CAMBIARPRECIOS" Then
                strError = ""
                If TxtIdMaterial.Text <> "" Then
                    If TxtValor.Text <> "" Then
                        If dtFilasSeleccionadas.Rows.Count > 0 Then
                            CambiarPrecios()
                            ' Setting the value to 0 raises TxtValor_TextChanged, which reloads
                            ' the rows; cargarGrid then runs once more.
                            TxtValor.Text = 0
                            cargarGrid()
                        Else
                            strError = "  - Seleccione las líneas que desee modificar. " & vbCrLf
                        End If
                    Else
                        strError = "  - Seleccione el valor porcentual o en Euros que va a incrementar o decrementar." & vbCrLf
                        If dtFilasSeleccionadas.Rows.Count < 1 Then
                            strError = "  - Seleccione las líneas que desee modificar. " & vbCrLf
                        End If
                    End If
                Else
                    strError = "  - Seleccione un material. " & vbCrLf
                    If TxtValor.Text = "" Then
                        strError = "  - Seleccione el valor porcentual o en Euros que va a incrementar o decrementar." & vbCrLf
                        If dtFilasSeleccionadas.Rows.Count < 1 Then
                            strError = "  - Seleccione las líneas que desee modificar. " & vbCrLf
                        End If
                    End If
                End If

                If strError <> "" Then
                    MessageBox.Show("Se han encontrado las siguientes incidencias: " & vbCrLf & vbCrLf & strError, "Detalle de incidencias", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EjecutarProceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub cargarGrid()
        Dim DtDatos As New DataTable
        Try
            Dim idMat As Integer
            Dim PorcentajeEuro As Double
            Dim Campos As String
            ' Both assignments use implicit conversion. Empty or non-numeric text throws, and the
            ' Catch shows the message and leaves GC unchanged.
            idMat = TxtIdMaterial.Text

            ' A point is swapped for a comma before conversion, so "2.5" is converted from "2,5";
            ' the result depends on the current culture's decimal separator.
            PorcentajeEuro = Replace(Me.TxtValor.Text, ".", ",")

            Campos = "EXEC PEA_EA_ActualizacionPVBTarPVEC_T_General " & idMat & ", " & _
                     negficha.FormatoSql(PorcentajeEuro)

            DtDatos = negficha.EjecutarSelect(Campos)

            ' With no rows returned, GV and GC keep the previous material's columns and data.
            If DtDatos.Rows.Count > 0 Then
                GV.Columns.Clear()
                GC.DataSource = DtDatos

                ' Only the price column for the chosen mode stays visible. The Tipo and IDTabla
                ' columns are hidden but still drive CambiarPrecios.
                If RBPorcentaje.Checked = True Then
                    GV.Columns("PrecioConEuros").Visible = False
                End If
                If RBEuros.Checked = True Then
                    GV.Columns("PrecioConPorcentaje").Visible = False
                End If
                GV.Columns("Tipo").Visible = False
                GV.Columns("IDTabla").Visible = False
                GV.BestFitColumns()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub CambiarPrecios()
        Dim TMPRlMatCli As DataTable
        Dim TMPTarifas As DataTable
        Dim I, idTabla As Integer
        Dim PrecioNew As Double
        Try
            ' These one-column tables collect ids that cambiarTV and cambiarPE add rows to.
            ' DataTable is a reference type, so rows added inside those methods are seen here.
            TMPTarifas = New DataTable
            TMPRlMatCli = New DataTable

            TMPTarifas.Columns.Add("idTarLin")
            TMPRlMatCli.Columns.Add("idRlMatCli")

            For I = 0 To dtFilasSeleccionadas.Rows.Count - 1
                idTabla = dtFilasSeleccionadas.Rows(I)("idTabla")
                ' An empty price cell gives a new price of 0.
                If RBEuros.Checked Then
                    If dtFilasSeleccionadas.Rows(I)("PrecioConEuros").ToString <> "" Then
                        PrecioNew = dtFilasSeleccionadas.Rows(I)("PrecioConEuros")
                    Else
                        PrecioNew = 0
                    End If
                ElseIf RBPorcentaje.Checked Then
                    If dtFilasSeleccionadas.Rows(I)("PrecioConPorcentaje").ToString <> "" Then
                        PrecioNew = dtFilasSeleccionadas.Rows(I)("PrecioConPorcentaje")
                    Else
                        PrecioNew = 0
                    End If
                End If

                ' TV rows go to TarLineas, PE rows to RlMatCli and PV rows to MatAnexo; any other
                ' Tipo is skipped. Each helper catches its own errors, so one failing row does not
                ' stop the loop.
                Select Case dtFilasSeleccionadas.Rows(I)("Tipo")
                    Case "TV"
                        cambiarTV(idTabla, TMPTarifas, PrecioNew)
                    Case "PE"
                        cambiarPE(idTabla, TMPRlMatCli, PrecioNew)
                    Case "PV"
                        cambiarPV(idTabla, PrecioNew)
                End Select
            Next

            ' These run after the loop, so a PV row selected in the same batch has already updated
            ' MatAnexo.PrecioVenta before it is copied.
            actualizarPBenTarifas(TMPTarifas)
            actualizarPBenClientes(TMPRlMatCli)
            TMPTarifas.Columns.Clear()
            TMPRlMatCli.Columns.Clear()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CambiarPrecios", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    'Cuando el idTabla es de la tabla TarLineas
    Private Sub cambiarTV(ByVal idTabla As Integer, ByVal TMPTarifas As DataTable, ByVal NuevoPrecio As Double)
        Dim Dt As New DataTable
        Try
            ' The row is read first so the update runs only for an existing id. The Opcion check
            ' ignores case.
            Dt = negficha.EjecutarSelect("SELECT * FROM TarLineas WHERE idTarLineas=" & idTabla)
            If Dt.Rows.Count > 0 Then
                If Dt.Rows(0)("Opcion").ToString.ToUpper = "RBTNVENTA" Then
                    TMPTarifas.Rows.Add(idTabla)
                End If

                ' The update runs whether or not the id was queued for the PrecioOpcion copy.
                negficha.EjecutarSQL("UPDATE TarLineas SET Precio=" & negficha.FormatoSql(NuevoPrecio) & " WHERE idTarLineas=" & idTabla)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Cambiar TV", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    'Cuando el idTabla es de la tabla RlMatCli
    Private Sub cambiarPE(ByVal idTabla As Integer, ByVal TMPTarifas As DataTable, ByVal NuevoPrecio As Double)
        Dim Dt As New DataTable
        Try
            Dt = negficha.EjecutarSelect("SELECT * FROM RlMatCli WHERE idRlMatCli=" & idTabla)
            If Dt.Rows.Count > 0 Then
                If Dt.Rows(0)("Opcion").ToString.ToUpper = "RBTNVENTA" Then
                    TMPTarifas.Rows.Add(idTabla)
                End If

                negficha.EjecutarSQL("UPDATE RlMatCli SET Precio=" & negficha.FormatoSql(NuevoPrecio) & " WHERE idRlMatCli=" & idTabla)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Cambiar PE", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    'Cuando el idTabla es de la tabla MatAnexo
    Private Sub cambiarPV(ByVal idTabla As Integer, ByVal NuevoPrecio As Double)
        Dim Dt As New DataTable
        Try
            ' No Opcion check is made here, and nothing is queued.
            Dt = negficha.EjecutarSelect("SELECT * FROM MatAnexo WHERE idMatAnexo=" & idTabla)
            If Dt.Rows.Count > 0 Then
                negficha.EjecutarSQL("UPDATE MatAnexo SET PrecioVenta=" & negficha.FormatoSql(NuevoPrecio) & " WHERE idMatAnexo=" & idTabla)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Cambiar PV", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    'Esta funcion copia los valores situados en el parte PV sobre el material 
    'y los situa en el PB de la las lineas de TarLineas que nos llegan en el DataSet
    Private Sub actualizarPBenTarifas(ByVal TMPTarifas As DataTable)
        Dim DtMatAnexo As DataTable
        Dim idMaterial, idTarLin, I As Integer
        Dim Precio As Double
        Try
            ' An empty list skips the lookup entirely.
            If TMPTarifas.Rows.Count > 0 Then
                idMaterial = TxtIdMaterial.Text
                DtMatAnexo = New DataTable
                ' The material id from TxtIdMaterial is used as the MatAnexo key. With a missing
                ' row or a null PrecioVenta, every queued line gets 0.
                DtMatAnexo = negficha.EjecutarSelect("SELECT * FROM MatAnexo WHERE idMatAnexo=" & idMaterial)
                If DtMatAnexo.Rows.Count > 0 Then
                    If IsDBNull(DtMatAnexo.Rows(0)("PrecioVenta")) = False Then
                        Precio = DtMatAnexo.Rows(0)("PrecioVenta")
                    Else
                        Precio = 0
                    End If
                Else
                    Precio = 0
                End If
                For I = 0 To TMPTarifas.Rows.Count - 1
                    idTarLin = TMPTarifas.Rows(I)(0)
                    ' One UPDATE runs per queued id, all with the same Precio.
                    negficha.EjecutarSQL("UPDATE TarLineas SET PrecioOpcion=" & negficha.FormatoSql(Precio) & " WHERE idTarLineas=" & idTarLin)
                Next
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "actualizarPBenTarifas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    'Esta funcion copia los valores situados en el parte PV sobre el material 
    'y los situa en el PE de la las lineas de RlMatCli que nos llegan en el DataSet
    Private Sub actualizarPBenClientes(ByVal TMPRlMatCli As DataTable)
        Dim DtMatAnexo As DataTable
        Dim idMaterial, idTarLin, I As Integer
        Dim Precio As Double
        Try
            ' This mirrors actualizarPBenTarifas for RlMatCli rows; idTarLin holds RlMatCli ids
            ' here.
            If TMPRlMatCli.Rows.Count > 0 Then
                idMaterial = TxtIdMaterial.Text
                DtMatAnexo = New DataTable
                ' A missing MatAnexo row or a null PrecioVenta makes every queued line's
                ' PrecioOpcion 0.
                DtMatAnexo = negficha.EjecutarSelect("SELECT * FROM MatAnexo WHERE idMatAnexo=" & idMaterial)
                If DtMatAnexo.Rows.Count > 0 Then
                    If IsDBNull(DtMatAnexo.Rows(0)("PrecioVenta")) = False Then
                        Precio = DtMatAnexo.Rows(0)("PrecioVenta")
                    Else
                        Precio = 0
                    End If
                Else
                    Precio = 0
                End If
                For I = 0 To TMPRlMatCli.Rows.Count - 1
                    idTarLin = TMPRlMatCli.Rows(I)(0)
                    ' One UPDATE runs per queued id, each writing the same price.
                    negficha.EjecutarSQL("UPDATE RlMatCli SET PrecioOpcion=" & negficha.FormatoSql(Precio) & " WHERE idRlMatCli=" & idTarLin)
                Next
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "actualizarPBenClientes", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub TxtValor_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtValor.TextChanged
        Try
            If TxtValor.Text <> "" Then
                ' Reloading is skipped while the text ends in ".", "," or "-", so partial input
                ' such as "1." or "-" is never converted.
                If Strings.Right(TxtValor.Text, 1) <> "." And Strings.Right(TxtValor.Text, 1) <> "," And Strings.Right(TxtValor.Text, 1) <> "-" Then
                    ' A zero value with no material resets the id to -1. CDbl on non-numeric text
                    ' throws, and the Catch shows the message.
                    If (TxtValor.Text = "" And TxtIdMaterial.Text = "") Or (CDbl(TxtValor.Text) = 0 And TxtIdMaterial.Text = "") Then
                        TxtValor.Text = 0
                        TxtIdMaterial.Text = -1
                    Else
                        cargarGrid()
                    End If
                End If
            Else
                ' Clearing the box writes "0", which raises this handler again with a numeric
                ' value.
                TxtValor.Text = 0
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TxtValor_TextChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Both radio buttons share this handler, so switching mode raises it twice, once for each
    ''' button.
    ''' </summary>
    Private Sub RBPorcentaje_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBPorcentaje.CheckedChanged, RBEuros.CheckedChanged
        ' An empty value and an empty material reset the fields. Otherwise the grid is reloaded to
        ' switch which price column is visible.
        If (TxtValor.Text = "" And TxtIdMaterial.Text = "") Then
            TxtValor.Text = 0
            TxtIdMaterial.Text = -1
        Else
            cargarGrid()
        End If
    End Sub

End Class
