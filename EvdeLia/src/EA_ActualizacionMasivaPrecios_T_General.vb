Imports PREHerramientaBuscar
Public Class EA_ActualizacionMasivaPrecios_T_General
    Dim NGSQL As New NEGGeneralAdvGrid.SQL
    Private NGFichas As New NEGFichas.General
    ''' <summary>
    ''' Declared but not read or written anywhere in this class.
    ''' </summary>
    Private nFila As Integer

#Region "Eventos"
    ''' <summary>
    ''' Checking RB_Ninguna last raises RB_CheckedChanged when it was not already checked, which
    ''' reloads the full grid a second time and hides the filter controls.
    ''' </summary>
    Private Sub EA_ImprimirEtiquetasCBSA_T_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            tipoPantalla = enumTipoPantalla.Ventas
            ControlAlmacen = False
            ' The item's Name is the value the base class hands to EjecutarProceso as Caso.
            CmBtnEjecutarProceso.Items.Add("Actualizar Precios")
            CmBtnEjecutarProceso.Items(0).Name = "ActualizarPrecios"
            CargarAdvancedGrid()
            lblAD.Visible = False
            CbAjustarSplitTabPage = TipoEspacio.Ventas
            RB_Ninguna.Checked = True

        Catch ex As Exception
            MessageBox.Show(ex.Message, Name, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub EA_ImprimirEtiquetasCBSA_T_General_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        MenuMdi.krBotonesMDI.Enabled = True
    End Sub

    ''' <summary>
    ''' CheckedChanged fires for the button being unchecked as well as the one being checked, so
    ''' whichever of them fires later sets the filter button's Tag and the label text.
    ''' </summary>
    Private Sub RB_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Tipo.CheckedChanged, RB_Familia.CheckedChanged, RB_SubFamilia.CheckedChanged, RB_Talla.CheckedChanged, RB_Color.CheckedChanged, RB_Almacen.CheckedChanged, RB_Ninguna.CheckedChanged
        Try

            Select Case CType(sender, RadioButton).Name.ToUpper
                Case "RB_NINGUNA"
                    CargarAdvancedGrid()
                    BtnFiltrador.Visible = False
                    LblBusqueda.Visible = False
                    txtInfoBusqueda.Visible = False
                Case Else
                    BtnFiltrador.Visible = True
                    LblBusqueda.Visible = True
                    txtInfoBusqueda.Visible = True
                    BtnFiltrador.Tag = CType(sender, RadioButton).Tag
                    LblBusqueda.Text = CType(sender, RadioButton).Text
            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "RB_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Fires on both check and uncheck; the sender's Tag, upper-cased into lblAD, is the symbol
    ''' ("€" or "%") that Material_AumentarDisminuirPrecio uses to pick the formula. The amount is
    ''' reset to 0 on every switch.
    ''' </summary>
    Private Sub RB_euro_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_porcentaje.CheckedChanged, RB_euro.CheckedChanged
        Try
            lblAD.Visible = True
            lblAD.Text = CType(sender, RadioButton).Tag.ToString.ToUpper
            TxTaumento.Text = 0
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RB_euro_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnFiltrador_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnFiltrador.Click
        Try

            ' The Tag names the table to search, and "id" plus the Tag names its key column.
            If BtnFiltrador.Tag.ToString <> "" Then

                Dim Columna As String
                Select Case BtnFiltrador.Tag.ToString.ToUpper
                    Case "MTRTIPO" : Columna = "TIPO"
                    Case "MTRTALLA", "MTRFAMILIA", "SUBFAMILIA" : Columna = "NOMBRE"
                    ' For TIPCOLOR this gives the column DESTIPCOLOR.
                    Case "TIPCOLOR" : Columna = "DES" & BtnFiltrador.Tag.ToString.ToUpper
                    Case "ALMACEN" : Columna = "NOMALMACEN"
                End Select

                Dim BuscarCliente As New FRMBuscar("id" & BtnFiltrador.Tag.ToString, Columna, " SELECT  id" & BtnFiltrador.Tag.ToString & ",      " & Columna & " FROM " & BtnFiltrador.Tag.ToString, "", "", Nothing)
                BuscarCliente.ShowDialog(Me)

                If BuscarCliente.DevolverColID <> "" Then
                    ' Assigns the data source directly instead of going through RefrescarGrid, so
                    ' DiseñoAdvancedGrid and CargarColumnasAlmacen are not run on this path.
                    GC.DataSource = NGFichas.EjecutarSelect("EXEC PEA_" & Name & "  " & BuscarCliente.DevolverColID & ",'" & BtnFiltrador.Tag.ToString & "'", NEGGeneral.General.tipoAcceso.Normal)
                    txtInfoBusqueda.Text = BuscarCliente.DevolverColDesc
                End If

            Else
                MessageBox.Show("Por Favor,debes de escoger un opción de Filtrado", "Comprobar Filtrado", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "RB_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#Region "Funciones Generales"

    Public Sub CargarAdvancedGrid()
        Try
            NombreProc = "EXEC PEA_" & Name & " 0,'TODOS'"
            RefrescarGrid()
            ' Columns can only be hidden and resized after RefrescarGrid has produced them; the
            ' warehouse columns are filled afterwards into the rows just loaded.
            DiseñoAdvancedGrid()

            CargarColumnasAlmacen()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarAdvancedGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the Almacen and "Cantidad a imprimir" cells of each grid row with the name and stock
    ''' of that material's default warehouse (Predeterminado=1). The nested loop compares every grid
    ''' row with every stock row, so when several stock rows match, the last one wins. Rows with no
    ''' match keep their values.
    ''' </summary>
    Private Sub CargarColumnasAlmacen()
        Dim dtAlmacen As New DataTable
        Try
            dtAlmacen = NGSQL.EjecutarSelect("SELECT 	MatAlmacen.idMaterial, 	MatAlmacen.Stock, 	Almacen.NomAlmacen 	 FROM 	MatAlmacen LEFT OUTER JOIN 	Almacen ON MatAlmacen.idAlmacen = Almacen.idAlmacen WHERE 	(MatAlmacen.Predeterminado=1) ORDER BY MatAlmacen.idMaterial ", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)

            For I = 0 To GV.RowCount - 1
                For J = 0 To dtAlmacen.Rows.Count - 1
                    If dtAlmacen.Rows(J)("idMaterial") = GV.GetRowCellValue(I, "idMaterial") Then
                        GV.SetRowCellValue(I, "Almacen", dtAlmacen.Rows(J)("NomAlmacen"))
                        GV.SetRowCellValue(I, "Cantidad a imprimir", dtAlmacen.Rows(J)("Stock"))
                    End If
                Next
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarColumnasAlmacen", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub

    Private Sub DiseñoAdvancedGrid()

        Try

            GV.Columns("idTipEstadoMaterial").Visible = False
            GV.Columns("idMaterial").Visible = False
            GV.Columns("Venta").Visible = False
            GV.Columns("Compra").Visible = False
            GV.Columns("KitVenta").Visible = False
            GV.Columns("GestionStock").Visible = False
            GV.Columns("SubProducto").Visible = False
            GV.Columns("Fecha").Visible = False
            GV.Columns("Referencia").Visible = False
            GV.Columns("CodigoBarra").Visible = False
            GV.Columns("Descripcion").Resize(500)
            GV.Columns("Estado Material").Resize(150)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Diseño Advanced Grid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Skips a material that has no MATANEXO row, and treats a null price as 0. It queries the
    ''' price up to three times per row.
    ''' </summary>
    Private Sub Material_AumentarDisminuirPrecio()
        Try
            Dim Tipo As String = lblAD.Text
            Dim Valor As Double = CType(TxTaumento.Text, Double)
            Dim PrecioActual As Double
            Dim PrecioNuevo As Double

            For i As Integer = 0 To dtFilasSeleccionadas.Rows.Count - 1
                If Material_PrecioVenta(dtFilasSeleccionadas.Rows(i)("IDMATERIAL")).Rows.Count > 0 Then
                    If Material_PrecioVenta(dtFilasSeleccionadas.Rows(i)("IDMATERIAL")).Rows(0)("PRECIOVENTA") IsNot DBNull.Value Then
                        PrecioActual = CType(Material_PrecioVenta(dtFilasSeleccionadas.Rows(i)("IDMATERIAL")).Rows(0)("PRECIOVENTA"), Double)
                    Else
                        PrecioActual = 0
                    End If
                Else
                    Continue For
                End If


                Select Case Tipo.ToString.ToUpper
                    Case "€"
                        ' Euro mode adds the amount as typed, so a negative amount lowers the
                        ' price: 20 with -5 gives 15.
                        PrecioNuevo = PrecioActual + Valor
                    Case "%"
                        ' Both branches give the same result: 20 at 10 gives 20 + 2 = 22, and at
                        ' -10 gives 20 - 2 = 18.
                        If Valor < 0 Then
                            PrecioNuevo = PrecioActual - (PrecioActual * Math.Abs(Valor)) / 100
                        Else
                            PrecioNuevo = PrecioActual + (PrecioActual * Valor) / 100
                        End If
                End Select
                ' FormatNumber rounds to two decimals and returns text, which is converted back to
                ' Double for the Double parameter of Material_Update.
                Material_Update(dtFilasSeleccionadas.Rows(i)("IDMATERIAL"), FormatNumber(PrecioNuevo, 2, TriState.UseDefault, TriState.UseDefault, TriState.True))

            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Material_AumentarDisminuirPrecio", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    ''' <summary>
    ''' Returns the MATANEXO PRECIOVENTA rows for one material, or an empty table if the query
    ''' throws.
    ''' </summary>
    Private Function Material_PrecioVenta(ByVal idMaterial As Integer) As DataTable
        Dim dtTablaTPV As New DataTable
        Try
            dtTablaTPV = NGSQL.EjecutarSelect(" SELECT PRECIOVENTA " & _
                            " FROM MATANEXO " & _
                             " WHERE (IDMATERIAL = " & idMaterial & ") ", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)

            Return dtTablaTPV
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Material_PrecioVenta", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return dtTablaTPV
        End Try
    End Function

    Private Sub Material_Update(ByVal idMaterial As Integer, ByVal PrecioNuevo As Double)
        Try

            NGSQL.EjecutarSQL(" UPDATE MATANEXO" & _
                    " SET  PRECIOVENTA = " & Replace(PrecioNuevo, ",", ".") & _
                    "  WHERE (IDMATERIAL = " & idMaterial & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Material_Update", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Unchecks every RadioButton placed directly in the group box. Radio is an Object, so the
    ''' Checked call is late-bound.
    ''' </summary>
    Private Sub RB_Estado(ByVal GB As GroupBox)
        Dim Radio As New Object
        Try
            For Each Radio In GB.Controls
                If TypeOf Radio Is RadioButton Then
                    ' Unchecking raises the CheckedChanged handlers, for example
                    ' RB_euro_CheckedChanged, which sets lblAD visible again.
                    Radio.Checked = False
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RB_Estado", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Caso is passed to the base class but not otherwise read here; both price options run the
    ''' same sequence.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(ByVal Caso As String)
        MyBase.EjecutarProceso(Caso)
        Try

            ' dtFilasSeleccionadas holds the grid rows the user selected, and its IDMATERIAL
            ' column drives the update.
            If dtFilasSeleccionadas.Rows.Count > 0 Then
                If RB_porcentaje.Checked = True Then
                    Material_AumentarDisminuirPrecio()
                    ' Reloads the unfiltered grid so the new prices show, even if a filter was
                    ' applied before.
                    CargarAdvancedGrid()
                    TxTaumento.Text = ""
                    RB_Estado(GB_Filtrar)
                    RB_Estado(GB_ADPrecio)
                    ' Must come after the RB_Estado calls, because unchecking the unit radio
                    ' buttons makes the label visible again.
                    lblAD.Visible = False
                ElseIf RB_euro.Checked = True Then
                    Material_AumentarDisminuirPrecio()
                    CargarAdvancedGrid()
                    TxTaumento.Text = ""
                    RB_Estado(GB_Filtrar)
                    RB_Estado(GB_ADPrecio)
                    lblAD.Visible = False
                Else
                    MessageBox.Show(" Por Favor,debes seleccionar un opción para aumentar el Precio del material", " Comprobar Opción Precio", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else
                MessageBox.Show("Debe seleccionar alguna línea", "Ejecutar Proceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EjecutarProceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class
