Namespace PREPresupuesto
Partial Public Class Presupuesto_F_General

    Private Conexion As New DATConSQLServer.ConexionSQLSERVER

    ''' <summary>
    ''' The header's annex fields (txtpreanexo_*) belong to the quote's PreAnexo row: a saved quote
    ''' without one gets an empty row, with the three signature types at 0 as UsuarioAutomatico
    ''' writes them.
    ''' </summary>
    Private Sub comprobarAnexo()
        If idTabla <= 0 Then Exit Sub
        Try
            Conexion.AgregarParametro("idPresupuesto", idTabla)
            If Conexion.CargarDataTable("SELECT idPreAnexo FROM PreAnexo WHERE idPresupuesto = @idPresupuesto").Rows.Count = 0 Then
                Conexion.AgregarParametro("idPreAnexo", NegFicha.CalcularIdMaximo("PreAnexo", Global.NEGGeneral.General.tipoAcceso.Empresa))
                Conexion.EjecutarSQL("INSERT INTO PreAnexo (idPreAnexo, idPresupuesto, idTipFirmreal, idTipFirmrev, idTipFirmAprob) VALUES (@idPreAnexo, @idPresupuesto, 0, 0, 0)")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarAnexo", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Finally
            Conexion.Parametros.Clear()
        End Try
    End Sub

    ''' <summary>Internal unit of the line's material (txtprelinea_3), "U" when it has none.</summary>
    Private Function comprobarUnidadInterna() As String
        Try
            If txtprelinea_3.Text = "" Then Return "U"
            Conexion.AgregarParametro("idMaterial", CInt(txtprelinea_3.Text))
            Dim dt As DataTable = Conexion.CargarDataTable("SELECT TipUnidadMedida.DesTipUnidadMedida FROM RLMatUdMedida LEFT OUTER JOIN TipUnidadMedida ON RLMatUdMedida.idTipUnidadMedida = TipUnidadMedida.idTipUnidadMedida WHERE Interna = 1 AND idMaterial = @idMaterial")
            If dt.Rows.Count > 0 Then Return dt.Rows(0)(0).ToString
        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarUnidadInterna", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Finally
            Conexion.Parametros.Clear()
        End Try
        Return "U"
    End Function

    ''' <summary>Marks the line as a billable concept (txtprelinea_4) or a material (txtprelinea_3), whichever it holds
    ''' (BusquedaRadioButton leaves -1 in the other box).</summary>
    Private Sub comprobarMatCnt()
        If txtprelinea_4.Text <> "" AndAlso txtprelinea_4.Text <> "-1" Then
            RadioButConceptosFacturables.Checked = True
        ElseIf txtprelinea_3.Text <> "" AndAlso txtprelinea_3.Text <> "-1" Then
            RadioButMaterial.Checked = True
        End If
    End Sub

    ''' <summary>A new line's Orden (txtprelinea_2) follows the quote's highest: 1 for the first line.</summary>
    Private Sub calcularAutoOrden()
        Try
            Conexion.AgregarParametro("idPresupuesto", idTabla)
            Dim dt As DataTable = Conexion.CargarDataTable("SELECT MAX(Orden) AS OrdenMax FROM PreLinea WHERE idPresupuesto = @idPresupuesto")
            If dt.Rows.Count > 0 AndAlso Not IsDBNull(dt.Rows(0)("OrdenMax")) Then
                txtprelinea_2.Text = CInt(dt.Rows(0)("OrdenMax")) + 1
            Else
                txtprelinea_2.Text = 1
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "calcularAutoOrden", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            Conexion.Parametros.Clear()
        End Try
    End Sub

    ''' <summary>Un presupuesto tiene un solo responsable: marcarlo en otra fila de personal se rechaza (no al
    ''' enseñar las filas, con la casilla deshabilitada).</summary>
    Private Sub chkprepersonal_3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkprepersonal_3.CheckedChanged
        If Not chkprepersonal_3.Checked OrElse Not chkprepersonal_3.Enabled Then Exit Sub
        Try
            Conexion.AgregarParametro("idPresupuesto", idTabla)
            Conexion.AgregarParametro("idPrePersonal", CInt(Val(idTablaRel)))
            If Conexion.CargarDataTable("SELECT idPrePersonal FROM PrePersonal WHERE idPresupuesto = @idPresupuesto AND Responsable = 1 AND idPrePersonal <> @idPrePersonal").Rows.Count > 0 Then
                MessageBox.Show("Ya existe un responsable asignado a este presupuesto", "Cambio de responsable", MessageBoxButtons.OK, MessageBoxIcon.Information)
                chkprepersonal_3.Checked = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "chkprepersonal_3_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            Conexion.Parametros.Clear()
        End Try
    End Sub

End Class
End Namespace
