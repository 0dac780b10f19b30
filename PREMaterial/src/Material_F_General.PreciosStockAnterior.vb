' Helper routines for the material form that read and write material data through NGSQL. The SQL
' is built by joining in the current record ids idTabla and idTablaRel. FacturaCompraUltima drives
' the longest path: it finds the latest purchase date for the material, the highest purchase line
' on that date, that line's supplier and unit price, and the average unit price, then hands them
' to ActualizarMatAnexo to write into MatAnexo. Other routines fill or reset form boxes: the stock
' total, price-with-tax conversion, confirming a family type change, and showing or hiding price
' boxes by their Tag. Errors are caught where they occur: most query functions return an empty
' table or Nothing instead of throwing, and the other routines that have a Try show the message in
' a box.
#Region "Imports"
Imports System
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports CLPForm

Imports PREFormFicha.FormFicha
Imports PREFormTablaAdvGrid.TablaAdvGrid
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports PREFormFicha

Imports NEGGeneral.NGCodigo

Imports System.Environment

Imports NEGGeneralAdvGrid.Common
Imports CLPForm.Common


Imports NEGGeneralAdvGrid.SQL


#End Region

Partial Public Class Material_F_General
    Inherits PREFormFicha.FormFicha

#Region "Funciones"

    ''' <summary>
    ''' Returns every row of the child table linked to the current record, so callers can check
    ''' Rows.Count. The table name is upper-cased, and the filter column is "ID" plus the
    ''' upper-cased principal table name; for example, tables "matalmacen" and "material" give
    ''' SELECT * FROM MATALMACEN WHERE (IDMATERIAL = idTabla).
    ''' </summary>
    Private Function ComprobarNumFilas(ByVal NombreTablaHija As String, ByVal NombreTablaPrincipal As String) As DataTable
        Dim DtComp As New DataTable
        Try

            DtComp = NGSQL.EjecutarSelect(" SELECT * " & _
                                        " FROM " & NombreTablaHija.ToUpper & _
                                        " WHERE (ID" & NombreTablaPrincipal.ToUpper & " = " & idTabla & ")", Grid.tipoAcceso.Write)

            Return DtComp
        Catch ex As Exception
            ' On a failed query the table is still the one created above, so callers get zero rows
            ' rather than Nothing.
            Return DtComp
        End Try

    End Function
    Private Sub LimpiarCheckCabecera()
        Dim ctrl As Object
        Try

            ' Only direct children of Panel1 are visited, so check boxes nested inside other
            ' containers keep their state.
            For Each ctrl In SplitContainer2.Panel1.Controls
                If TypeOf ctrl Is CLPCheckBox.CheckBoxEx Then
                    ctrl.Checked = False
                End If
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "LimpiarCheckCabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub LimpiarFamiliaMaterial()

        Try

            ' Empties the family, type and subfamily boxes together so that no stale name stays
            ' next to a cleared id.
            txtmatanexo_3.Text = ""
            txtmatanexo_18.Text = ""
            mtrfamilia_1.Text = ""
            mtrtipo_1.Text = ""
            subfamilia_1.Text = ""

        Catch ex As Exception
            MessageBox.Show(ex.Message, "LimpiarFamiliaMaterial", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub
    Private Sub AlmacenPredeterminado()
        Try

            ' Clears the default flag on every warehouse row of this material except the one
            ' selected (idTablaRel), so that at most one row keeps a default of 1. The grid is
            ' reloaded afterwards to show the new flags.
            NGSQL.EjecutarSQL(" UPDATE MATALMACEN " & _
                              " SET PREDETERMINADO = 0 " & _
                              " WHERE (IDMATERIAL = " & idTabla & ") AND       (NOT (IDMATALMACEN = " & idTablaRel.ToString & "))", Grid.tipoAcceso.Write)
            RefrescarGrid()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "AlmacenPredeterminado", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Function PrecioCosteMaterial(ByVal idMaterial As Integer) As DataTable
        Dim DtPrecioCoste As New DataTable
        Try
            ' TOP 1 without ORDER BY returns a single cost price row for the material. If the
            ' query fails, the empty table created above is returned.
            DtPrecioCoste = NGSQL.EjecutarSelect(" SELECT TOP 1 PRECIOCOSTE " &
                                                 " FROM  MATANEXO " &
                                                 " WHERE (IDMATERIAL = " & idMaterial & ")", Grid.tipoAcceso.Write)

            Return DtPrecioCoste
        Catch ex As Exception
            Return DtPrecioCoste
        End Try

    End Function
    Private Function PrecioVentaMaterial(ByVal idMaterial As Integer) As DataTable
        Dim DtPrecioVenta As New DataTable
        Try
            ' Works like PrecioCosteMaterial but reads PRECIOVENTA, and shows the error message
            ' when the query fails.
            DtPrecioVenta = NGSQL.EjecutarSelect(" SELECT TOP 1 PRECIOVENTA " & _
                                 " FROM MATANEXO " & _
                                 " WHERE  (IDMATERIAL = " & idMaterial & ")", Grid.tipoAcceso.Write)
            Return DtPrecioVenta
        Catch ex As Exception
            MessageBox.Show(ex.Message, "PrecioVentaMaterial", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function
    Private Sub StockMaterial()
        Dim DtStock As New DataTable
        Dim cantidad As Double
        Try
            ' Because of GROUP BY, a material with no warehouse rows gives zero rows and the stock
            ' box is left as it was. If rows exist but every Stock is NULL, SUM gives NULL, which
            ' is shown as 0.00.
            DtStock = NGSQL.EjecutarSelect(" SELECT SUM(Stock) AS Suma_Stock " &
                                           " FROM  MatAlmacen " &
                                           " WHERE (idMaterial = " & idTabla & ") " &
                                           " GROUP BY idMaterial ", Grid.tipoAcceso.Write)
            If DtStock.Rows.Count > 0 Then
                If DtStock.Rows(0)(0) IsNot DBNull.Value Then
                    cantidad = DtStock.Rows(0)(0)
                    txtmatanexo_7.Text = cantidad.ToString("#,##0.00")
                Else
                    cantidad = 0
                    txtmatanexo_7.Text = cantidad.ToString("#,##0.00")
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "StockMaterial", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the net price box (txtmatanexo_10) and the price-with-tax box (txtmatanexo_20)
    ''' consistent; pUltimaCaja names the box the user edited last. With a rate of 21, entering 100
    ''' in the net box gives 121.00, and entering 121 in the other box gives 100.00.
    ''' </summary>
    Private Sub CalculoPrecioIva(ByVal pUltimaCaja As String)
        Dim iva As Integer
        Dim precioIva, precioCalculado As Double

        ' Empty boxes are set to "0" first so that the implicit text-to-number conversions below
        ' have a value to convert.
        If txtmatanexo_10.Text = "" Then txtmatanexo_10.Text = "0"
        If txtmatanexo_20.Text = "" Then txtmatanexo_20.Text = "0"

        ' The percentage is read from the third column of the selected row of cmbmatanexo_11.
        iva = cmbmatanexo_11.SelectedItem(2)

        If pUltimaCaja = "TXTMATANEXO_10" Then
            precioIva = (txtmatanexo_10.Text) + ((txtmatanexo_10.Text) * (iva / 100))
            txtmatanexo_20.Text = precioIva.ToString("#,##0.00")
        ElseIf pUltimaCaja = "TXTMATANEXO_20" Then
            precioCalculado = (txtmatanexo_20.Text) / (1 + (iva / 100))
            txtmatanexo_10.Text = precioCalculado.ToString("#,##0.00")
        End If

    End Sub

    Private Function FechaUltimaCompra(ByVal idMaterial As Integer) As DataTable
        Dim DtUltimaCompra As New DataTable

        Try
            ' MAX always returns exactly one row, holding DBNull when the material appears on no
            ' purchase line. Filtering on FaCompraLin keeps only invoices that have a line for
            ' this material.
            DtUltimaCompra = NGSQL.EjecutarSelect(" SELECT MAX (FaCompra.Fecha) AS FECHA_MAXIMA " &
                                                  " FROM  FaCompra " &
                                                  " " & vbTab & "LEFT OUTER JOIN FaCompraLin ON FaCompra.idFaCompra = FaCompraLin.idFaCompra " &
                                                  " WHERE (FaCompraLin.idMaterial = " & idMaterial & ")", Grid.tipoAcceso.Write)
            Return DtUltimaCompra
        Catch ex As Exception
            Return (Nothing)
        End Try
    End Function
    Private Function LineaFacturaCompraUltima(ByVal FecUltCompra As String) As DataTable
        Dim DtLineaUltimoMaterial As New DataTable
        Try
            ' The date must match the MAX value exactly, which is why the caller passes it with
            ' milliseconds. When several lines share that date, the highest line id is taken. The
            ' material filter uses idTabla, not a parameter.
            DtLineaUltimoMaterial = NGSQL.EjecutarSelect(" SELECT Max(FaCompraLin.idFaCompraLin) AS Ultimo_Linea " &
                                                         " FROM FaCompra " &
                                                         " " & vbTab & "LEFT OUTER JOIN FaCompraLin ON FaCompra.idFaCompra = FaCompraLin.idFaCompra " &
                                                         "  WHERE (FaCompra.Fecha = ( '" & Replace(FecUltCompra, "'", "''") & "' )) AND     (FaCompraLin.idMaterial =" & idTabla & ")", Grid.tipoAcceso.Write)
            Return DtLineaUltimoMaterial
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Private Function ValoresNuevosMatAnexo(ByVal idLinea As Integer) As DataTable
        Dim DtTraeValores As New DataTable
        Try
            ' The columns come back in order 0 Fecha, 1 idProveedor, 2 Nombre, 3 PreUni, and
            ' FacturaCompraUltima reads them by position.
            DtTraeValores = NGSQL.EjecutarSelect(" SELECT FaCompra.Fecha, FaCompra.idProveedor, " & _
                                                      "  FaCompra.Nombre, FaCompraLin.PreUni " & _
                                                       " FROM FaCompra  " & _
                                                      " LEFT OUTER JOIN FaCompraLin ON FaCompra.idFaCompra = FaCompraLin.idFaCompra " & _
                                                      " WHERE (FaCompraLin.idFaCompraLin = " & idLinea & ") ", Grid.tipoAcceso.Write)

            Return DtTraeValores
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Private Sub ActualizarMatAnexo(ByVal idProveedor As Integer, ByVal PrecUltComp As Double, ByVal FechaUltComp As String, ByVal PrecMedComp As Double, ByVal idMaterial As Integer)
        Dim PrecUC As Double
        Dim PrecMC As Double
        PrecMC = PrecMedComp
        PrecUC = PrecUltComp

        ' Formatting to two decimals and converting back rounds each price to two places before it
        ' is written. For example, 12.345 becomes 12.35 and, under a comma-decimal culture, prints
        ' as "12,35", which the Replace below turns into the SQL literal 12.35.
        PrecMC = PrecMC.ToString("#,##0.00").ToString()
        PrecUC = PrecUC.ToString("#,##0.00").ToString()
        Try
            ' Decimal commas are replaced by dots so that SQL Server reads the prices as numeric
            ' literals. Quotes in the date text are doubled.
            NGSQL.EjecutarSQL(" UPDATE  MatAnexo " &
                              " SET  idProveedor =" & idProveedor & "," &
                              "  PrecUltComp =" & Replace(PrecUC.ToString(), ",", ".") & "," &
                              "  FechaUltComp ='" & Replace(FechaUltComp, "'", "''") & "'," &
                              "  PrecMedComp = " & Replace(PrecMC.ToString(), ",", ".") & "  WHERE(idMaterial = " & idMaterial & ")", Grid.tipoAcceso.Write)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ActualizarMatAnexo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    ''' <summary>
    ''' Refreshes the purchase data stored in MatAnexo. The steps must run in this order, because
    ''' each query needs the result of the one before it: the latest date, then the line id on that
    ''' date, then that line's values.
    ''' </summary>
    Private Sub FacturaCompraUltima(ByVal idMaterial As Integer)

        Dim DtFechaUltimoMaterial As New DataTable
        Dim DtLineaUltimoMaterial As New DataTable
        Dim DtValoresNuevos As New DataTable
        Dim DtPrecioMedio As New DataTable

        Try

            Dim FecUltCompra As String = txtmatanexo_16.Text

            DtFechaUltimoMaterial = FechaUltimaCompra(idMaterial)
            ' When the material has never been bought, MAX gives DBNull and nothing is updated.
            If DtFechaUltimoMaterial.Rows(0)(0) IsNot DBNull.Value Then
                ' The invariant yyyyMMdd form is read by SQL Server the same way under any
                ' language setting. The milliseconds keep the later equality test exact.
                FecUltCompra = CDate(DtFechaUltimoMaterial.Rows(0)(0)).ToString("yyyyMMdd HH:mm:ss.fff", System.Globalization.CultureInfo.InvariantCulture)

                DtLineaUltimoMaterial = LineaFacturaCompraUltima(FecUltCompra)
                Dim idLineaUltimaCompra As Integer

                idLineaUltimaCompra = DtLineaUltimoMaterial.Rows(0)(0)

                DtValoresNuevos = ValoresNuevosMatAnexo(idLineaUltimaCompra)

                If DtValoresNuevos.Rows.Count > 0 Then
                    DtPrecioMedio = PrecioMedioCompra()
                    ' The supplier (column 1), the unit price (column 3) and the invoice date as
                    ' text (column 0) of the chosen line go with the overall average price to the
                    ' MatAnexo row of idTabla.
                    ActualizarMatAnexo(DtValoresNuevos.Rows(0)(1), DtValoresNuevos.Rows(0)(3), DtValoresNuevos.Rows(0)(0).ToString, DtPrecioMedio.Rows(0)(0), idTabla)
                End If
            Else
                Exit Sub
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "FacturaCompraUltima", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Function PrecioMedioCompra() As DataTable
        Dim DtPrecioMedio As New DataTable
        Try
            ' Averages the unit price over every purchase line of the current material. AVG
            ' returns one row, with NULL when there are no lines.
            DtPrecioMedio = NGSQL.EjecutarSelect(" SELECT  AVG(FaCompraLin.PreUni) AS MEDIA " &
                                                 " FROM FaCompraLin " &
                                                 " WHERE (FaCompraLin.idMaterial =" & idTabla & ")", Grid.tipoAcceso.Write)
            Return DtPrecioMedio
        Catch ex As Exception
            Return Nothing

        End Try

    End Function
    Private Function ComprobarFamiliaMaterial(ByVal idMatAnexo As Integer) As DataTable
        Dim dtTipo As New DataTable
        Try
            ' The columns come back in order 0 idMtrTipo, 1 GenerarCaracteristicas, 2 idMatAnexo,
            ' 3 idMtrFamilia, and CambiarTipoFamiliaMaterial reads them by position.
            dtTipo = NGSQL.EjecutarSelect(" SELECT idMtrTipo, GenerarCaracteristicas,idMatAnexo,idMtrFamilia " &
                                          " FROM MatAnexo " &
                                          " WHERE (idMatAnexo = " & idMatAnexo & ")", Grid.tipoAcceso.Write)

            Return dtTipo
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Asks for confirmation only when the stored row has GenerarCaracteristicas set and a stored
    ''' type, and the type in txtmatanexo_2 differs from it. Any other case leaves the form
    ''' untouched.
    ''' </summary>
    Private Sub CambiarTipoFamiliaMaterial()
        Dim dtFamiliaTipoMat As New DataTable
        Try
            dtFamiliaTipoMat = ComprobarFamiliaMaterial(idTablaRel)

            If CBool(dtFamiliaTipoMat.Rows(0)(1)) = True Then
                If dtFamiliaTipoMat.Rows(0)(0) IsNot DBNull.Value Then
                    If CInt(txtmatanexo_2.Text) <> CInt(dtFamiliaTipoMat.Rows(0)(0)) Then
                        If MessageBox.Show(" Al cambiar el Tipo de Familia Material se perderan sus características, " & _
                                       vbCrLf & " si desea cancelar la operación,apriete el botón [No] Inmediatamente " & _
                                       vbCrLf & " para no perder nada de información" & _
                                       vbCrLf & " ¿Desea Continuar? ", "Atención", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then

                            ' Accepting the change unchecks chkmatanexo_22.
                            chkmatanexo_22.Checked = False

                        Else

                            ' Refusing the change restores the stored family id and its name into
                            ' the family boxes.
                            txtmatanexo_3.Text = CInt(dtFamiliaTipoMat.Rows(0)(3)).ToString()
                            mtrfamilia_1.Text = DescripcionFamilia(CInt(dtFamiliaTipoMat.Rows(0)(3))).ToString()



                        End If
                    End If
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CambiarTipoFamiliaMaterial", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Function DescripcionFamilia(ByVal id As Integer) As String
        Dim DtDescripFamilia As New DataTable
        Dim ValorDevolver As String
        Try
            ' Looks up the family name. Rows(0) assumes the id exists; otherwise the exception is
            ' caught and Nothing is returned.
            DtDescripFamilia = NGSQL.EjecutarSelect(" SELECT Nombre FROM MtrFamilia " &
                                                     " WHERE (idMtrFamilia = " & id & ")", Grid.tipoAcceso.Write)
            If DtDescripFamilia.Rows(0)(0) IsNot DBNull.Value Then
                ValorDevolver = DtDescripFamilia.Rows(0)(0).ToString()
            End If
            Return ValorDevolver
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Hides every price, increment and total box, the customer price boxes, the discount labels
    ''' and the supplier picker all at once.
    ''' </summary>
    Private Sub EstadoOcultoCajasPrecio()
        tIncGenerico.Visible = False
        tIncVenta.Visible = False
        tIncProveedor.Visible = False
        txtPrecioGenerico.Visible = False
        txtPrecioVenta.Visible = False
        txtPrecioProveedor.Visible = False
        txtTotalProveedor.Visible = False
        txtTotalGenerico.Visible = False
        txtTotalVenta.Visible = False
        txtrlmatcli_9.Visible = False
        txtrlmatcli_10.Visible = False
        txtrlmatcli_11.Visible = False
        txtrlmatcli_12.Visible = False
        txtrlmatcli_13.Visible = False
        lbldesc.Visible = False
        lbldescsigno.Visible = False : lblProveedor.Visible = False
        proveedor_2.Visible = False : BtnBuscarProveedor.Visible = False
    End Sub
    ''' <summary>
    ''' Puts the price section into generic mode. All price, increment and total boxes are reset to
    ''' "0", only the generic boxes are shown, and the generic radio button is selected. The
    ''' supplier boxes are then set through EstadoCajasProveedor(False).
    ''' </summary>
    Private Sub AsignarYEstadoPrecioInicial()
        txtPrecioGenerico.Text = "0"
        txtPrecioProveedor.Text = "0"
        txtPrecioVenta.Text = "0"
        tIncVenta.Text = "0"
        tIncGenerico.Text = "0"
        tIncProveedor.Text = "0"
        txtTotalGenerico.Text = "0"
        txtTotalProveedor.Text = "0"
        txtTotalVenta.Text = "0"

        txtPrecioGenerico.Visible = True : txtPrecioProveedor.Visible = False
        txtPrecioVenta.Visible = False : txtTotalProveedor.Visible = False
        txtTotalGenerico.Visible = True : txtTotalVenta.Visible = False
        tIncGenerico.Visible = True : tIncVenta.Visible = False : tIncProveedor.Visible = False

        tIncGenerico.Enabled = True : tIncProveedor.Enabled = True : tIncVenta.Enabled = True
        RbtnGenerico.Checked = True : RbtnProveedor.Checked = False : RbtnVenta.Checked = False

        EstadoCajasProveedor(False)

    End Sub
    ''' <summary>
    ''' Each text box in GroupBox1 is shown only when its Tag equals the tag argument. A box with no
    ''' Tag converts to 0, so tag 0 shows the untagged boxes.
    ''' </summary>
    Private Sub OcultarCajasPrecios(ByVal tag As Integer, ByVal Limpiar As Boolean)
        Dim ctrl As Object
        Try
            For Each ctrl In GroupBox1.Controls
                If TypeOf ctrl Is CLPTextBox.TextBoxEx Then
                    ' When Limpiar is set, decimal boxes are forced to "0", and other boxes get
                    ' "0" only when they are empty.
                    If Limpiar = True Then
                        If ctrl.CbTipoTexto = CLPTextBox.TipTexto.Decimal Then
                            ctrl.Text = "0"
                        Else
                            If ctrl.Text = "" Then
                                ctrl.Text = "0"
                            End If
                        End If
                    End If
                    If CInt(ctrl.Tag) = tag Then
                        ctrl.Visible = True
                    Else
                        ctrl.Visible = False
                    End If
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "OcultarCajasPrecios", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

#End Region


End Class
