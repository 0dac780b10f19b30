' Keeps the per-warehouse stock of materials in the MatAlmacen table up to date and manages the
' material–warehouse links behind it. The two line methods read a sale or purchase delivery line
' by id and ask GestionStock whether its material tracks stock. They then subtract or add the line
' quantity on the matching MatAlmacen row and set the line's IDTIPESTADOSTOCK to 1, the state that
' EstadoStockLinea later looks for. ActualizarStock applies a signed quantity without a line,
' while ComprobarAlmacenMaterial uses InsertarAlmacen and AlmacenPredeterminado to create a
' missing link and decide whether it becomes the default one. Every method catches its own
' exceptions and reports most of them in message boxes instead of passing them to the caller.
Imports DATConSQLServer
Imports System.Data.SqlClient
Public Class Almacen
    Private Conexion As New ConexionSQLSERVER
    Private generalComun As New NEGGeneral.General
    ''' <summary>
    ''' SQL text buffer shared by all methods; each method assigns it right before executing it, and
    ''' GestionStock overwrites it, so its value cannot be relied on after calling any other method
    ''' of the class.
    ''' </summary>
    Private CadenaSQL As String
    ''' <summary>
    ''' All queries, statements and id calculations in this class go through this object, always
    ''' with the AccesoSQL access type.
    ''' </summary>
    Private generalFichas As New General
    ''' <summary>
    ''' Subtracts a sale delivery line's quantity from its material's stock in the line's warehouse
    ''' and marks the line as applied. Nothing happens when the line id does not exist or the line
    ''' has no warehouse. A refusal is shown when the result would go negative in a warehouse that
    ''' forbids it, or when the material does not track stock. The state set at the end is not
    ''' checked here, so a second call for the same line subtracts again.
    ''' </summary>
    Public Sub ActualizarStockVentaLinea(ByVal pidAlbaranLin As Integer)
        Dim Cantidad As Double
        Dim StockTotal As Double
        Dim tablaActuStock2 As New DataTable
        Dim tablaActuStock As New DataTable
        ' Used as the catch variable of the inner Try block, which makes that block catch only
        ' SqlException; any other error from the updates falls through to the outer handler.
        Dim ex As SqlException
        Try
            'leer la línea del albarán
            CadenaSQL = " SELECT idAlVentaLin,idMaterial,Cantidad,         idAlmacen, DesLinea " & _
                        " FROM AlVentaLin " & _
                        " WHERE idAlVentaLin=" & pidAlbaranLin & " "
            ' Only row 0 of the result is used. An idMaterial that is DBNull cannot be converted
            ' for GestionStock and ends in the outer handler, while a DBNull idAlmacen turns into
            ' an empty string and the line is skipped with no message.
            tablaActuStock = generalFichas.EjecutarSelect(CadenaSQL, NEGGeneral.General.tipoAcceso.AccesoSQL)
            'recuperamos el stock del materiales gestio stock
            If tablaActuStock.Rows.Count > 0 Then
                'quiere gestion de stock
                If GestionStock(tablaActuStock.Rows(0).Item("idMaterial")) Then
                    'TIENE ALMACEN DE LA LINEA DE VENTA
                    If tablaActuStock.Rows(0).Item("idAlmacen").ToString <> "" Then
                        'obtenemos el stock del almacen
                        CadenaSQL = _
                        " SELECT idMatAlmacen,Stock, StockNegativo, StockSeguridad, NomAlmacen " & _
                        " FROM  MatAlmacen INNER JOIN" & _
                        "      Material ON MatAlmacen.idMaterial = Material.idMaterial INNER JOIN" & _
                        "       Almacen ON MatAlmacen.idAlmacen = Almacen.idAlmacen " & _
                        " WHERE (MatAlmacen.IDALMACEN=" & tablaActuStock.Rows(0).Item("IDALMACEN").ToString & _
                        " AND        MatAlmacen.IDMATERIAL=" & _
                        tablaActuStock.Rows(0).Item("IDMATERIAL").ToString & ")"
                        ' The join yields the MatAlmacen row for this warehouse and material with
                        ' its StockNegativo flag and the warehouse name. If no such row exists,
                        ' Rows(0) below throws and the outer handler shows the error, so no link
                        ' is created here. StockTotal is the current stock minus the line
                        ' quantity, and because And and Or do not short-circuit, the flag is read
                        ' even when the result is not negative. Example: Stock 5 and Cantidad 8
                        ' give -3, written only if StockNegativo is true; Cantidad 5 gives 0,
                        ' which is always written.
                        tablaActuStock2 = generalFichas.EjecutarSelect(CadenaSQL, NEGGeneral.General.tipoAcceso.AccesoSQL)
                        'obtener la cantidad del material almacen lin
                        Cantidad = tablaActuStock.Rows(0).Item("Cantidad")
                        'stock total
                        StockTotal = CDbl(tablaActuStock2.Rows(0).Item("Stock")) - Cantidad
                        'comprobamos que si el stock es negativo o mayor o igual a 0 acualizamos
                        If ((StockTotal < 0 And CBool(tablaActuStock2.Rows(0).Item("StockNegativo"))) Or StockTotal >= 0) Then
                            ' The invariant culture keeps the full value with a point and no
                            ' group separators in any culture. For example, 1234.567 is written
                            ' as 1234.567.
                            CadenaSQL = " UPDATE MATALMACEN " & _
                                        " SET STOCK=" & StockTotal.ToString(System.Globalization.CultureInfo.InvariantCulture) & _
                                        "  WHERE idMatAlmacen=" & CInt(tablaActuStock2.Rows(0).Item("idMatAlmacen")) & _
                                        ""
                            ' The stock is updated before the line is marked, and each runs as its
                            ' own statement; if the second fails, the new stock stays written
                            ' while the line keeps its previous state.
                            Try
                                generalFichas.EjecutarSQL(CadenaSQL, NEGGeneral.General.tipoAcceso.AccesoSQL)
                                CadenaSQL = " UPDATE ALVENTALIN " & _
                                              " SET IDTIPESTADOSTOCK=1 " & _
                                              " WHERE IDALVENTALIN=" & CInt(tablaActuStock.Rows(0).Item("idAlventaLin")) & _
                                              ""
                                generalFichas.EjecutarSQL(CadenaSQL, NEGGeneral.General.tipoAcceso.AccesoSQL)
                            Catch ex
                                MessageBox.Show(ex.Message, "ActualizarStock_ACTUALIZAR MATALMACEN", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            End Try

                        Else
                            ' Shown when the result would be negative and StockNegativo is false;
                            ' neither the stock nor the line state is changed.
                            MessageBox.Show("No se puede actualizar stock para el material: " & _
                                           tablaActuStock.Rows(0).Item("DesLinea").ToString & _
                                           "  y almacén: " & tablaActuStock2.Rows(0).Item("NomAlmacen").ToString & _
                                           ", porque no permite stock negativo", _
                                           "Actualizar Stock", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                    End If
                Else
                    ' Material ids -1 and 0 are skipped with no message. GestionStock also returns
                    ' False for a material id with no Material row, so such lines get this message
                    ' too.
                    If CInt(tablaActuStock.Rows(0).Item("idMaterial")) <> -1 _
                        And CInt(tablaActuStock.Rows(0).Item("idMaterial")) <> 0 Then
                        MessageBox.Show("No se puede actualizar stock para el material: " & _
                                                         tablaActuStock.Rows(0).Item("DesLinea").ToString & _
                                                         "  y almacén: " & tablaActuStock.Rows(0).Item("idAlmacen").ToString & _
                                                         ", porque no tiene Gestión de Stock", _
                                                            "Actualizar Stock", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If

                End If

            End If


        Catch exGeneral As Exception
            ' Catches everything the inner block does not, such as conversion errors or a missing
            ' row, shows it and returns normally.
            MessageBox.Show(exGeneral.Message, "ActualizarStockVentaLinea", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    ''' <summary>
    ''' Adds a purchase delivery line's quantity to its material's stock in the line's warehouse and
    ''' marks the line as applied. Unlike the sale path, there is no negative-stock check. A line
    ''' whose material is null or does not track stock is logged to the TMPErrorActuStock table
    ''' instead of being shown in a message box.
    ''' </summary>
    Public Sub ActualizarStockCompraLinea(ByVal pidAlbaranLin As Integer)
        Dim Cantidad As Double
        Dim StockTotal As Double
        Dim tablaActuStock2 As New DataTable
        Dim tablaActuStock As New DataTable
        Dim ex As SqlException
        Dim TablaError As DataTable
        Dim idMaterial As Integer
        Dim idTMPErrorActuStock As Integer
        Try
            'leer la línea del albarán
            CadenaSQL = " SELECT idAlCompraLin,idMaterial,Cantidad, " & _
                        "        idAlmacen, DesLinea " & _
                        " FROM AlCompraLin " & _
                        " WHERE idAlCompraLin=" & pidAlbaranLin & " "
            ' Further down, AndAlso keeps GestionStock from being called with a DBNull material,
            ' sending such lines to the logging branch; a DBNull idAlmacen still becomes an empty
            ' string, and the line is then skipped silently.
            tablaActuStock = generalFichas.EjecutarSelect(CadenaSQL, NEGGeneral.General.tipoAcceso.AccesoSQL)
            'recuperamos el stock del materiales gestio stock
            If tablaActuStock.Rows.Count > 0 Then
                'quiere gestion de stock
                If Not IsDBNull(tablaActuStock.Rows(0).Item("idMaterial")) AndAlso GestionStock(tablaActuStock.Rows(0).Item("idMaterial")) Then
                    'TIENE ALMACEN DE LA LINEA DE COMPRA
                    If tablaActuStock.Rows(0).Item("idAlmacen").ToString <> "" Then
                        'obtenemos el stock del almacen
                        CadenaSQL = _
                        " SELECT idMatAlmacen,Stock, StockNegativo, StockSeguridad, NomAlmacen " & _
                        " FROM  MatAlmacen INNER JOIN" & _
                        "      Material ON MatAlmacen.idMaterial = Material.idMaterial INNER JOIN" & _
                        "       Almacen ON MatAlmacen.idAlmacen = Almacen.idAlmacen " & _
                        " WHERE (MatAlmacen.IDALMACEN=" & tablaActuStock.Rows(0).Item("IDALMACEN").ToString & _
                        " AND        MatAlmacen.IDMATERIAL=" & _
                        tablaActuStock.Rows(0).Item("IDMATERIAL").ToString & ")"
                        ' Fails through the outer handler if no MatAlmacen row matches. The
                        ' quantity is added, so a negative Cantidad lowers the stock, even below
                        ' zero, without looking at StockNegativo.
                        tablaActuStock2 = generalFichas.EjecutarSelect(CadenaSQL, NEGGeneral.General.tipoAcceso.AccesoSQL)
                        'obtener la cantidad del material almacen lin
                        Cantidad = tablaActuStock.Rows(0).Item("Cantidad")
                        'stock total
                        StockTotal = CDbl(tablaActuStock2.Rows(0).Item("Stock")) + Cantidad
                        ' Example: Stock 4 plus Cantidad 6 writes 10, without
                        ' rounding.
                        CadenaSQL = " UPDATE MATALMACEN " & _
                                    " SET STOCK=" & StockTotal.ToString(System.Globalization.CultureInfo.InvariantCulture) & _
                                    "  WHERE idMatAlmacen=" & CInt(tablaActuStock2.Rows(0).Item("idMatAlmacen")) & _
                                    ""
                        ' Same order as the sale path: stock first, then IDTIPESTADOSTOCK=1 on the
                        ' AlCompraLin row, each as its own statement, with only SqlException
                        ' caught here.
                        Try
                            generalFichas.EjecutarSQL(CadenaSQL, NEGGeneral.General.tipoAcceso.AccesoSQL)
                            CadenaSQL = " UPDATE AlCompraLin " & _
                                          " SET IDTIPESTADOSTOCK=1 " & _
                                          " WHERE IDAlCompraLin=" & CInt(tablaActuStock.Rows(0).Item("idAlCompraLin")) & _
                                          ""
                            generalFichas.EjecutarSQL(CadenaSQL, NEGGeneral.General.tipoAcceso.AccesoSQL)
                        Catch ex
                            MessageBox.Show(ex.Message, "ActualizarStock_ACTUALIZAR MATALMACEN", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End Try
                    End If
                Else
                    ' Reached when the material is null, has no Material row or does not track
                    ' stock; the problem is recorded in a table rather than shown, so the caller
                    ' sees no message.
                    TablaError = New DataTable
                    ' Looks the log table up by name in SysObjects so that it is created only when
                    ' it is not there yet.
                    TablaError = generalFichas.EjecutarSelect("SELECT * FROM SysObjects" & _
                                                           " WHERE name='TMPErrorActuStock'", _
                                             NEGGeneral.General.tipoAcceso.AccesoSQL)

                    If TablaError.Rows.Count < 1 Then
                        ' Four nullable columns and no key; the positional insert below relies on
                        ' this column order.
                        generalFichas.EjecutarSQL("CREATE TABLE [dbo].[TMPErrorActuStock] ( " & _
                                        vbTab & "[idTMPErrorActuStock] [int] NULL , " & _
                                        vbTab & "[idMaterial] [int] NULL , " & _
                                        vbTab & "[desMaterial] [nvarchar] (400) NULL , " & _
                                        vbTab & "[desError] [nvarchar] (400) NULL " & _
                                        ") ON [PRIMARY] ", NEGGeneral.General.tipoAcceso.AccesoSQL)
                    End If

                    ' The new log row's id comes from CalcularIdMaximo on the log table, computed
                    ' before the insert.
                    idTMPErrorActuStock = generalFichas.CalcularIdMaximo("TMPErrorActuStock", NEGGeneral.General.tipoAcceso.AccesoSQL)

                    ' A null material is stored as -1 so that an integer can be concatenated into
                    ' the statement.
                    If Not IsDBNull(tablaActuStock.Rows(0).Item("idMaterial")) Then
                        idMaterial = tablaActuStock.Rows(0).Item("idMaterial")
                    Else
                        idMaterial = -1
                    End If

                    ' Positional insert matching the created columns: id, material, line
                    ' description, fixed error text. Apostrophes in DesLinea are doubled so the
                    ' text stays inside its literal; for example, 2' pipe is sent as '2'' pipe'.
                    generalFichas.EjecutarSQL("INSERT INTO TMPErrorActuStock" & _
                                            " VALUES(" & _
                                            idTMPErrorActuStock & ", " & _
                                            idMaterial & ", " & _
                                            "'" & tablaActuStock.Rows(0).Item("DesLinea").ToString.Replace("'", "''") & "', " & _
                                            "'" & "No se puede actualizar stock, porque no tiene Gestión de Stock" & "')", _
                                            NEGGeneral.General.tipoAcceso.AccesoSQL)

                End If
            End If


        Catch exGeneral As Exception
            ' Catches any remaining error and only shows it.
            MessageBox.Show(exGeneral.Message, "ActualizarStockCompraLinea", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Adds a signed quantity to a material's stock in a warehouse without going through a delivery
    ''' line, so no line state is changed. A negative pCantidad removes stock and is subject to the
    ''' same StockNegativo rule as sales; pDescMaterial is used only in the messages.
    ''' </summary>
    Public Sub ActualizarStock(ByVal pidMaterial As Integer, _
                               ByVal pDescMaterial As String, _
                               ByVal pidAlmacen As Integer, _
                               ByVal pCantidad As Double)
        Dim Cantidad As Double
        Dim StockTotal As Double
        Dim tablaActuStock As New DataTable
        Dim ex As SqlException
        Try
            'recuperamos el stock del materiales gestio stock
            If GestionStock(pidMaterial) Then
                If pidAlmacen.ToString <> "" Then
                    'obtenemos el stock del almacen
                    CadenaSQL = _
                    " SELECT idMatAlmacen,Stock, StockNegativo, StockSeguridad, NomAlmacen " & _
                    " FROM  MatAlmacen INNER JOIN" & _
                    "      Material ON MatAlmacen.idMaterial = Material.idMaterial INNER JOIN" & _
                    "       Almacen ON MatAlmacen.idAlmacen = Almacen.idAlmacen " & _
                    " WHERE (MatAlmacen.IDALMACEN=" & pidAlmacen.ToString & _
                    " AND        MatAlmacen.IDMATERIAL=" & _
                    pidMaterial.ToString & ")"
                    ' As in the line methods, a missing MatAlmacen row makes Rows(0) throw and
                    ' ends in the outer handler.
                    tablaActuStock = generalFichas.EjecutarSelect(CadenaSQL, NEGGeneral.General.tipoAcceso.AccesoSQL)
                    'obtener la cantidad del material almacen lin
                    Cantidad = pCantidad
                    'stock total
                    StockTotal = CDbl(tablaActuStock.Rows(0).Item("Stock")) + Cantidad
                    'comprobamos que si el stock es negativo o mayor o igual a 0 acualizamos
                    If ((StockTotal < 0 And CBool(tablaActuStock.Rows(0).Item("StockNegativo"))) Or StockTotal >= 0) Then
                        ' Reached when the new total is not negative, or is negative and
                        ' StockNegativo is true. Example: Stock 2 with pCantidad -3 gives -1,
                        ' written only when StockNegativo is true; pCantidad 4 gives 6, which is
                        ' always written.
                        CadenaSQL = " UPDATE MATALMACEN " & _
                                    " SET STOCK=" & StockTotal.ToString(System.Globalization.CultureInfo.InvariantCulture) & _
                                    "  WHERE idMatAlmacen=" & CInt(tablaActuStock.Rows(0).Item("idMatAlmacen")) & _
                                    ""
                        Try
                            generalFichas.EjecutarSQL(CadenaSQL, NEGGeneral.General.tipoAcceso.AccesoSQL)
                        Catch ex
                            MessageBox.Show(ex.Message, "ActualizarStock_ACTUALIZAR MATALMACEN", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End Try

                    Else
                        MessageBox.Show("No se puede actualizar stock para el material: " & _
                                       pDescMaterial & _
                                       "  y almacén: " & tablaActuStock.Rows(0).Item("NomAlmacen").ToString & _
                                       ", porque no permite stock negativo", _
                                       "Atualizar Stock", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                End If
            Else
                ' Also shown when pidMaterial has no Material row, since GestionStock then returns
                ' False.
                MessageBox.Show("No se puede actualizar stock para el material: " & _
                                       pDescMaterial & _
                                       "  y almacén: " & pidAlmacen.ToString & _
                                       ", porque no tiene Gestión de Stock", _
                                       "Atualizar Stock", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch exGeneral As Exception
            MessageBox.Show(exGeneral.Message, "ActualizarStock", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the MatAlmacen rows of a material flagged Predeterminado = 1, with the warehouse id
    ''' and name and the stock settings. The left join keeps a row even without a matching Almacen
    ''' row, with null warehouse columns in that case. Zero, one or several rows may come back, and
    ''' InsertarAlmacen decides by the count.
    ''' </summary>
    Public Function AlmacenPredeterminado(ByVal idMaterial As Integer) As DataTable
        Dim tablaAlmacen As New DataTable
        Dim ex As Exception
        Try
            tablaAlmacen = generalFichas.EjecutarSelect(" SELECT Almacen.idAlmacen, " & _
                                       "       Almacen.NomAlmacen, " & _
                                       "        MatAlmacen.StockSeguridad, " & _
                                       "        MatAlmacen.LoteMin, " & _
                                       "        MatAlmacen.StockNegativo, " & _
                                       "        MatAlmacen.Stock " & _
                                       " FROM MatAlmacen LEFT OUTER JOIN " & _
                                       "      Almacen ON MatAlmacen.idAlmacen = Almacen.idAlmacen " & _
                                       " WHERE (MatAlmacen.idMaterial = " & idMaterial & ") " & _
                                       "       AND (MatAlmacen.Predeterminado = 1)", _
                                       NEGGeneral.General.tipoAcceso.AccesoSQL)
            Return tablaAlmacen
        Catch ex
            ' Any error returns the table as it stood, which is the empty table created above if
            ' the select itself failed; no message is shown.
            Return tablaAlmacen
        End Try
    End Function
    ''' <summary>
    ''' Ensures a MatAlmacen link exists for the warehouse and material. Returns the new
    ''' idMatAlmacen when the link had to be created, -1 when it already existed, and 0 after an
    ''' error, which is shown in a message box; pStockNegativo applies only to a newly created link.
    ''' </summary>
    Public Function ComprobarAlmacenMaterial(ByVal pidAlmacen As Integer, _
                                             ByVal pidMaterial As Integer, _
                                             ByVal pStockNegativo As Boolean) As Integer
        Dim tablaMatAlmacen As New DataTable
        Dim ex As Exception
        Try
            tablaMatAlmacen = generalFichas.EjecutarSelect(" SELECT idMatAlmacen " & _
                                           " FROM MatAlmacen " & _
                                           " WHERE (idAlmacen = " & pidAlmacen & _
                                           " AND idMaterial=" & pidMaterial & ")", _
                                           NEGGeneral.General.tipoAcceso.AccesoSQL)
            ' An existing link is left untouched, whatever its StockNegativo value.
            If tablaMatAlmacen.Rows.Count = 0 Then
                Return InsertarAlmacen(pidAlmacen, pidMaterial, pStockNegativo)
            Else
                Return -1
            End If
        Catch ex
            MessageBox.Show(ex.Message, "ComprobarAlmacenMaterial", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

    ''' <summary>
    ''' Inserts a new MatAlmacen row and returns its id, or 0 after an error shown in a message box.
    ''' </summary>
    Private Function InsertarAlmacen(ByVal idAlmacen As Integer, _
                                     ByVal idMaterial As Integer, _
                                     ByVal pStockNegativo As Boolean) As Integer
        Dim tablaMatAlmacen As New DataTable
        Dim esPredeterminado As Integer
        Dim ex As Exception
        Dim idMatAlmacen As Integer
        Try
            tablaMatAlmacen = AlmacenPredeterminado(idMaterial)
            ' The new link becomes the default unless exactly one default already exists. Example:
            ' no default rows gives 1, one default row gives 0, and two default rows give 1 as
            ' well.
            If tablaMatAlmacen.Rows.Count = 1 Then
                esPredeterminado = 0
            Else
                esPredeterminado = 1
            End If
            ' The id is computed by CalcularIdMaximo before the insert and is the value returned.
            idMatAlmacen = generalFichas.CalcularIdMaximo("MATALMACEN", _
                                                      NEGGeneral.General.tipoAcceso.AccesoSQL)

            ' The eleven values are positional, so they follow MATALMACEN's column order: id,
            ' material, warehouse, two zeros, the default flag, two zeros, the negative-stock flag
            ' and two zeros. pStockNegativo * 1 converts the Boolean numerically, and VB turns
            ' True into -1, so True is sent as -1 and False as 0.
            generalFichas.EjecutarSQL(" INSERT INTO MATALMACEN " & _
                                 " VALUES (  " & _
                                 idMatAlmacen & ", " & idMaterial & ", " & _
                                 idAlmacen & ", " & _
                                 " 0," & _
                                 " 0,  " & esPredeterminado & ", " & _
                                 " 0,  " & _
                                 " 0,  " & pStockNegativo * 1 & ", " & _
                                " 0,  " & _
                                " 0 )", _
                                NEGGeneral.General.tipoAcceso.AccesoSQL)
            ' devolver el valor que les acabamos de insertar
            Return idMatAlmacen
        Catch ex
            ' After the message nothing is returned explicitly, so the caller receives 0.
            MessageBox.Show(ex.Message, "InsertarAlmacen", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function
    ''' <summary>
    ''' Reads the material's GestionStock column and returns it as a Boolean. Returns False when the
    ''' material id has no row and after an error, which is shown in a message box; a DBNull value
    ''' fails CBool and ends there too. Overwrites the shared CadenaSQL.
    ''' </summary>
    Public Function GestionStock(ByVal pidMaterial As Integer) As Boolean
        Dim tabla As New DataTable
        Dim ex As Exception
        Try
            CadenaSQL = "SELECT GestionStock FROM MATERIAL " & _
                        "WHERE idMaterial=" & pidMaterial & " "
            tabla = generalFichas.EjecutarSelect(CadenaSQL, NEGGeneral.General.tipoAcceso.AccesoSQL)
            If tabla.Rows.Count > 0 Then
                Return CBool(tabla.Rows(0).Item(0))
            End If
        Catch ex
            MessageBox.Show(ex.Message, "GestionStock", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function
    ''' <summary>
    ''' Tells whether a delivery line has already been applied to stock, meaning its
    ''' idTipEstadoStock is 1 as set by the line methods. tabla names the line table, and the id
    ''' column is built as id plus that name. Example: tabla AlCompraLin with id 7 queries
    ''' [AlCompraLin] where [idAlCompraLin] = 7. Returns False when no row matches and after an
    ''' error.
    ''' </summary>
    Public Function EstadoStockLinea(ByVal pidAlbaranLinea As Integer, ByVal tabla As String) As Boolean
        Dim tablaAlLin As New DataTable
        Dim ex As Exception
        Dim tablaSegura As String
        Try
            ' Doubling ] keeps the name inside its bracketed identifier; for example, a]b becomes
            ' [a]]b].
            tablaSegura = Replace(tabla, "]", "]]")
            tablaAlLin = generalFichas.EjecutarSelect(" SELECT idTipEstadoStock " & _
                                                  " FROM [" & tablaSegura & "] " & _
                                                  " WHERE ([id" & tablaSegura & "] = " & pidAlbaranLinea & _
                                                  " AND idtipEstadoStock=1)", _
                                                  NEGGeneral.General.tipoAcceso.AccesoSQL)
            If tablaAlLin.Rows.Count > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex
            MessageBox.Show(ex.Message, "EstadoStockLinea", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function
End Class
