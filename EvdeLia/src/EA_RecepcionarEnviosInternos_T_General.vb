''' <summary>
''' Screen that receives internal shipment lines into warehouse stock. On load it names its data
''' procedure after the form, fills the grid and hides the identifier columns. EjecutarProceso then
''' takes each selected row, records its received quantity and, when a warehouse is set, adds that
''' quantity to the material's stock row for the warehouse, creating the row if needed. Lines
''' without a warehouse are gathered and reported together at the end.
''' </summary>
Public Class EA_RecepcionarEnviosInternos_T_General

    Private NGSQL As New NEGGeneralAdvGrid.SQL
    Private NGFicha As New NEGFichas.General
    Private NGGeneral As New NEGGeneral.General
    Private NGGRID As New NEGGeneralAdvGrid.Grid


    Private Sub EA_RecepcionarEnviosInternos_T_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.tipoPantalla = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.enumTipoPantalla.General
        ControlAlmacen = True

        ' The single process option; the base screen is expected to pass its Name, "Recepcionar",
        ' to EjecutarProceso.
        CmBtnEjecutarProceso.Items.Add("RECEPCIONAR")
        CmBtnEjecutarProceso.Items(0).Name = "Recepcionar"

        ' The procedure name follows the form name, so renaming the form changes which procedure
        ' CargarAdvancedGrid runs.
        NombreProc = "EXEC PEA_" + Me.Name

        RefrescarGrid()

        ' The grid columns are looked up by name, so hiding them comes after RefrescarGrid.
        GV.Columns("idEnvioInterno").Visible = False
        GV.Columns("idEnvioInternoLinea").Visible = False
        GV.Columns("idMaterial").Visible = False
        GV.Columns("idPedIntLinea").Visible = False
        GV.BestFitColumns()

        CbAjustarSplitTabPage = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.TipoEspacio.Normal
    End Sub

    ''' <summary>
    ''' Builds a number for SQL text with a dot separator whatever the user's locale, so 12.5
    ''' becomes "12.5" and not "12,5". A DBNull value makes Convert.ToDecimal throw.
    ''' </summary>
    Private Function LiteralNumerico(ByVal valor As Object) As String
        Return Convert.ToDecimal(valor).ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Sub CargarAdvancedGrid()
        Try
            Me.GC.DataSource = NGFicha.EjecutarSelect(NombreProc, NEGGeneral.General.tipoAcceso.SqlServer)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarAdvancedGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Overrides Sub EjecutarProceso(ByVal Caso As String)
        'Procesado de datos.
        Dim dt As New DataTable
        dt.Columns.Add(New DataColumn("Error", GetType(System.String)))

        Dim fila_Error As DataRow


        If dtFilasSeleccionadas.Rows.Count > 0 Then
            Dim númeroLineasError As Integer = 0

            For Each Row As DataRow In dtFilasSeleccionadas.Rows
                'Actualizar cantidad recepcion.
                NGFicha.EjecutarSQL("UPDATE EnvioInternoLinea SET CantRecepcion=" & LiteralNumerico(Row.Item("Cantidad")) & " WHERE idEnvioInternoLinea=" & LiteralNumerico(Row.Item("idEnvioInternoLinea")), NEGGeneral.General.tipoAcceso.SqlServer)


                ' Rows with no warehouse leave stock untouched and only add an "Envio/Linea" entry
                ' to the error table.
                If (IsDBNull(Row.Item("idAlmacen")) OrElse Row.Item("idAlmacen") = "") Then
                    fila_Error = dt.NewRow()
                    fila_Error.Item("Error") = "Envio: " & Row.Item("idEnvioInterno") & " Linea: " & Row.Item("idEnvioInternoLinea")
                    dt.Rows.Add(fila_Error)
                    númeroLineasError += 1
                Else

                    'Ver si existe el material en ese almacen
                    Dim dtMaterial As DataTable = NGSQL.EjecutarSelect("SELECT idMaterial FROM Material WHERE CodigoBarra='" & Replace(Row.Item("CodBarra").ToString, "'", "''") & "'", NEGGeneralAdvGrid.Grid.tipoAcceso.SqlServer)
                    Dim idmaterial As Integer = dtMaterial.Rows(0).Item("idMaterial")

                    Dim dtCantMaterial As DataTable = NGFicha.EjecutarSelect("SELECT count(*) FROM MatAlmacen WHERE idmaterial=" & idmaterial & " AND idalmacen=" & LiteralNumerico(Row.Item("idAlmacen")), NEGGeneral.General.tipoAcceso.SqlServer)

                    ' A count of zero means the material has no stock row in this warehouse yet.
                    If dtCantMaterial.Rows(0).Item(0) = 0 Then

                        'Conseguir el id de MatAlmacen después que crearemos el registro
                        Dim dtIdMatAlmacen As DataTable = NGFicha.EjecutarSelect("SELECT idMatAlmacen FROM MatAlmacen order by idMatAlmacen desc", NEGGeneral.General.tipoAcceso.SqlServer)
                        ' The new key is the highest existing idMatAlmacen plus one, so a top
                        ' value of 41 gives 42.
                        Dim idMatAlmacen As Integer = dtIdMatAlmacen.Rows(0).Item(0) + 1

                        NGFicha.EjecutarSQL("INSERT INTO MatAlmacen (idMatAlmacen, idMaterial, idAlmacen, stock) " & _
                                            "VALUES(" & idMatAlmacen & ", " & idmaterial & ", " & LiteralNumerico(Row.Item("idAlmacen")) & ", " & LiteralNumerico(Row.Item("Cantidad")) & ")", NEGGeneral.General.tipoAcceso.SqlServer)

                        NGFicha.EjecutarSQL("UPDATE EnvioInternoLinea SET Recepcionado=1 WHERE idEnvioInternoLinea=" & LiteralNumerico(Row.Item("idEnvioInternoLinea")), NEGGeneral.General.tipoAcceso.SqlServer)

                        ' The grid is refreshed after each received line, not once after the loop.
                        RefrescarGrid()

                    ElseIf dtCantMaterial.Rows(0).Item(0) > 0 Then

                        ' An existing row gets the shipped quantity added to its current stock.
                        NGFicha.EjecutarSQL("UPDATE MatAlmacen SET STOCK=STOCK+" & LiteralNumerico(Row.Item("Cantidad")) & " WHERE idmaterial=" & idmaterial & " AND idalmacen=" & LiteralNumerico(Row.Item("idAlmacen")), NEGGeneral.General.tipoAcceso.SqlServer)

                        NGFicha.EjecutarSQL("UPDATE EnvioInternoLinea SET Recepcionado=1 WHERE idEnvioInternoLinea=" & LiteralNumerico(Row.Item("idEnvioInternoLinea")), NEGGeneral.General.tipoAcceso.SqlServer)

                        RefrescarGrid()

                    End If

                End If

            Next

            Dim NuevaLinea As String = "Hay lineas sin actualizar su Stock, porque no se ha seleccionado almacen." & vbLf & vbCr

            Dim sReport As String
            If dt.Rows.Count > 0 Then
                For Each fila As DataRow In dt.Rows
                    ' sReport starts as Nothing, which VB concatenation treats as an empty string,
                    ' so the first entry needs no special case.
                    sReport = sReport + " " + vbLf & Chr(13) + fila.Item("Error")
                Next
                MsgBox((NuevaLinea + sReport), MsgBoxStyle.Information, "ERROR")
            End If

        End If

    End Sub

End Class
