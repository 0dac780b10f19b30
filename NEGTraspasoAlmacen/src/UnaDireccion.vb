' Moves stock of selected items from a source warehouse row to a warehouse on a remote database,
' and fills combo boxes from that remote database. The three connection values given to the
' constructor are kept, and each method builds a fresh NEGFichas.Remoto from them, so NGRemoto
' carries nothing from one call to the next. EfectuarTraspasoAlmacen drives the move row by row.
' It first copies the item record to the remote side if it is absent, then raises or creates the
' destination MatAlmacen row, and last lowers the source row through NGSQL. Values are put
' straight into the SQL text, with decimal commas turned into dots and single quotes doubled in
' text.
Imports System.Windows.Forms

Public Class UnaDireccion
    Inherits General

    ''' <summary>
    ''' NGSQL runs statements against the source database; every remote statement goes through
    ''' NGRemoto instead.
    ''' </summary>
    Dim NGSQL As New NEGGeneralAdvGrid.SQL
    Dim NGFicha As New NEGFichas.General
    Dim NGRemoto As NEGFichas.Remoto
    Dim IPEquipoRemoto As String
    Dim BBDDRemoto As String
    Dim BBDSResmoto As String

    ''' <summary>
    ''' Only stores the three values; nothing connects until a method builds NGRemoto from them, so
    ''' bad values show up on the first call.
    ''' </summary>
    Sub New(ByVal pIPEquipoRemoto As String, ByVal pBBDDRemoto As String, ByVal pBBDSResmoto As String)
        IPEquipoRemoto = pIPEquipoRemoto
        BBDDRemoto = pBBDDRemoto
        BBDSResmoto = pBBDSResmoto

    End Sub

    ''' <summary>
    ''' Lists active remote warehouses (ACTIVO = 1) as idAlmacen and NomAlmacen; on an error it
    ''' shows the message and returns Nothing, so callers must allow for a missing table.
    ''' </summary>
    Function DevolverAlmacenesDestino() As DataTable
        Try

            NGRemoto = New NEGFichas.Remoto(IPEquipoRemoto, BBDDRemoto, BBDSResmoto)
            Return NGRemoto.EjecutarSelect(" SELECT idAlmacen,NomAlmacen  FROM ALMACEN  WHERE (ACTIVO = 1)")


        Catch ex As Exception
            MessageBox.Show(ex.Message, "DevolverAlmacenesDestino", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

    ''' <summary>
    ''' Binds a combo box to the rows of any query run on the remote database as given, and tells
    ''' the user whether that worked.
    ''' </summary>
    Sub EstablecerConexionRemota(ByVal pNameCMB As ComboBox, ByVal pValueMenber As String, ByVal pDisplayMenber As String, ByVal pConsultaSQL As String)
        Try

            NGRemoto = New NEGFichas.Remoto(IPEquipoRemoto, BBDDRemoto, BBDSResmoto)
            ' The value and display columns are set before DataSource so the list binds with them
            ' from the start; both must name columns returned by pConsultaSQL.
            pNameCMB.ValueMember = pValueMenber
            pNameCMB.DisplayMember = pDisplayMenber
            pNameCMB.DataSource = NGRemoto.EjecutarSelect(pConsultaSQL)

            MessageBox.Show("Conexión con Tienda,Satisfactoria", "Conexión", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            ' Both the error text and a failed-connection notice are shown, and DataSource is not
            ' replaced when the query throws.
            MessageBox.Show(ex.Message, "EstablecerConexionRemota", MessageBoxButtons.OK, MessageBoxIcon.Information)
            MessageBox.Show("Conexión con Tienda,No Satisfactoria", "Conexión", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub

    ''' <summary>
    ''' True only when the remote warehouse already has a row for the item. A query error is passed
    ''' on to the caller, so no row is inserted for a warehouse that could not be read.
    ''' </summary>
    Function ComprobarAlmacenMaterial(ByVal pidAlmacen As Integer, ByVal pidMaterial As Integer) As Boolean
        Dim dtMatAlmacen As New DataTable
        Try
            NGRemoto = New NEGFichas.Remoto(IPEquipoRemoto, BBDDRemoto, BBDSResmoto)
            dtMatAlmacen = NGRemoto.EjecutarSelect(" SELECT        MATALMACEN.IDMATALMACEN " & _
            " FROM MATALMACEN  " & _
            " WHERE (MATALMACEN.IDALMACEN = " & pidAlmacen & " ) AND        (MATALMACEN.IDMATERIAL = " & pidMaterial & ")")
            ' Zero rows falls through to End Function, which returns False, the Boolean default.
            If dtMatAlmacen.Rows.Count > 0 Then
                Return True
            End If
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Runs the same lookup as ComprobarAlmacenMaterial but returns the table, whose first cell is
    ''' the IDMATALMACEN the caller updates; on an error it shows the message and returns Nothing.
    ''' </summary>
    Function DevolverIdMaterialEnAlmacen(ByVal pidAlmacen As Integer, ByVal pidMaterial As Integer) As DataTable
        Try
            NGRemoto = New NEGFichas.Remoto(IPEquipoRemoto, BBDDRemoto, BBDSResmoto)
            Return NGRemoto.EjecutarSelect(" SELECT MATALMACEN.IDMATALMACEN " & _
                " FROM MATALMACEN  " & _
                " WHERE (MATALMACEN.IDALMACEN = " & pidAlmacen & " ) AND (MATALMACEN.IDMATERIAL = " & pidMaterial & ")")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "IdMatAlmacen", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

    Private Sub InsertarMaterialEnAlmacen(ByVal pidMaterial As Integer, ByVal pidAlmacen As Integer, ByVal pStock As Double)
        Dim idMatAlmacen As Integer
        Try
            NGRemoto = New NEGFichas.Remoto(IPEquipoRemoto, BBDDRemoto, BBDSResmoto)
            ' The key for the new row comes from CalcularIdMaximo on the remote MatAlmacen table
            ' and is written explicitly in the INSERT.
            idMatAlmacen = NGRemoto.CalcularIdMaximo("MatAlmacen")
            ' The seven settings columns are set to 0 and Stock to the moved quantity; Replace
            ' turns a culture decimal comma into the dot SQL needs, so 2.5 formatted as 2,5 is
            ' written as 2.5.
            NGRemoto.EjecutarSQL("INSERT INTO MatAlmacen ( " & _
            "	idMatAlmacen, " & _
            " 	idMaterial, " & _
            " 	idAlmacen, " & _
            " 	StockSeguridad," & _
            " 	LoteMin, " & _
            " 	Predeterminado," & _
            " 	Inventariado, " & _
            " 	GestionNumSerie," & _
            " 	StockNegativo, " & _
            " 	GestionPtoPedido, " & _
            " 	Stock " & _
            "	                ) VALUES (  " & idMatAlmacen & ", " & pidMaterial & ", " & pidAlmacen & ",   0,0,0,0,0,0,0, " & Replace(pStock.ToString, ",", ".") & ")")


        Catch ex As Exception
            ' The message is shown and the error is still rethrown, so EfectuarTraspasoAlmacen
            ' stops before lowering the source stock.
            MessageBox.Show(ex.Message, "InsertarMaterialEnAlmacen", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' The two modes behave differently. With idAlmacen = 0 it subtracts the value from Stock
    ''' through NGSQL, which is the source side. With idAlmacen &gt; 0 it adds the value to
    ''' Stock on the remote database.
    ''' </summary>
    Private Sub ActualizarMaterialesEnAlmacen(ByVal pidMatAlmacen As Integer, ByVal pStockActualizado As Double, Optional ByVal idAlmacen As Integer = 0)
        Try
            NGRemoto = New NEGFichas.Remoto(IPEquipoRemoto, BBDDRemoto, BBDSResmoto)
            ' Example: pidMatAlmacen 22 and 4 with no idAlmacen lowers source row 22 by 4, while
            ' the same call with idAlmacen 3 raises remote row 22 by 4. A negative idAlmacen
            ' matches neither branch and changes nothing.
            If idAlmacen = 0 Then
                NGSQL.EjecutarSQL(" UPDATE MatAlmacen " & _
                " SET        Stock = Stock - " & Replace(pStockActualizado.ToString, ",", ".") & _
                "  WHERE (IDMATALMACEN =" & pidMatAlmacen & " )")

            ElseIf idAlmacen > 0 Then
                NGRemoto.EjecutarSQL(" UPDATE    MatAlmacen" & _
        " SET        Stock = Stock + " & Replace(pStockActualizado.ToString, ",", ".") & _
        "  WHERE (IDMATALMACEN =" & pidMatAlmacen & " )")

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ActualizarMaterialesEnAlmacen", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Rethrown so the caller stops before touching the other side of the move.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Copies the item's MATERIAL and MATANEXO rows to the remote database when its id is not
    ''' found in the remote MATERIAL table. An empty table leaves Existe False, so the copy
    ''' runs.
    ''' </summary>
    Private Sub ConfirmarExistenciaMaterial(ByVal pidMaterialaTraspasar As Integer)
        Dim Existe As Boolean
        Dim Encontrado As Boolean = True
        Dim DTMaterial As New DataTable
        Dim DTMaterialAExportar As New DataTable
        Try
            NGRemoto = New NEGFichas.Remoto(IPEquipoRemoto, BBDDRemoto, BBDSResmoto)
            ' Every remote item id is read and scanned here rather than filtered in SQL, each
            ' compared as a Double with the requested id.
            DTMaterial = NGRemoto.EjecutarSelect(" SELECT IDMATERIAL  FROM MATERIAL ", NEGGeneral.General.tipoAcceso.SQLServer)

            For index As Integer = 0 To DTMaterial.Rows.Count - 1
                If DTMaterial.Rows.Count > 0 Then
                    If CDbl(DTMaterial.Rows(index)("IDMATERIAL")) = pidMaterialaTraspasar Then
                        Existe = True
                        Exit For
                    Else
                        Existe = False

                    End If
                End If
            Next

            If Existe <> True Then

                ' Source rows come from DevolverDatosTabla in the General base class and are
                ' written field by field into the remote INSERT.
                DTMaterialAExportar = DevolverDatosTabla("MATERIAL", True, "MATERIAL", pidMaterialaTraspasar)
                For index As Integer = 0 To DTMaterialAExportar.Rows.Count - 1

                    ' Columns go by position: id, Descripcion, CodigoBarra, today's date as
                    ' yyyyMMdd in the invariant culture, idTipEstadoMaterial, five zeros, then
                    ' Referencia. Single quotes in text are doubled, so 5' tube becomes 5'' tube.
                    NGRemoto.EjecutarSQL("INSERT INTO MATERIAL VALUES (  " & DTMaterialAExportar.Rows(0)("idMaterial").ToString & ",'" & Replace(DTMaterialAExportar.Rows(0)("Descripcion").ToString, "'", "''") & "','" & Replace(DTMaterialAExportar.Rows(0)("CodigoBarra").ToString, "'", "''") & "','" & DateTime.Now.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', " & DTMaterialAExportar.Rows(0)("idTipEstadoMaterial").ToString & ", " & 0 & ", " & 0 & ", " & 0 & ", " & 0 & ", " & 0 & ",'" & Replace(DTMaterialAExportar.Rows(0)("Referencia").ToString, "'", "''") & "')")

                Next


                DTMaterialAExportar = DevolverDatosTabla("MATANEXO", True, "MATERIAL", pidMaterialaTraspasar)
                For index As Integer = 0 To DTMaterialAExportar.Rows.Count - 1
                    ' No column list is given, so the values must follow the remote MatAnexo
                    ' column order. Numeric fields get commas turned into dots, text fields get
                    ' quotes doubled, and a null FechaUltComp is written as an empty string.
                    NGRemoto.EjecutarSQL("INSERT INTO MatAnexo VALUES ( " & DTMaterialAExportar.Rows(0)("idMatAnexo").ToString & ", " & DTMaterialAExportar.Rows(0)("idMaterial").ToString & ", " & DTMaterialAExportar.Rows(0)("idMtrTipo").ToString & ", " & DTMaterialAExportar.Rows(0)("idMtrFamilia").ToString & ", " & DTMaterialAExportar.Rows(0)("idTipUniMedInt").ToString & ", " & DTMaterialAExportar.Rows(0)("idTipUniMedCom").ToString & ", " & DTMaterialAExportar.Rows(0)("idTipUniMedVen").ToString & ", " & Replace(DTMaterialAExportar.Rows(0)("StockActual").ToString, ",", ".") & ", " & Replace(DTMaterialAExportar.Rows(0)("PesoBruto").ToString, ",", ".") & ", " & Replace(DTMaterialAExportar.Rows(0)("PesoNeto").ToString, ",", ".") & ", " & _
         Replace(DTMaterialAExportar.Rows(0)("PrecioVenta").ToString, ",", ".") & ", " & DTMaterialAExportar.Rows(0)("idTipIva").ToString & ",'" & Replace(DTMaterialAExportar.Rows(0)("CuentaContableVenta").ToString, "'", "''") & "', " & Replace(DTMaterialAExportar.Rows(0)("PrecMedComp").ToString, ",", ".") & ", " & DTMaterialAExportar.Rows(0)("idProveedor").ToString & ", " & Replace(DTMaterialAExportar.Rows(0)("PrecUltComp").ToString, ",", ".") & ",'" & If(IsDBNull(DTMaterialAExportar.Rows(0)("FechaUltComp")), "", Format(DTMaterialAExportar.Rows(0)("FechaUltComp"), "yyyyMMdd")) & "','" & Replace(DTMaterialAExportar.Rows(0)("CuentaContableComp").ToString, "'", "''") & "', " & DTMaterialAExportar.Rows(0)("idSubFamilia").ToString & ",'" & Replace(DTMaterialAExportar.Rows(0)("Observaciones").ToString, "'", "''") & "', " & Replace(DTMaterialAExportar.Rows(0)("PrecioVentaIva").ToString, ",", ".") & ", " & Replace(DTMaterialAExportar.Rows(0)("PrecioCoste").ToString, ",", ".") & ", " & CInt(DTMaterialAExportar.Rows(0)("GenerarCaracteristicas")).ToString & ", " & CInt(DTMaterialAExportar.Rows(0)("Iva")).ToString & ")")
                Next


            ElseIf Existe = Encontrado Then
                Exit Sub
            End If

        Catch ex As Exception
            ' The error is shown but not rethrown, so EfectuarTraspasoAlmacen goes on to move the
            ' stock even when the item copy failed.
            MessageBox.Show(ex.Message, "ConfirmarExistenciaMaterial", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' For each selected row, the item record is made to exist remotely first. The moved
    ''' quantity is then added to, or inserted into, the destination warehouse. Finally the
    ''' source row is lowered by the moved quantity.
    ''' </summary>
    Sub EfectuarTraspasoAlmacen(ByVal dtFilasSeleccionadas As DataTable)
        Dim StockRestante As Double
        Try
            ' Each row must carry the idMaterial, idAlmacen, idMatAlmacen, Stock Disponible and
            ' Stock a Pasar columns. Example: idMaterial 15, idAlmacen 3, idMatAlmacen 22 and
            ' Stock a Pasar 4. This adds 4 to the remote row for warehouse 3 and item 15, or
            ' creates it with Stock 4, then takes 4 off source row 22.
            For i As Integer = 0 To dtFilasSeleccionadas.Rows.Count - 1
                StockRestante = 0

                ConfirmarExistenciaMaterial(dtFilasSeleccionadas.Rows(i)("idMaterial"))
                ' When Stock Disponible is null, StockRestante stays 0. For example, 10 available
                ' and 4 to move leaves 6. The source row itself is lowered by Stock a Pasar.
                If dtFilasSeleccionadas.Rows(i)("Stock Disponible") Is DBNull.Value = False Then
                    StockRestante = CDbl(dtFilasSeleccionadas.Rows(i)("Stock Disponible")) - CDbl(dtFilasSeleccionadas.Rows(i)("Stock a Pasar"))
                End If
                ' A null or empty idAlmacen gives an empty string here, so that row moves no
                ' stock, though its item was already copied above.
                If dtFilasSeleccionadas.Rows(i)("idAlmacen").ToString <> "" Then
                    If ComprobarAlmacenMaterial(dtFilasSeleccionadas.Rows(i)("idAlmacen"), dtFilasSeleccionadas.Rows(i)("idMaterial")) Then
                        ' The destination row's id is looked up again and its first cell passed as
                        ' pidMatAlmacen; passing idAlmacen selects the remote, adding branch.
                        ActualizarMaterialesEnAlmacen(DevolverIdMaterialEnAlmacen(dtFilasSeleccionadas.Rows(i)("idAlmacen"), dtFilasSeleccionadas.Rows(i)("idMaterial")).Rows(0)(0), dtFilasSeleccionadas.Rows(i)("Stock a Pasar"), dtFilasSeleccionadas.Rows(i)("idAlmacen"))
                    Else
                        If Not ComprobarAlmacenMaterial(dtFilasSeleccionadas.Rows(i)("idAlmacen"), dtFilasSeleccionadas.Rows(i)("idMaterial")) Then
                            ' Reached when no destination row exists; the new row starts with the
                            ' moved quantity, so no separate update follows.
                            InsertarMaterialEnAlmacen(dtFilasSeleccionadas.Rows(i)("idMaterial"), dtFilasSeleccionadas.Rows(i)("idAlmacen"), dtFilasSeleccionadas.Rows(i)("Stock a Pasar"))
                        End If
                    End If

                    ' Without idAlmacen this lowers the source row by the moved quantity.
                    ActualizarMaterialesEnAlmacen(dtFilasSeleccionadas.Rows(i)("idMatAlmacen"), CDbl(dtFilasSeleccionadas.Rows(i)("Stock a Pasar")))
                End If

            Next

        Catch ex As Exception
            ' The loop stops at the first error that reaches here; this method does not undo the
            ' updates already run for earlier rows.
            MessageBox.Show(ex.Message, "EfectuarTraspasoAlmacen", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class
