' Lets the user pick one material or all of them, plus a date range, and loads that
' material-movement history into the form's grid. The lookup button fills the material id and
' description, the radio buttons show or hide that box and reset the id to -1 for "all", and the
' search button builds an EXEC command into NombreProc before calling RefrescarGrid.
Imports PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid
Imports CLPTextBox.TipTexto


Public Class EA_HistoricoMovimientosMaterial_T_General

#Region "  Buscar Personal al Almacén  "
    Private Sub BtnPersonalAlmacen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPersonalAlmacen.Click
        Try
            ' Opens a lookup over the MATERIAL table; if the dialog returns no row, FilaADevolver
            ' stays Nothing and the material boxes keep their values.
            Dim frmBusc As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Tabla, "MATERIAL", ".:: Material ::.", "Material")
            frmBusc.ShowDialog(Me)
            If Not IsNothing(frmBusc.FilaADevolver) Then
                ' Column 0 of the returned row is the id and column 1 the description.
                TxtIdMaterial.Text = frmBusc.FilaADevolver(0).ToString
                TxtDesMaterial.Text = frmBusc.FilaADevolver(1).ToString
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnPersonalAlmacen_Click", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    ''' <summary>
    ''' Both radio buttons run this, so one switch fires it twice, but each run depends only on
    ''' RBUno.Checked, so the order does not matter.
    ''' </summary>
    Private Sub RBUno_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBUno.CheckedChanged, RBTodos.CheckedChanged
        Try
            If RBUno.Checked Then
                GBMaterial.Visible = True
            Else
                GBMaterial.Visible = False
                ' Implicitly stored as the text "-1", the same id that the search sends for all
                ' materials.
                TxtIdMaterial.Text = -1
                TxtDesMaterial.Text = ""
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RBUno_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try

    End Sub
    Private Sub BtnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscar.Click
        Try

            Dim dtFechaDesde As Date
            Dim dtFechaHasta As Date
            Dim MaterialINRefrigerador As String
            Dim IdMaterialCarnets As Integer

            dtFechaDesde = CDate(DateTimePickerEx1.Text)
            dtFechaHasta = CDate(DateTimePickerEx2.Text)

            If RBUno.Checked = True Then
                MaterialINRefrigerador = "UNO"
                ' CInt throws if the box is empty or not numeric, and the Catch below shows that
                ' message.
                IdMaterialCarnets = CInt(TxtIdMaterial.Text)
            Else
                MaterialINRefrigerador = "TODOS"
                IdMaterialCarnets = -1
            End If

            Me.tipoPantalla = enumTipoPantalla.Ver_Todos
            Me.ControlAlmacen = False

            ' The procedure name is built from Me.Name, so renaming the form changes which
            ' procedure runs. The dates go alone as yyyyMMdd, which no culture or server date order
            ' misreads.
            Me.NombreProc = "EXEC PEA_" & Me.Name & " '" & dtFechaDesde.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', '" & dtFechaHasta.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', '" & MaterialINRefrigerador & "', " & IdMaterialCarnets

            Me.RefrescarGrid()
            GV.Columns("Seleccion").Visible = False

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscar_Click", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try


    End Sub
#End Region

End Class
