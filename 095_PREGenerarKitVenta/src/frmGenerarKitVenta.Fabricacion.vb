Partial Public Class frmGenerarKitVenta

    ''' <summary>
    ''' FABRICACION: shows the kit chosen in the material list (idMat) with its components, so that
    ''' only the quantity to build and the warehouse are left to fill.
    ''' </summary>
    Private Sub cargarDatos()
        Try
            Dim con As New DATConSQLServer.ConexionSQLSERVER
            con.AgregarParametro("idMaterial", idMat)
            Dim dt As DataTable = con.CargarDataTable("SELECT Material.Descripcion, Material.Referencia, MatAnexo.PrecioVenta, MatAnexo.PrecioVentaIva, MatAnexo.PrecioCoste FROM Material LEFT OUTER JOIN MatAnexo ON Material.idMaterial = MatAnexo.idMaterial WHERE Material.idMaterial = @idMaterial")
            TxTidmaterial_K.Text = idMat
            If dt.Rows.Count > 0 Then
                NombreKitVenta.Text = dt.Rows(0)("Descripcion").ToString
                TxtRefKit.Text = dt.Rows(0)("Referencia").ToString
                txtprecioventa.Text = dt.Rows(0)("PrecioVenta").ToString
                txtprecioconiva.Text = dt.Rows(0)("PrecioVentaIva").ToString
                txtpreciocoste.Text = dt.Rows(0)("PrecioCoste").ToString
            End If
            CargarAdvancedGrid(idMat)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarDatos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' FABRICACION does not change the kit's definition: its data and components stay read-only.
    ''' </summary>
    Private Sub BloqueoEdicion()
        For Each caja As CLPTextBox.TextBoxEx In New CLPTextBox.TextBoxEx() {NombreKitVenta, TxtRefKit, txtprecioventa, txtprecioconiva, txtpreciocoste, TxTmaterialid_C, TxTmaterialnom_C, TxTCantidad_C}
            caja.ReadOnly = True
        Next
        For Each boton As Control In New Control() {cmbiva, BtnMtrTipo, BtnMtrFamilia, BtnSubFamilia, BtnOpcionRB, BtnAñadir, BtnEliminar}
            boton.Enabled = False
        Next
    End Sub

End Class
