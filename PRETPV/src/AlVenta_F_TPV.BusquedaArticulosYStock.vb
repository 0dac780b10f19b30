' Point-of-sale sale form logic for picking articles into sale lines and for recording stock
' movements. A grid button calls ButtonEdit_ButtonClick, which adds a new row and calls Buscar to
' fill its material id, description and barcode from a search dialog. For stock,
' DatosAlmacenAntesActualizar must run first, because it sets the shared fields CantAntStock and
' StockNeg. AddHisMovMat reads those two fields to write a movement header and line.
' actualizarMatAnexo then rebuilds the material's total stock across warehouses. Every method
' catches its own exceptions and shows them in a message box instead of passing them to the
' caller.
Imports NegFichas.RutinasTextos
Imports negGeneral.General
Imports negGeneral.RutinasFechas
Imports CLPTextBox
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports PreHerramientaBuscarAG.frmBuscar
Imports PreHerramientaBuscarAG
Partial Public Class AlVenta_F_TPV
    Inherits System.Windows.Forms.Form

#Region " Declaración de la llamada a la API para activar teclas  "
    'activar teclas 


#End Region

    Private Sub Buscar()
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        'Descripción: Tras darle al botón se carga la ventana de seleccion, 
        'Una vez hemos seleccionado en la ventana de selecciñon cargamos en la línea 
        'de detalle.
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Dim campo As String
        ' Only the matching Select Case branch creates the search form, and ShowDialog below uses
        ' whichever one was created.
        Dim fbuscar As PreHerramientaBuscarAG.frmBuscar
        Dim carpeta As String
        Try
            ' The folder is fixed to MATERIAL, so the article query and article column mapping are
            ' the ones used.
            carpeta = "MATERIAL"
            Select Case carpeta.ToUpper
                Case "MATERIAL"
                    campo = "DESCRIPCION"
                    ' Only materials whose state is flagged Active are offered. The column order
                    ' set here (id, description, price, barcode, reference) is what the
                    ' FilaADevolver indexes below rely on.
                    cadenaSQL = " SELECT Material.idMaterial, Material.Descripcion, MatAnexo.PrecioVentaIva, " & _
                                "        Material.CodigoBarra, Material.Referencia " & _
                                " FROM Material INNER JOIN " & _
                                "       MatAnexo ON Material.idMaterial = MatAnexo.idMaterial INNER JOIN " & _
                                "       TipEstadoMaterial ON Material.idTipEstadoMaterial = TipEstadoMaterial.idTipEstadoMaterial " & _
                                "WHERE  (TipEstadoMaterial.Activo = 1)"
                    fbuscar = New PreHerramientaBuscarAG.frmBuscar(PreHerramientaBuscarAG.frmBuscar.TipoCarga.txQuery, cadenaSQL, "Artículos", "Material")
                Case "CLIENTE"
                    campo = "RAZONSOCIAL"
                    cadenaSQL = "SELECT IDCLIENTE,NOMBRE,RAZONSOCIAL FROM CLIENTE "
                    fbuscar = New PreHerramientaBuscarAG.frmBuscar(PreHerramientaBuscarAG.frmBuscar.TipoCarga.txQuery, cadenaSQL, "Clientes", "cliente")
            End Select
            fbuscar.ShowDialog(Me)
            ' A DBNull result means the dialog was closed without choosing a row, so the focused
            ' line is left unchanged.
            If fbuscar.FilaADevolver IsNot DBNull.Value Then
                Select Case carpeta.ToUpper
                    Case "MATERIAL"
                        GV.SetRowCellValue(GV.FocusedRowHandle, "idMaterial", fbuscar.FilaADevolver(0).ToString)
                        GV.SetRowCellValue(GV.FocusedRowHandle, "DesLinea", fbuscar.FilaADevolver(1).ToString)
                        ' The barcode is written only when the chosen material has one, so an
                        ' existing barcode in the line is not blanked out.
                        If fbuscar.FilaADevolver(3).ToString.Length > 0 Then
                            GV.SetRowCellValue(GV.FocusedRowHandle, "CodigoBarra", fbuscar.FilaADevolver(3).ToString)
                        End If
                    Case "CLIENTE"
                        campo = "RAZONSOCIAL"
                        ' Index 2 here matches RAZONSOCIAL in the client query, where index 0 is
                        ' IDCLIENTE.
                        TPVidCliente = fbuscar.FilaADevolver(0).ToString
                        oAlventa.RazonSocial = fbuscar.FilaADevolver(2).ToString

                End Select
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Busqueda_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Sub refrescarGrid()
        Try

            ' Prices come from MatAnexo.PrecioVentaIva rather than from the line itself. The right
            ' outer joins keep sale lines even when their material or annex row is absent.
            cadenaSQL = " SELECT     AlVentaLin.idMaterial, Material.CodigoBarra, AlVentaLin.DesLinea, MatAnexo.PrecioVentaIva AS PreUni, AlVentaLin.DescPor, AlVentaLin.Cantidad, AlVentaLin.Total " & _
                    " FROM MatAnexo RIGHT OUTER JOIN Material ON MatAnexo.idMaterial = Material.idMaterial RIGHT OUTER JOIN " & _
                    " AlVentaLin ON Material.idMaterial = AlVentaLin.idMaterial " & _
                    " WHERE idAlventa= -1"
            GC.DataSource = ngficha.EjecutarSelect(cadenaSQL, tipoAcceso.Escritura)
            ' Puts a Sum total in the footer of the column at index 4.
            GV.Columns(4).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum

        Catch ex As Exception
            MessageBox.Show(ex.Message, "refrescarGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Sets up the repository button editor used in colBoton, whose click starts the
    ''' add-line-and-search flow.
    ''' </summary>
    Private Sub crearBoton()
        Try
            'Descripción: Crea un botón para ser pulsado por el usuario.
            RemoveHandler ButtonEdit.ButtonClick, AddressOf Me.ButtonEdit_ButtonClick
            ' Removing the handler before adding it keeps repeated calls from attaching the click
            ' handler twice.
            AddHandler ButtonEdit.ButtonClick, AddressOf Me.ButtonEdit_ButtonClick
            ' With the text editor disabled, the cell responds only to its button.
            ButtonEdit.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
            ButtonEdit.Buttons(0).ToolTip = "Seleccionar el artículo"
            ButtonEdit.Buttons(0).Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph
            ' The icon is loaded from RECURSOS\IMG under the application folder. If the file is
            ' missing, the exception is caught and reported below.
            ButtonEdit.Buttons(0).Image = (System.Drawing.Image.FromStream(IO.File.OpenRead(My.Application.Info.DirectoryPath & "\RECURSOS\IMG\findBoton.ico")))
            ButtonEdit.Buttons(0).ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
            ButtonEdit.Buttons(0).Appearance.BackColor = System.Drawing.Color.Transparent
            ButtonEdit.Buttons(0).Appearance.BorderColor = System.Drawing.Color.Transparent
            ButtonEdit.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
            GV.Columns("colBoton").ColumnEdit = ButtonEdit
            GV.Columns("colBoton").ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
            GV.Columns("colBoton").Width = 65
            GV.Columns("colBoton").OptionsColumn.AllowSize = False
            'esta no se mueve
            GV.Columns(1).VisibleIndex = 1

        Catch ex As Exception
            MessageBox.Show(ex.Message, "crearBoton", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the voucher amount in txt_ImpVale, converting the Double to text implicitly.
    ''' </summary>
    Public Sub cargarValeDescuento(ByVal importeVale As Double)
        Try
            txt_ImpVale.Text = importeVale
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarValeDescuento", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the staff id typed in the idPersonal control. Non-numeric text makes the conversion
    ''' throw, and the function then returns -1 after showing the message.
    ''' </summary>
    Public Function PersonalActual()
        Try
            Dim Personal As Integer = idPersonal.Text
            Return (Personal)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnSifth_BorrarVenta_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return (-1)
        End Try
    End Function

    ''' <summary>
    ''' Simulates one key press by sending a key-down and then a key-up, since flag 2 is the key-up
    ''' flag of the Win32 keybd_event call.
    ''' </summary>
    Public Sub Pulsar_Tecla(ByVal Tecla As Long)
        keybd_event(Tecla, 0, 0, 0)
        keybd_event(Tecla, 0, 2, 0)
    End Sub

    'añadimos una nueva linea
    Private Sub ButtonEdit_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            'Descripción: Se controla cual ha sido el botón presionado.
            'me situamos en la una columna en edición 
            GV.FocusedColumn = GV.Columns(2)
            'añadimos fila
            GV.AddNewRow()
            'me posiciono en esa fila de tipo nueva y la columna idMaterial
            GC.Focus()
            ' Focus has to be on the grid view before the focused row can move to the new-item
            ' row, so the cell selection lands on the row just added.
            GV.Focus()
            GV.FocusedRowHandle = DevExpress.XtraGrid.GridControl.NewItemRowHandle
            GV.FocusedColumn = GV.Columns(7)
            GV.SelectCell(DevExpress.XtraGrid.GridControl.NewItemRowHandle, GV.Columns(7))
            ' Buscar fills the new row's cells through GV.FocusedRowHandle, so it has to run after
            ' focus is on the new-item row.
            Buscar()
        Catch ex As Exception
            ' Discards the half-built new row if any step fails.
            GV.CancelUpdateCurrentRow()
            MessageBox.Show(ex.Message, "ButtonEdit_ButtonClick", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    ''' <summary>
    ''' Logs one sale line's stock decrease. CantAntStock and StockNeg must already be set by
    ''' DatosAlmacenAntesActualizar for the same warehouse and material.
    ''' </summary>
    Private Sub AddHisMovMat(ByVal idAlVenta As Integer, ByVal NumOficial As String, ByVal idMat As Integer, ByVal cant As String, ByVal idAlmacen As Integer)
        Try
            Dim CantNuevoStock As Double
            Dim oDataTable As DataTable
            Dim idHisMovMat As Integer
            Dim idHisMovMatLinea As Integer
            ' Inside this method idPersonal names this local variable, so the staff control is
            ' read through PersonalActual.
            Dim idPersonal As Integer
            'calculo el nuevo stock
            CantNuevoStock = CantAntStock - cant
            ' The movement is recorded if the new stock is not negative, or if the warehouse
            ' allows negative stock. Example: stock 5 with cant "3" gives 2 and is recorded. Stock
            ' 2 with cant "3" gives -1, which is recorded only when StockNeg is True; otherwise
            ' nothing is written.
            If (((CantNuevoStock < 0) And StockNeg) Or (CantNuevoStock >= 0)) Then
                oDataTable = New DataTable()
                oDataTable = ngficha.EjecutarSelect("SELECT * FROM HisMovMat WHERE idAlVenta=" & idAlVenta, tipoAcceso.Escritura)
                'si no tiene historico

                If oDataTable.Rows.Count > 0 Then
                    ' One header is kept per sale, so later lines of the same idAlVenta reuse the
                    ' first header found.
                    idHisMovMat = oDataTable.Rows(0)("idHisMovMat")
                Else
                    'tengo que dar de alta el histórico 
                    idHisMovMat = ngficha.CalcularIdMaximo("HisMovMat", tipoAcceso.Escritura)
                    idPersonal = PersonalActual()
                    ' The header is stored with the date as invariant yyyyMMdd and the current
                    ' short time. The fields idTipRegulacion and idAlCompra are -1, the
                    ' observation is 'TPV', and single quotes in NumOficial are doubled.
                    ngficha.EjecutarSQL("INSERT INTO HisMovMat (HisMovMat.idHisMovMat, HisMovMat.Fecha, HisMovMat.Hora, HisMovMat.idTipRegulacion, HisMovMat.idAlVenta, HisMovMat.idAlCompra, HisMovMat.idPersonal, HisMovMat.Observaciones, HisMovMat.NumOficial) VALUES(" & _
                                        idHisMovMat & ", '" & Today.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', '" & Now.ToShortTimeString & "', -1" & ", " & idAlVenta & ", -1, " & idPersonal & ", 'TPV', '" & Replace(NumOficial, "'", "''") & "') ", tipoAcceso.Escritura)
                End If
                idHisMovMatLinea = ngficha.CalcularIdMaximo("HisMovMatLinea", tipoAcceso.Escritura)
                ' The line stores the stock before and after the sale, and the deviation as the
                ' negated quantity. Example: cant "3" is stored as -3, with stock going from 5 to
                ' 2.
                ngficha.EjecutarSQL("INSERT INTO HisMovMatLinea (HisMovMatLinea.idHisMovMatLinea, HisMovMatLinea.idHisMovMat, HisMovMatLinea.idMaterial, " & _
                                    "HisMovMatLinea.idAlmacen, HisMovMatLinea.StockAnterior, HisMovMatLinea.StockActual, HisMovMatLinea.CantidadDesviacion, HisMovMatLinea.Observaciones) VALUES(" & _
                                     idHisMovMatLinea & ", " & idHisMovMat & ", " & idMat & ", " & idAlmacen & ", " & ngficha.FormatoSql(CantAntStock) & ", " & ngficha.FormatoSql(CantNuevoStock) & ", " & ngficha.FormatoSql(-1 * cant) & ", 'Linea TPV') ", tipoAcceso.Escritura)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "AddHisMovMat", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the stock and the negative-stock permission for one material in one warehouse into
    ''' CantAntStock and StockNeg, using the first row returned. If no row exists, Rows(0) throws
    ''' and the message is shown, and both fields keep their previous values.
    ''' </summary>
    Private Sub DatosAlmacenAntesActualizar(ByVal idAlmacen As Integer, ByVal idMaterial As Integer)
        Dim odatatable As New DataTable()
        Try

            cadenaSQL = " SELECT idMatAlmacen,Stock, StockNegativo, StockSeguridad, NomAlmacen " & _
                        " FROM  MatAlmacen INNER JOIN " & _
                        "     Material ON MatAlmacen.idMaterial = Material.idMaterial INNER JOIN " & _
                        "      Almacen ON MatAlmacen.idAlmacen = Almacen.idAlmacen " & _
                        " WHERE (MatAlmacen.IDALMACEN=" & idAlmacen & " AND " & _
                        "       MatAlmacen.IDMATERIAL=" & idMaterial & ")"

            odatatable = ngficha.EjecutarSelect(cadenaSQL, tipoAcceso.Escritura)
            ' An empty Stock value counts as zero stock.
            If odatatable.Rows(0)("Stock").ToString = "" Then
                CantAntStock = 0
            Else
                CantAntStock = odatatable.Rows(0)("Stock")
            End If
            If CBool(odatatable.Rows(0)("StockNegativo")) Then
                StockNeg = True
            Else
                StockNeg = False
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "DatosAlmacenAntesActualizar", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub

    ''' <summary>
    ''' Recomputes MatAnexo.StockActual as the sum of the material's stock over all its MatAlmacen
    ''' rows. Example: rows with 4, 6 and an empty value give 10. With no rows, MatAnexo is not
    ''' updated.
    ''' </summary>
    Private Sub actualizarMatAnexo(ByVal idMat As Integer)
        Dim odatatable As New DataTable()
        Dim Stock As Double
        Dim i As Integer
        Try
            odatatable = ngficha.EjecutarSelect("SELECT * FROM MatAlmacen WHERE IdMaterial=" & idMat, tipoAcceso.Escritura)
            If odatatable.Rows.Count > 0 Then
                For i = 0 To odatatable.Rows.Count - 1
                    If odatatable.Rows(i)("Stock").ToString = "" Then
                        Stock = Stock + 0
                    Else
                        Stock = Stock + odatatable.Rows(i)("Stock")
                    End If
                Next
                ' The formatted total is written inside quotes into StockActual.
                ngficha.EjecutarSQL("UPDATE MatAnexo SET StockActual='" & ngficha.FormatoSql(Stock) & "' WHERE idMaterial=" & idMat, tipoAcceso.Escritura)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "actualizarMatAnexo", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub

    ''' <summary>
    ''' Opens the article browser as a modal window. No value is read back from it here.
    ''' </summary>
    Private Sub btnBuscarArticulos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarArticulos.Click
        Dim oTPVMat As New frmTPVMaterial
        oTPVMat.ShowDialog()

    End Sub


    ''' <summary>
    ''' Opens the client browser as a modal window, again without reading a result here.
    ''' </summary>
    Private Sub btnBuscarClientes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarClientes.Click
        Dim oFrm As New frmTPVCliente
        oFrm.ShowDialog()

    End Sub


End Class
