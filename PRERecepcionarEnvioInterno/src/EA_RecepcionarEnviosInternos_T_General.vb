' Receives internal shipment lines by booking each selected grid row into warehouse stock. The
' Load handler configures the inherited grid form, naming the data procedure after the form, and
' EjecutarProceso, an override of the base form's action, does the work. For each selected row it
' records the received quantity, finds the material by barcode, then creates or increments the
' MatAlmacen row for that material and warehouse and marks the line received. Rows with no
' warehouse or an unknown barcode are collected in a table and shown in one message after the grid
' is refreshed.
Imports PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid
Imports NEGGeneralAdvGrid
Imports NEGFichas
Imports NEGGeneral


Public Class EA_RecepcionarEnviosInternos_T_General
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid


    ''' <summary>
    ''' NGSQL serves the barcode lookup, and NGFicha serves the MatAlmacen reads and every update in
    ''' EjecutarProceso.
    ''' </summary>
    Dim NGSQL As New NEGGeneralAdvGrid.SQL
    Dim NGFicha As New NEGFichas.General
    Dim NGGeneral As New NEGGeneral.General
    Dim NGGRID As New NEGGeneralAdvGrid.Grid


    Private Sub EA_RecepcionarEnviosInternos_T_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            tipoPantalla = Me.enumTipoPantalla.Normal

            ControlAlmacen = True

            CmBtnEjecutarProceso.Items.Add("RECEPCIONAR")
            CmBtnEjecutarProceso.Items(0).Name = "Recepcionar"

            ' The procedure name is built from the form name and is set before RefrescarGrid runs
            ' below. For a form named EA_RecepcionarEnviosInternos_T_General it gives EXEC
            ' PEA_EA_RecepcionarEnviosInternos_T_General.
            NombreProc = "EXEC PEA_" + Me.Name

            Call RefrescarGrid()

            ' These columns are hidden but stay in the row data, so EjecutarProceso can still read
            ' idEnvioInterno and idEnvioInternoLinea from the selected rows.
            GV.Columns("idEnvioInterno").Visible = False
            GV.Columns("idEnvioInternoLinea").Visible = False
            GV.Columns("idMaterial").Visible = False
            GV.Columns("idPedIntLinea").Visible = False

            GV.BestFitColumns()

            CbAjustarSplitTabPage = Me.TipoEspacio.None

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EA_RecepcionarEnviosInternos_T_General_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Caso is not read, and every call processes all rows in dtFilasSeleccionadas.
    ''' </summary>
    Public Overloads Overrides Sub EjecutarProceso(ByVal Caso As String)
        Dim DT As New DataTable, errores As String, advertencias As String
        Try
            Dim fi As DataRow, FilaError As DataRow, dtStock As DataTable, IdMat As Integer, idAux As Integer
            DT.Columns.Add(New DataColumn("Error", GetType(System.String)))

            If Me.dtFilasSeleccionadas.Rows.Count > 0 Then

                Dim contador As Integer = 0

                For Each fi In dtFilasSeleccionadas.Rows
                    ' The received quantity is written before the warehouse check, so lines
                    ' reported as errors still get CantRecepcion set. They are not marked
                    ' Recepcionado here.
                    NGFicha.EjecutarSQL("UPDATE EnvioInternoLinea SET CantRecepcion=" + NumeroSQL(fi("Cantidad")) + " WHERE idEnvioInternoLinea=" + NumeroSQL(fi("idEnvioInternoLinea")))

                    ' DBNull.ToString returns an empty string, so the first test already catches a
                    ' null warehouse.
                    If fi("idAlmacen").ToString = "" Or IsDBNull(fi("idAlmacen")) Then
                        FilaError = DT.NewRow
                        FilaError("Error") = "Envio: " + fi("idEnvioInterno").ToString + " Linea: " + fi("idEnvioInternoLinea").ToString
                        DT.Rows.Add(FilaError)
                        contador = contador + 1
                    Else

                        ' Single quotes in the barcode are doubled so the value stays a valid SQL
                        ' string literal.
                        Dim dtMaterial As DataTable = NGSQL.EjecutarSelect("SELECT idMaterial FROM Material WHERE CodigoBarra='" + fi("CodBarra").ToString.Replace("'", "''") + "'")

                        ' A line whose barcode matches no material is only listed in the message
                        ' at the end, and the loop goes on with the next line.
                        If dtMaterial.Rows.Count = 0 Then
                            FilaError = DT.NewRow
                            FilaError("Error") = "Envio: " + fi("idEnvioInterno").ToString + " Linea: " + fi("idEnvioInternoLinea").ToString + " (codigo de barras sin material)"
                            DT.Rows.Add(FilaError)
                            contador = contador + 1
                            Continue For
                        End If
                        IdMat = dtMaterial.Rows.Item(0)("idMaterial")

                        ' The count of existing stock rows for this material and warehouse decides
                        ' between an insert and an increment.
                        dtStock = NGFicha.EjecutarSelect("SELECT count(*) FROM MatAlmacen WHERE idmaterial=" + CStr(IdMat) + " AND idalmacen=" + NumeroSQL(fi("idAlmacen")))

                        ' With no stock row yet, receiving 5 units creates a row with stock 5.
                        ' With an existing row, a stock of 12 becomes 17 in the branch below.
                        If dtStock.Rows(0)(0).ToString = "0" Then
                            Dim dt2 As DataTable = NGFicha.EjecutarSelect("SELECT COALESCE(MAX(idMatAlmacen), 0) FROM MatAlmacen")
                            ' The new key is the highest existing idMatAlmacen plus one, so 41
                            ' gives 42. An empty MatAlmacen table gives 1.
                            idAux = CDbl(dt2.Rows(0)(0).ToString) + 1
                            NGFicha.EjecutarSQL("INSERT INTO MatAlmacen (idMatAlmacen, idMaterial, idAlmacen, stock) VALUES(" + CStr(idAux) + ", " + CStr(IdMat) + ", " + NumeroSQL(fi("idAlmacen")) + ", " + NumeroSQL(fi("Cantidad")) + ")")
                            NGFicha.EjecutarSQL("UPDATE EnvioInternoLinea SET Recepcionado=1 WHERE idEnvioInternoLinea=" + NumeroSQL(fi("idEnvioInternoLinea")))

                        ElseIf dtStock.Rows(0)(0).ToString > "0" Then

                            NGFicha.EjecutarSQL("UPDATE MatAlmacen SET STOCK=STOCK+" + NumeroSQL(fi("Cantidad")) + " WHERE idmaterial=" + CStr(IdMat) + " AND idalmacen=" + NumeroSQL(fi("idAlmacen")))
                            NGFicha.EjecutarSQL("UPDATE EnvioInternoLinea SET Recepcionado=1 WHERE idEnvioInternoLinea=" + NumeroSQL(fi("idEnvioInternoLinea")))

                        End If
                    End If

                Next

                ' The grid is refreshed once, after all rows are processed, and before any error
                ' message is shown.
                RefrescarGrid()

                ' The list under this header holds both lines without a warehouse and lines whose
                ' barcode matched no material. Chr(10)+Chr(13) separates the entries.
                errores = "Hay lineas sin actualizar su Stock, porque no se ha seleccionado almacen." + Chr(10) + Chr(13)
                If DT.Rows.Count > 0 Then
                    For Each FilaError In DT.Rows
                        advertencias = advertencias + " " + Chr(10) + Chr(13) + FilaError("Error").ToString
                    Next
                    MsgBox(errores + advertencias, MsgBoxStyle.Information, "ERROR")
                End If

            End If

        Catch ex As Exception
            ' Any exception, such as a Cantidad that cannot convert in NumeroSQL, stops the
            ' remaining rows and skips the refresh and the summary message.
            MessageBox.Show(ex.Message, "EjecutarProceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Formats a value for SQL text with a period as the decimal separator, whatever the user's
    ''' culture. For example, a Decimal 2.5 gives "2.5", not "2,5". A DBNull value fails the
    ''' conversion and throws.
    ''' </summary>
    Private Function NumeroSQL(ByVal valor As Object) As String
        Return Convert.ToDecimal(valor).ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function

End Class
