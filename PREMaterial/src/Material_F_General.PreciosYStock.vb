' Helpers for the material form that read and write material data by building SQL strings around
' the current record ids (idTabla, idTablaRel) and sending them through NGSQL or NegFichas. Price
' and stock helpers read MatAnexo prices, total the stock in MatAlmacen, and convert between net
' and VAT-inclusive prices in the price boxes. The purchase helpers fit together as a chain:
' FechaUltimaCompra returns the latest invoice date, which LineaFacturaCompraUltima uses to find
' the last line, whose id ValoresNuevosMatAnexo uses to read the supplier and price, which
' ActualizarMatAnexo writes back. Most methods show errors in a message box, but the three
' purchase lookups return Nothing on failure, so their callers must check for Nothing.
Imports NEGGeneral.General
Imports NEGGeneralAdvGrid.Grid
Imports NEGFichas.Fichas
Imports PREFormTablaTipo.Tipo
Imports PREHerramientaBuscar.Buscar
Imports NEGGeneralAdvGrid
Imports NEGGeneral
Imports NEGFichas
Imports PREFormTablaAdvGrid
Imports PREFormFicha
Imports PREHerramientaBuscarAG.Buscar
Imports NEGPrilaLin
Imports PREGenerarMaterial.AltaMaterial
Imports PRECopiarMaterial.CopiaMaterial
Imports PREGenerarKitVenta.AltaKitVenta
Imports PREGenerarPartida.AltaPartida
Imports CLPTextBox

Partial Public Class Material_F_General
    Inherits PREFormFicha.FormFicha

    '############################################################################################################
    '############################################################################################################
    '############################################################################################################
    '#########################                                    ###############################################
    '######################### ZONA FUNCIONALIDADES DE LA PAGINA  ###############################################
    '#########################                                    ###############################################
    '############################################################################################################
    '############################################################################################################
    '############################################################################################################
#Region "Procedimientos Y Funciones"


#Region "Comprobar Con Consulta Las Lineas Que Tiene Grabadas Una Tabla"

    ''' <summary>
    ''' Ejecuta Una Consulta Select Para Comprobar Si Existen Lineas En Las Tablas
    ''' </summary>
    ''' <param name="NombreTablaHija">Tabla De Movimientos</param>
    ''' <param name="NombreTablaPrincipal">Tabla De Cabecera</param>
    ''' <returns>devuelve Un Datatable Con Las Lineas De Cabecera-Movimientos</returns>
    Private Function ComprobarNumFilas(ByVal NombreTablaHija As String, ByVal NombreTablaPrincipal As String) As DataTable
        ' The table is created before the query, so a failed query still returns a non-null, empty
        ' DataTable.
        Dim DataTableNumFilas As New DataTable

        Try

            ' The child table name and the "ID" + parent column are joined into the SQL as given.
            ' On error the message is shown and an empty table is returned.
            DataTableNumFilas = NGSQL.EjecutarSelect(" SELECT *  FROM " & NombreTablaHija.ToUpper & " WHERE (ID" & NombreTablaPrincipal.ToUpper & " = " & idTabla & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.Consulta)
            Return DataTableNumFilas

        Catch ex As Exception

            MessageBox.Show(ex.Message, "ComprobarNumFilas", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return DataTableNumFilas

        End Try

    End Function

#End Region

#Region "Limpiar Checks De La Cabecera array Grid"

    ''' <summary>
    ''' Only controls placed directly in Panel1 are visited, so check boxes inside nested containers
    ''' keep their state.
    ''' </summary>
    Private Sub LimpiarCheckCabecera()
        'El objeto sólo se rellena hasta que sea necesario
        Dim mObjeto As Object

        Try

            For Each mObjeto In Me.SplitContainer2.Panel1.Controls
                If TypeOf mObjeto Is CLPCheckBox.CheckBoxEx Then
                    ' mObjeto is typed as Object, so Checked is resolved late-bound at run time.
                    mObjeto.Checked = False
                End If
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "LimpiarCheckCabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

#End Region

#Region "Entrar Etiquetas Desde La Ventana De Material"

    Private Sub EntrarEtiquetas()

        ' Hiding the new-relation and accept buttons and renaming cancel to close leaves the label
        ' window with only a way out.
        Me.btnNuevaRela.Visible = False
        Me.btnAceptar.Visible = False

        Me.btnCancelar.Text = "Cerrar"

        ' The material id comes from text_0, and the query reads the VAT-inclusive sale price from
        ' MatAnexo.
        Dim PrecioVenta As DataTable = NegFichas.EjecutarSelect("SELECT PrecioVentaIva FROM MatAnexo WHERE idMaterial=" & CInt(text_0.Text), NEGGeneral.General.tipoAcceso.Consulta)
        Me.txtmatetiquetas_2.Text = text_2.Text
        Me.txtmatetiquetas_4.Text = text_1.Text
        Try
            ' Assigning the first cell throws when MatAnexo has no row for the material or the
            ' price is DBNull, and the catch then shows "0".
            Me.txtmatetiquetas_3.Text = PrecioVenta.Rows(0)(0)
        Catch ex As Exception
            Me.txtmatetiquetas_3.Text = "0"
        End Try


    End Sub

#End Region


#End Region

#Region "Cargar Combo"


#Region "SubFamilia Material"

    Private Sub LimpiarFamiliaMaterial()

        Try

            ' Empties the family, type and subfamily boxes together, so no leftover value from an
            ' earlier selection remains.
            Me.txtmatanexo_3.Text = ""
            Me.txtmatanexo_15.Text = ""
            Me.mtrfamilia_1.Text = ""
            Me.mtrtipo_1.Text = ""
            Me.subfamilia_1.Text = ""

        Catch ex As Exception
            MessageBox.Show(ex.Message, "LimpiarFamiliaMaterial", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region


#End Region

#Region "Almacen Predeterminado"

    Private Sub AlmacenPredeterminado()

        Try

            ' Every other MatAlmacen row of this material loses its default flag, leaving
            ' idTablaRel as the only possible default. This statement does not set the flag on the
            ' selected row itself.
            NGSQL.EjecutarSQL(" UPDATE MATALMACEN  SET PREDETERMINADO = 0  WHERE (IDMATERIAL = " & idTabla & ")" & _
                              " AND       (NOT (IDMATALMACEN = " & idTablaRel.ToString & "))", NEGGeneralAdvGrid.Grid.tipoAcceso.Consulta)

            'REFRESCAMOS LAS LINEAS
            RefrescarGrid()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "AlmacenPredeterminado", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

#End Region


#Region "Precio Coste y Precio Venta y Stock Del Material"

    '*****************************************************************
    'PRECIO COSTE Y PRECIO VENTA  PARA LAS LINEAS DEL IMAGE  ARTICULO
    '*****************************************************************

#Region "Precio De Coste Del Material"

    ''' <summary>
    ''' Takes the material id as a parameter, unlike StockMaterial, which uses idTabla.
    ''' </summary>
    Private Function PrecioCosteMaterial(ByVal idMaterial As Integer) As DataTable

        Dim dt As New DataTable

        Try

            ' Returns at most one row, and an empty table when nothing matches. Errors are
            ' shown in a message, as in PrecioVentaMaterial.
            dt = NGSQL.EjecutarSelect(" SELECT TOP 1 PRECIOCOSTE  FROM  MATANEXO  WHERE (IDMATERIAL = " & idMaterial & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.Consulta)

            Return dt

        Catch ex As Exception
            MessageBox.Show(ex.Message, "PrecioCosteMaterial", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return dt
        End Try

    End Function

#End Region

#Region "Precio De Venta Del Material"

    Private Function PrecioVentaMaterial(ByVal idMaterial As Integer) As DataTable

        Dim dt As New DataTable

        Try

            ' Same shape as the cost query: one row at most, and an empty table when the material
            ' has no MatAnexo row.
            dt = NGSQL.EjecutarSelect(" SELECT TOP 1 PRECIOVENTA  FROM MATANEXO  WHERE  (IDMATERIAL = " & idMaterial & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.Consulta)

            Return dt

        Catch ex As Exception
            MessageBox.Show(ex.Message, "PrecioVentaMaterial", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return dt
        End Try

    End Function

#End Region


#Region "Stock Del Material"

    Private Sub StockMaterial()

        Dim dt As New DataTable

        Try
            '***************
            ' Sacar STOCK
            dt = NGSQL.EjecutarSelect(" SELECT SUM(Stock) AS Suma_Stock  FROM  MatAlmacen  WHERE (idMaterial = " & idTabla & ")" & _
                                      "  GROUP BY idMaterial ", NEGGeneralAdvGrid.Grid.tipoAcceso.Consulta)

            If dt.Rows.Count > 0 Then

                Dim DblStock As Double

                ' SUM returns NULL when every Stock value is NULL, and that case is shown as 0.00.
                If dt.Rows(0).Item(0) IsNot System.DBNull.Value Then
                    DblStock = dt.Rows(0).Item(0)
                    ' The text uses the current culture's separators, for example 1234.5 becomes
                    ' "1,234.50" with comma grouping.
                    txtmatanexo_4.Text = DblStock.ToString("#,##0.00")
                Else
                    DblStock = 0
                    txtmatanexo_4.Text = DblStock.ToString("#,##0.00")
                End If

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "StockMaterial", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Exit Sub
        End Try

    End Sub

#End Region

#End Region

#Region "Calculo Precio Con Iva, Precio Del Grid De Cajas"

    ''' <summary>
    ''' pUltimaCaja names the box the user last edited and must match its uppercase name exactly.
    ''' Any other value changes nothing.
    ''' </summary>
    Private Sub CalculoPrecioIva(ByVal pUltimaCaja As String)

        ' Empty boxes are set to "0" so the CDbl conversions below do not throw.
        If Me.txtmatanexo_7.Text = "" Then
            Me.txtmatanexo_7.Text = "0"
        End If

        If Me.txtmatanexo_17.Text = "" Then
            Me.txtmatanexo_17.Text = "0"
        End If

        ' The VAT rate is taken from the third column of the selected item in the tax combo.
        Dim IntIva As Integer = CInt(Me.cmbmatanexo_8.SelectedItem(2))

        If pUltimaCaja = "TXTMATANEXO_10" Then
            'Coge El Valor Del Precio Sin Iva Y Al Calculo Le Suma El Iva
            Dim DblPrecioCoste As Double = CDbl(Me.txtmatanexo_7.Text) + (CDbl(Me.txtmatanexo_7.Text) * (IntIva / 100))
            Me.txtmatanexo_17.Text = DblPrecioCoste.ToString("#,##0.00")
        Else
            If pUltimaCaja = "TXTMATANEXO_20" Then
                'Coge El Valor Del Precio Con Iva Y Al Calculo Le Quita El Iva
                Dim DblPrecioCoste As Double = CDbl(Me.txtmatanexo_17.Text) / (1 + (IntIva / 100))
                Me.txtmatanexo_7.Text = DblPrecioCoste.ToString("#,##0.00")
            End If
        End If

    End Sub

#End Region


#Region "Actualizar Precio De Compra"

#Region "Funciones "

#Region "FechA Ultima Compra De Un Material"

    Private Function FechaUltimaCompra(ByVal idMaterial As Integer) As DataTable

        Dim dt As New DataTable

        Try

            ' The MAX aggregate always returns one row. When the material has never been bought,
            ' its value is DBNull.
            dt = NGSQL.EjecutarSelect(" SELECT MAX (FaCompra.Fecha) AS FECHA_MAXIMA " & _
                                      " FROM  FaCompra  	LEFT OUTER JOIN FaCompraLin ON FaCompra.idFaCompra = FaCompraLin.idFaCompra" & _
                                      "  WHERE (FaCompraLin.idMaterial = " & idMaterial & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.Consulta)

            Return dt

        Catch ex As Exception
            Return Nothing
        End Try

    End Function

#End Region


#Region "Linea De La Ultima Factura De Compra"

    Private Function LineaFacturaCompraUltima(ByVal FecUltCompra As String) As DataTable

        Dim dt As New DataTable

        Try

            ' Date and material together identify the last purchase. When several lines share that
            ' date, the highest idFaCompraLin is taken as the latest. The material filter uses
            ' idTabla, not a parameter.
            dt = NGSQL.EjecutarSelect(" SELECT Max(FaCompraLin.idFaCompraLin) AS Ultimo_Linea" & _
                                        "  FROM FaCompra  	LEFT OUTER JOIN FaCompraLin ON FaCompra.idFaCompra = FaCompraLin.idFaCompra " & _
                                        "  WHERE (FaCompra.Fecha = ( '" & Replace(FecUltCompra, "'", "''") & "' )) AND     (FaCompraLin.idMaterial =" & idTabla & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.Consulta)

            Return dt

        Catch ex As Exception
            Return Nothing
        End Try

    End Function

#End Region

#Region "Valores Para Actualizar El Material Anexo"

    Private Function ValoresNuevosMatAnexo(ByVal idLinea As Integer) As DataTable

        Dim dt As New DataTable

        Try

            ' Returns the invoice date, supplier id, supplier name and unit price of one purchase
            ' line, or an empty table if the id does not exist.
            dt = NGSQL.EjecutarSelect(" SELECT FaCompra.Fecha, FaCompra.idProveedor, " & _
                                            "  FaCompra.Nombre, FaCompraLin.PreUni " & _
                                            " FROM FaCompra " & _
                                            "  LEFT OUTER JOIN FaCompraLin ON FaCompra.idFaCompra = FaCompraLin.idFaCompra " & _
                                            " WHERE (FaCompraLin.idFaCompraLin = " & idLinea & ") ", NEGGeneralAdvGrid.Grid.tipoAcceso.Consulta)

            Return dt

        Catch ex As Exception
            Return Nothing
        End Try


    End Function


#End Region

#Region "Actualizar Materia Anexo"

    Private Sub ActualizarMatAnexo(ByVal idProveedor As Integer, ByVal PrecUltComp As Double, ByVal FechaUltComp As String, ByVal PrecMedComp As Double, ByVal idMaterial As Integer)

        Dim ActuPrecioMedia As Double = PrecMedComp
        Dim ActuPrecioUltCom As Double = PrecUltComp


        ' Formatting to two decimals and assigning back to a Double rounds the value, for example
        ' 12.3456 becomes 12.35.
        ActuPrecioMedia = ActuPrecioMedia.ToString("#,##0.00").ToString
        ActuPrecioUltCom = ActuPrecioUltCom.ToString("#,##0.00").ToString

        Try

            ' Commas are replaced by dots because the Double's text can use a comma as decimal
            ' separator (12,35) while SQL needs 12.35. The date is quoted with its single quotes
            ' doubled.
            NGSQL.EjecutarSQL(" UPDATE  MatAnexo  SET  idProveedor =" & idProveedor & ", " & _
                              " PrecUltComp =" & Replace(ActuPrecioUltCom.ToString, ",", ".") & ", " & _
                              " FechaUltComp ='" & Replace(FechaUltComp, "'", "''") & "', " & _
                              " PrecMedComp = " & Replace(ActuPrecioMedia.ToString, ",", ".") & _
                              "  WHERE(idMaterial = " & idMaterial & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.Consulta)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ActualizarMatAnexo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

#End Region

#End Region

#End Region


End Class
