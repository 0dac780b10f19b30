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

    ''' <summary>
    ''' Builds TxTCantidad_K kits: each component's stock is taken from the warehouses chosen in
    ''' FrmSeleccionarStock (kits x component quantity), then the kits enter the chosen warehouse.
    ''' A component whose dialog did not end as done (OK), or whose stock was not taken, stops the
    ''' build before the kits are added, and the stock already taken for the build's components is
    ''' put back.
    ''' </summary>
    Private Sub TBtnFabricar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnFabricar.Click
        Try
            If Not IsNumeric(TxTCantidad_K.Text) OrElse CDbl(TxTCantidad_K.Text) <= 0 Then
                MessageBox.Show("Indique cuántos kits quiere fabricar.", "Fabricar Kits", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            If TxTidalmacen.Text = "" Then
                MessageBox.Show("Seleccione el almacén en el que entran los kits fabricados.", "Fabricar Kits", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            Dim componentes As DataTable = TryCast(GC.DataSource, DataTable)
            If componentes Is Nothing OrElse componentes.Rows.Count = 0 Then
                MessageBox.Show("El kit no tiene componentes.", "Fabricar Kits", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            Dim cantKits As Double = CDbl(TxTCantidad_K.Text)
            ' Each component's warehouses as they were before its dialog deducted from them.
            Dim almacenesAntes As New List(Of DataTable)
            ' MatEstructura columns: 2 the component, 4 its name, 5 its quantity per kit.
            For Each linea As DataRow In componentes.Rows
                Dim idComponente As Integer = CInt(linea(2))
                Dim cantComponente As Double = CDbl(linea(5))
                Dim stockAntes As Double = StockMaterial(idComponente)
                almacenesAntes.Add(StockAlmacenes(idComponente))
                Dim frm As New FrmSeleccionarStock(idMat, idComponente, linea(4).ToString, cantKits, cantComponente, TxtRefKit.Text)
                frm.idUsuario = idUsuario
                Dim hecho As Boolean = frm.ShowDialog(Me) = DialogResult.OK
                If Not hecho OrElse Math.Abs(stockAntes - cantKits * cantComponente - StockMaterial(idComponente)) > 0.0001 Then
                    DevolverStock(almacenesAntes)
                    MessageBox.Show("No se ha asignado el stock del componente " & linea(4).ToString & ". Fabricación cancelada.", "Fabricar Kits", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If
            Next

            Dim idAlmacen As Integer = CInt(TxTidalmacen.Text)
            Dim con As New DATConSQLServer.ConexionSQLSERVER
            con.AgregarParametro("idMaterial", idMat)
            con.AgregarParametro("idAlmacen", idAlmacen)
            Dim dtAlm As DataTable = con.CargarDataTable("SELECT idMatAlmacen, Stock FROM MatAlmacen WHERE idMaterial = @idMaterial AND idAlmacen = @idAlmacen")
            Dim stockAnterior As Double = 0
            If dtAlm.Rows.Count > 0 Then
                If Not IsDBNull(dtAlm.Rows(0)("Stock")) Then stockAnterior = CDbl(dtAlm.Rows(0)("Stock"))
                con.AgregarParametro("idMatAlmacen", dtAlm.Rows(0)("idMatAlmacen"))
                con.AgregarParametro("Stock", stockAnterior + cantKits)
                con.EjecutarSQL("UPDATE MatAlmacen SET Stock = @Stock WHERE idMatAlmacen = @idMatAlmacen")
            Else
                Insert_MatAlmacen(idMat, idAlmacen, 0, 0, 0, 0, 0, 0, 0, cantKits)
            End If
            ' Movement history of the kit, as FrmSeleccionarStock writes it for each component.
            AnotarMovimiento(idMat, idAlmacen, stockAnterior, stockAnterior + cantKits, "KIT DE VENTA " & TxtRefKit.Text & " - FABRICACION")

            MessageBox.Show("Se han fabricado " & cantKits & " kits de " & NombreKitVenta.Text & ".", "Fabricar Kits", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnFabricar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Function StockAlmacenes(ByVal idMaterial As Integer) As DataTable
        Dim con As New DATConSQLServer.ConexionSQLSERVER
        con.AgregarParametro("idMaterial", idMaterial)
        Return con.CargarDataTable("SELECT idMatAlmacen, idMaterial, idAlmacen, Stock FROM MatAlmacen WHERE idMaterial = @idMaterial")
    End Function

    ''' <summary>
    ''' A cancelled build: each warehouse of the components whose stock changed since its
    ''' StockAlmacenes reading gets that stock back, with the material's total and a movement.
    ''' The readings are put back last to first, so that a component on two lines ends at its
    ''' first reading, taken before the build.
    ''' </summary>
    Private Sub DevolverStock(ByVal almacenesAntes As List(Of DataTable))
        almacenesAntes.Reverse()
        For Each almacenes As DataTable In almacenesAntes
            For Each fila As DataRow In almacenes.Rows
                Dim con As New DATConSQLServer.ConexionSQLSERVER
                con.AgregarParametro("idMatAlmacen", fila("idMatAlmacen"))
                Dim ahora As Double = CDbl(con.CargarDataTable("SELECT ISNULL(Stock, 0) FROM MatAlmacen WHERE idMatAlmacen = @idMatAlmacen").Rows(0)(0))
                Dim antes As Double = If(IsDBNull(fila("Stock")), 0, CDbl(fila("Stock")))
                If Math.Abs(antes - ahora) > 0.0001 Then
                    con.AgregarParametro("Stock", antes)
                    con.EjecutarSQL("UPDATE MatAlmacen SET Stock = @Stock WHERE idMatAlmacen = @idMatAlmacen")
                    AnotarMovimiento(CInt(fila("idMaterial")), CInt(fila("idAlmacen")), ahora, antes, "KIT DE VENTA " & TxtRefKit.Text & " - FABRICACION CANCELADA")
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' A warehouse's stock of the material went from stockAnterior to stockActual: the material's total follows its
    ''' warehouses, and the change is written to the movement history (HisMovMat and its line).
    ''' </summary>
    Private Sub AnotarMovimiento(ByVal idMaterial As Integer, ByVal idAlmacen As Integer, ByVal stockAnterior As Double, ByVal stockActual As Double, ByVal observaciones As String)
        Dim his As New DATConSQLServer.ConexionSQLSERVER
        his.AgregarParametro("idMaterial", idMaterial)
        his.EjecutarSQL("UPDATE MatAnexo SET StockActual = (SELECT SUM(Stock) FROM MatAlmacen WHERE idMaterial = @idMaterial) WHERE idMaterial = @idMaterial")
        Dim idHis As Integer = NGFicha.CalcularIdMaximo("HisMovMat", NEGGeneral.General.tipoAcceso.usuario)
        Dim idHisLin As Integer = NGFicha.CalcularIdMaximo("HisMovMatLinea", NEGGeneral.General.tipoAcceso.usuario)
        his.AgregarParametro("idHisMovMat", idHis)
        his.AgregarParametro("Fecha", Format(Now.Date, "dd/MM/yyyy"))
        his.AgregarParametro("Hora", FormatDateTime(Now, DateFormat.ShortTime))
        his.AgregarParametro("idPersonal", idUsuario)
        his.AgregarParametro("Observaciones", observaciones)
        his.EjecutarSQL("INSERT INTO HisMovMat (idHisMovMat, Fecha, Hora, idTipRegulacion, idAlVenta, idAlCompra, idPersonal, Observaciones, NumOficial) " & _
                        "VALUES (@idHisMovMat, @Fecha, @Hora, 0, -1, -1, @idPersonal, @Observaciones, '')")
        his.AgregarParametro("idHisMovMatLinea", idHisLin)
        his.AgregarParametro("idAlmacen", idAlmacen)
        his.AgregarParametro("StockAnterior", stockAnterior)
        his.AgregarParametro("StockActual", stockActual)
        his.AgregarParametro("CantidadDesviacion", stockActual - stockAnterior)
        his.EjecutarSQL("INSERT INTO HisMovMatLinea (idHisMovMatLinea, idHisMovMat, idMaterial, idAlmacen, StockAnterior, StockActual, CantidadDesviacion, Observaciones) " & _
                        "VALUES (@idHisMovMatLinea, @idHisMovMat, @idMaterial, @idAlmacen, @StockAnterior, @StockActual, @CantidadDesviacion, @Observaciones)")
    End Sub

    Private Function StockMaterial(ByVal idMaterial As Integer) As Double
        Dim con As New DATConSQLServer.ConexionSQLSERVER
        con.AgregarParametro("idMaterial", idMaterial)
        Dim dt As DataTable = con.CargarDataTable("SELECT ISNULL(SUM(Stock), 0) FROM MatAlmacen WHERE idMaterial = @idMaterial")
        Return CDbl(dt.Rows(0)(0))
    End Function
End Class
