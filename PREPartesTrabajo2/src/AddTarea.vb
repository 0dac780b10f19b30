''' <summary>
''' Lets the user pick a task type through a search dialog and then inserts a new TAREA row with the
''' next free id, the entered description and that type. The search handler puts the chosen id in
''' text_1 and its description in text_2. The accept handler parses text_1, so a type must be picked
''' before accepting.
''' </summary>
Public Class AddTarea

    Dim ngsql As New NEGFichas.General
    Private Sub BtnBuscarTipTarea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarTipTarea.Click
        Dim frmbuscar As PREHerramientaBuscar.FRMBuscar
        Dim strId As String = "TipTarea"
        Dim strDesc As String = "desTipTarea"
        Dim sqlSent As String = "SELECT idTipTarea, desTipTarea FROM TipTarea "
        Try
            'Asi reabrimos el fomulario
            frmbuscar = New PREHerramientaBuscar.FRMBuscar("id" & strId, strDesc, sqlSent, "", "", Nothing)
            frmbuscar.ShowDialog(Me)
            ' An empty id means the dialog closed without a selection, so the earlier fields stay
            ' as they were.
            If frmbuscar.DevolverColID <> "" Then
                Me.text_1.Text = frmbuscar.DevolverColID
                Me.text_2.Text = frmbuscar.DevolverColDesc
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Busqueda_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Btn_okNewTarea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_okNewTarea.Click, TBtnAceptar.Click

        Dim nuevoId As Integer = Me.siguienteTarea
        Dim idTipTarea As Integer = Integer.Parse(Me.text_1.Text, Globalization.NumberStyles.Integer, Globalization.CultureInfo.InvariantCulture)
        ' Doubling single quotes keeps the description a valid SQL literal, and the ids are
        ' written as invariant-culture numbers.
        ngsql.EjecutarSQL("INSERT INTO TAREA (IDTAREA, DESTAREA, IDTIPTAREA) VALUES(" & nuevoId & ", '" & Me.txt_Tarea_1.Text.Replace("'", "''") & "', " & idTipTarea.ToString(Globalization.CultureInfo.InvariantCulture) & ")", NEGGeneral.General.tipoAcceso.ExclusivoRW)
        Me.Close()
        Me.txt_Tarea_0.Text = ""
        Me.txt_Tarea_1.Text = ""
        Me.text_1.Text = ""
        Me.text_2.Text = ""
    End Sub
    Private Sub Btn_noNewTarea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_noNewTarea.Click, TBtnCancelar.Click
        Me.Close()
    End Sub
    Private Function siguienteTarea()
        Dim dttTarea As DataTable

        dttTarea = Me.ngsql.EjecutarSelect("SELECT IDTAREA FROM TAREA ORDER BY IDTAREA DESC", NEGGeneral.General.tipoAcceso.ExclusivoRW)

        If dttTarea.Rows.Count = 0 Then
            Return 1
        End If

        'Cargaremos el último registro
        Dim idUltimo As Integer = CInt(dttTarea.Rows(0)(0) + 1)
        Return idUltimo
    End Function
End Class
