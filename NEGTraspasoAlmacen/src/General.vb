Imports System.Windows.Forms

''' <summary>
''' Moves material stock between the origin and destination databases given to the constructor, and
''' fills combos and tables with query results. Each remote call builds a new NEGFichas.Remoto for
''' the side it needs, while NGSQL is used for the default connection.
''' </summary>
Public Class General

#Region "Variables"

    ''' <summary>
    ''' Picks which stored connection a method opens. The Select Case blocks that read it have no
    ''' Case Else, so any other value leaves NGRemoto as it was.
    ''' </summary>
    Public Enum Conexion
        Origen
        Destino
    End Enum
    
    ''' <summary>
    ''' Sets how EfectuarTraspasoDeOrigenADestino lowers origin stock. UnaDireccion subtracts
    ''' through NGSQL, and DosDireccion subtracts through a Remoto built for the origin.
    ''' </summary>
    Public Enum TipTraspaso
        UnaDireccion
        DosDireccion
    End Enum

    ''' <summary>
    ''' Serves every query that is not aimed at a stored IP, including the origin subtraction for
    ''' UnaDireccion.
    ''' </summary>
    Dim NGSQL As New NEGGeneralAdvGrid.SQL
    Dim NGFicha As New NEGFichas.General
    ''' <summary>
    ''' Shared by all remote methods and replaced before each use. A method that calls another
    ''' remote method has to build it again afterwards, because the callee may leave it pointing at
    ''' the other side.
    ''' </summary>
    Dim NGRemoto As NEGFichas.Remoto

    ''' <summary>
    ''' IP, BBDD and BBDS are always passed to NEGFichas.Remoto in that order, once for the origin
    ''' and once for the destination.
    ''' </summary>
    Dim IPEquipoOrigen As String
    Dim BBDDOrigen As String
    Dim BBDSOrigen As String

    Dim IPEquipoDestino As String
    Dim BBDDDestino As String
    Dim BBDSDestino As String

    ''' <summary>
    ''' Methods with a parameter of the same name hide this field inside their bodies.
    ''' </summary>
    Dim tipConexion As Integer


#End Region

#Region "Metodos"

    ''' <summary>
    ''' Only stores the six values. No connection is opened until a method builds a Remoto from
    ''' them.
    ''' </summary>
    Public Sub New(ByVal pIPEquipoOrigen As String, ByVal pBBDDOrigen As String, ByVal pBBDSOrigen As String, ByVal pIPEquipoDestino As String, ByVal pBBDDDestino As String, ByVal pBBDSDestino As String)

        IPEquipoOrigen = pIPEquipoOrigen
        BBDDOrigen = pBBDDOrigen
        BBDSOrigen = pBBDSOrigen

        IPEquipoDestino = pIPEquipoDestino
        BBDDDestino = pBBDDDestino
        BBDSDestino = pBBDSDestino

    End Sub

    ''' <summary>
    ''' Leaves the origin and destination fields unset. That suits CargarCombo and
    ''' DevolverDatosTabla, which use only NGSQL.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' ValueMember and DisplayMember are set before DataSource, so the binding takes both columns
    ''' from the query result. A failed query is shown in a message and not rethrown.
    ''' </summary>
    Public Sub CargarCombo(ByVal pValueMenber As String, ByVal pDisplayMenber As String, ByVal pConsultaSQL As String, ByVal pNameCMB As ComboBox)
        Try
            pNameCMB.ValueMember = pValueMenber
            pNameCMB.DisplayMember = pDisplayMenber
            pNameCMB.DataSource = NGSQL.EjecutarSelect(pConsultaSQL, NEGGeneralAdvGrid.Grid.tipoAcceso.SQLServer)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarCombo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Opens its own Remoto from the arguments instead of the stored fields. On any error it
    ''' returns the table it has so far, which is empty if the select failed. The caller cannot tell
    ''' an error from a table with no rows.
    ''' </summary>
    Public Function DevolverDatosTablaEquipoRemoto(ByVal pIPEquipo As String, ByVal pBBDD As String, ByVal pBBDS As String, ByVal pNomTabla As String, ByVal pConClausulaWhere As Boolean, ByVal pNomTablaWhere As String, ByVal pidTabla As Integer) As DataTable
        Dim dtTablaMaterial As New DataTable                                                    'Creamos una tabla
        Try
            NGRemoto = New NEGFichas.Remoto(pIPEquipo, pBBDD, pBBDS)

            Select Case pConClausulaWhere                                                       'Si se trata de recuperar los datos de un registro , con la clausula
                Case False
                    dtTablaMaterial = NGRemoto.EjecutarSelect(" SELECT *  FROM " & pNomTabla & " ", NEGGeneral.General.tipoAcceso.SQLServer)
                Case True
                    ' The key column is "ID" plus pNomTablaWhere. For example, "MATERIAL" with 7
                    ' builds WHERE (IDMATERIAL = 7), so the table must have a column named that
                    ' way.
                    dtTablaMaterial = NGRemoto.EjecutarSelect(" SELECT *  FROM " & pNomTabla & "  WHERE (ID" & pNomTablaWhere & " = " & pidTabla & " )", NEGGeneral.General.tipoAcceso.SQLServer)
            End Select
            Return dtTablaMaterial
        Catch ex As Exception
            Return dtTablaMaterial
        End Try
    End Function

    ''' <summary>
    ''' Does the same as DevolverDatosTablaEquipoRemoto but through NGSQL. The optional arguments
    ''' default to a full select of the table.
    ''' </summary>
    Public Function DevolverDatosTabla(ByVal pNomTabla As String, Optional ByVal pConClausulaWhere As Boolean = False, Optional ByVal pNomTablaWhere As String = "", Optional ByVal pidTabla As Integer = 0) As DataTable
        Dim dtTablaMaterial As New DataTable                                                    'Creamos una tabla
        Try
            Select Case pConClausulaWhere                                                       'Si se trata de recuperar los datos de un registro , con la clausula
                Case False
                    dtTablaMaterial = NGSQL.EjecutarSelect(" SELECT *  FROM " & pNomTabla & " ", NEGGeneralAdvGrid.Grid.tipoAcceso.SQLServer)
                Case True
                    dtTablaMaterial = NGSQL.EjecutarSelect(" SELECT *  FROM " & pNomTabla & "  WHERE (ID" & pNomTablaWhere & " = " & pidTabla & " )", NEGGeneralAdvGrid.Grid.tipoAcceso.SQLServer)
            End Select
            Return dtTablaMaterial
        Catch ex As Exception
            Return dtTablaMaterial
        End Try
    End Function

    ''' <summary>
    ''' The success message shows only after the select has returned and been bound. Any failure
    ''' shows the error first and then the failure notice.
    ''' </summary>
    Public Sub CargarAlmacenesConexionRemota(ByVal tipConexion As Conexion, ByVal pcmbCombo As ComboBox)
        Try
            Select Case tipConexion
                Case General.Conexion.Origen
                    NGRemoto = New NEGFichas.Remoto(IPEquipoOrigen, BBDDOrigen, BBDSOrigen)
                Case General.Conexion.Destino
                    NGRemoto = New NEGFichas.Remoto(IPEquipoDestino, BBDDDestino, BBDSDestino)
            End Select

            pcmbCombo.ValueMember = "IDALMACEN"
            pcmbCombo.DisplayMember = "NOMALMACEN"
            pcmbCombo.DataSource = NGRemoto.EjecutarSelect("SELECT * FROM ALMACEN  WHERE (ACTIVO=1)", NEGGeneral.General.tipoAcceso.SQLServer)
            MessageBox.Show("Conexión con Tienda,Satisfactoria", "Conexión", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarAlmacenesConexionRemota", MessageBoxButtons.OK, MessageBoxIcon.Information)
            MessageBox.Show("Conexión con Tienda,No Satisfactoria", "Conexión", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when at least one MATALMACEN row links the store and the material. When there
    ''' is none, the function ends without a Return and so gives False. Errors are rethrown to the
    ''' caller.
    ''' </summary>
    Public Function ComprobarAlmacenMaterial(ByVal tipConexion As Conexion, ByVal pidAlmacen As Integer, ByVal pidMaterial As Integer) As Boolean
        Dim TablaComproabaAlmacen As New DataTable
        Try
            Select Case tipConexion
                Case General.Conexion.Origen
                    NGRemoto = New NEGFichas.Remoto(IPEquipoOrigen, BBDDOrigen, BBDSOrigen)
                Case General.Conexion.Destino
                    NGRemoto = New NEGFichas.Remoto(IPEquipoDestino, BBDDDestino, BBDSDestino)
            End Select
            TablaComproabaAlmacen = NGRemoto.EjecutarSelect(" SELECT MATALMACEN.IDMATALMACEN  FROM MATALMACEN   WHERE (MATALMACEN.IDALMACEN = " & pidAlmacen & " ) AND" & _
                                                            "        (MATALMACEN.IDMATERIAL = " & pidMaterial & ")", NEGGeneral.General.tipoAcceso.SQLServer)
            If TablaComproabaAlmacen.Rows.Count > 0 Then
                Return True
            End If
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Each selected row needs the columns idMaterial, Stock Disponible, Stock a Pasar, idAlmacen
    ''' and idMatAlmacen. An exception in any row stops the loop after a message. Rows already
    ''' processed keep their changes, because nothing groups the updates.
    ''' </summary>
    Public Sub EfectuarTraspasoDeOrigenADestino(ByVal dtFilasSeleccionadas As DataTable, ByVal pTipTraspaso As TipTraspaso)
        Try
            Dim pStockOrigenActualizado As Double

            For vcont = 0 To dtFilasSeleccionadas.Rows.Count - 1

                ' Reset for each row so a value from the previous row does not carry over when
                ' Stock Disponible is null.
                pStockOrigenActualizado = 0

                '---> Compruabmos en el Destino si existe el Material en todos los casos si el almacen es 1 o más 
                '     añadimos el Material por si no estubiera para que pueda ser su posterior localizacion de Stock
                ConfirmarExistenciaMaterial(dtFilasSeleccionadas.Rows(vcont).Item("idMaterial"))

                '---> Comprabamos que la columna del Stock Disponible que solo muestra Stock cuando se le pasa un almacen 
                '     no este Vacio. El Stock del Origen no se pisa con este calculo: se le resta el Stock a Pasar
                '     sobre el Stock que tenga en ese momento
                If dtFilasSeleccionadas.Rows(vcont).Item("Stock Disponible") IsNot DBNull.Value Then
                    ' Example: Stock Disponible 12 and Stock a Pasar 5 give 7. The value is
                    ' computed here, but the database changes below come from Stock a Pasar alone.
                    pStockOrigenActualizado = CDbl(dtFilasSeleccionadas.Rows(vcont).Item("Stock Disponible")) - CDbl(dtFilasSeleccionadas.Rows(vcont).Item("Stock a Pasar"))
                End If

                '---> Si esta informada la columna de almacen con un almacen destino significa que tenemos que comproabar
                '     que este el material en el almacen destino si existe dicho material en el almacen del Destino tendremos
                '     que actualizar solo su Stock si el Material no esta localizado en ese almacen entonces habra que añadirlo
                '     con un stock para poder localizarlo posteriormente, una vez solventados estos problemas se procede 
                '     a modificar el Stock del Origen.

                If dtFilasSeleccionadas.Rows(vcont).Item("idAlmacen").ToString <> "" Then

                    '---->Comrobar la exitencia del Material en el Almacen destino.
                    Dim pComprobarMaterialenAlmacen As Boolean = ComprobarAlmacenMaterial(Conexion.Destino, dtFilasSeleccionadas.Rows(vcont).Item("idAlmacen"), dtFilasSeleccionadas.Rows(vcont).Item("idMaterial"))

                    '----> En el Caso de que exista el Material en el Almacen solo hay que actualizar su Stock en la tabla
                    If pComprobarMaterialenAlmacen = True Then
                        ' The first IDMATALMACEN found is updated. Passing the destination
                        ' idAlmacen makes ActualizarMaterialEnAlmacen add, because its add branch
                        ' runs only for values above 0. For example, destination stock 10 plus
                        ' Stock a Pasar 5 becomes 15.
                        ActualizarMaterialEnAlmacen(CInt(DevolverIdMaterial(Conexion.Destino, dtFilasSeleccionadas.Rows(vcont).Item("idAlmacen"), dtFilasSeleccionadas.Rows(vcont).Item("idMaterial")).Rows(0).Item(0)), _
                                                    dtFilasSeleccionadas.Rows(vcont).Item("Stock a Pasar"), Conexion.Destino, dtFilasSeleccionadas.Rows(vcont).Item("idAlmacen"))
                    ElseIf ComprobarAlmacenMaterial(Conexion.Destino, dtFilasSeleccionadas.Rows(vcont).Item("idAlmacen"), dtFilasSeleccionadas.Rows(vcont).Item("idMaterial")) = False Then

                        '---->En el Caso de que no Exista el Material en el Almacen hay que añadirlo y Caso de la No Modificacion del Stock en el Origen
                        InsertarMaterialEnAlmacen(dtFilasSeleccionadas.Rows(vcont).Item("idMaterial"), dtFilasSeleccionadas.Rows(vcont).Item("idAlmacen"), dtFilasSeleccionadas.Rows(vcont).Item("Stock a Pasar"))
                    End If

                    ' Runs whether the destination row was updated or inserted. The origin row
                    ' given by idMatAlmacen loses Stock a Pasar either way; only the connection
                    ' used differs.
                    Select Case pTipTraspaso
                        Case General.TipTraspaso.UnaDireccion
                            '---> Modificamos el Stock que ha sido traspasado al almacen en el Destino 
                            ActualizarMaterialEnAlmacen(dtFilasSeleccionadas.Rows(vcont).Item("idMatAlmacen"), CDbl(dtFilasSeleccionadas.Rows(vcont).Item("Stock a Pasar")), Conexion.Origen, -1)
                        ' Passing 0 selects the subtract branch on the Remoto built for the origin
                        ' IP.
                        Case General.TipTraspaso.DosDireccion
                            ActualizarMaterialEnAlmacen(dtFilasSeleccionadas.Rows(vcont).Item("idMatAlmacen"), CDbl(dtFilasSeleccionadas.Rows(vcont).Item("Stock a Pasar")), Conexion.Origen, 0)
                    End Select

                End If

            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EfectuarTraspasoDeOrigenADestino", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Returns only active stores (ACTIVO = 1) with their id and name. On error it returns an empty
    ''' table instead of throwing.
    ''' </summary>
    Public Function DevolverAlmacenConexion(ByVal tipConexion As Conexion) As DataTable
        Dim dtDevolverAlmacen As New DataTable
        Try
            Select Case tipConexion
                Case General.Conexion.Origen
                    NGRemoto = New NEGFichas.Remoto(IPEquipoOrigen, BBDDOrigen, BBDSOrigen)
                Case General.Conexion.Destino
                    NGRemoto = New NEGFichas.Remoto(IPEquipoDestino, BBDDDestino, BBDSDestino)
            End Select
            dtDevolverAlmacen = NGRemoto.EjecutarSelect(" SELECT idAlmacen,NomAlmacen  FROM ALMACEN  WHERE (ACTIVO = 1)", NEGGeneral.General.tipoAcceso.SQLServer)
            Return dtDevolverAlmacen
        Catch ex As Exception
            Return dtDevolverAlmacen
        End Try
    End Function

#Region "Funciones Auxiliares"

    ''' <summary>
    ''' Always writes to the destination. The new row gets the id from CalcularIdMaximo, seven zero
    ''' columns, and the stock last. Errors are shown and then rethrown, so
    ''' EfectuarTraspasoDeOrigenADestino stops the loop.
    ''' </summary>
    Private Sub InsertarMaterialEnAlmacen(ByVal pidMaterial As Integer, ByVal pidAlmacen As Integer, ByVal pStock As Double)

        Try
            Dim pIdMatAlmacen As Integer
            NGRemoto = New NEGFichas.Remoto(IPEquipoDestino, BBDDDestino, BBDSDestino)
            pIdMatAlmacen = NGRemoto.CalcularIdMaximo("MatAlmacen", NEGGeneral.General.tipoAcceso.SQLServer)
            ' Replace turns a comma decimal into a point for SQL. For example, 2,5 under a Spanish
            ' culture is sent as 2.5.
            NGRemoto.EjecutarSQL(" INSERT INTO MatAlmacen  VALUES( " & pIdMatAlmacen & ", " & pidMaterial & ", " & pidAlmacen & ",   0,0,0,0,0,0,0, " & Replace(pStock.ToString, ",", ".") & ")", NEGGeneral.General.tipoAcceso.SQLServer)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "InsertarMaterialEnAlmacen", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Throw
        End Try

    End Sub

    '---> El Caso de Actualizar el Stock tenemos que tener en cuenta que se puede hacer en Origen y tambien en Destino
    '     y teniendo como destino tambien otro almacen.

    '     El Caso de idAlmacen = 0 es que no hay nungun almacen
    '     El Caso de idAlmaen > 0 indica el idAlmacen 
    '     El Caso de idAlmacen <0 indica un almacen Origen que solo se esta actualizando

    Private Sub ActualizarMaterialEnAlmacen(ByVal pidMatAlmacen As Integer, ByVal pStockActualizado As Double, ByVal tipConexion As Conexion, Optional ByVal idAlmacen As Integer = 0)
        Try
            Select Case tipConexion
                Case General.Conexion.Origen
                    NGRemoto = New NEGFichas.Remoto(IPEquipoOrigen, BBDDOrigen, BBDSOrigen)
                Case General.Conexion.Destino
                    NGRemoto = New NEGFichas.Remoto(IPEquipoDestino, BBDDDestino, BBDSDestino)
            End Select

            ' Zero subtracts on the chosen connection, values above 0 add on it, and -1 subtracts
            ' through NGSQL. Other negative values such as -2 match no branch, so nothing is
            ' updated.
            If idAlmacen = 0 Then
                '--->se procede a actualizar el Stock del Material
                NGRemoto.EjecutarSQL(" UPDATE    MatAlmacen  SET        Stock = Stock - " & Replace(pStockActualizado.ToString, ",", ".") & "  WHERE        (IDMATALMACEN =" & pidMatAlmacen & " )", NEGGeneral.General.tipoAcceso.SQLServer)
            ElseIf idAlmacen > 0 Then
                NGRemoto.EjecutarSQL(" UPDATE    MatAlmacen SET        Stock = Stock + " & Replace(pStockActualizado.ToString, ",", ".") & "  WHERE        (IDMATALMACEN =" & pidMatAlmacen & " )", NEGGeneral.General.tipoAcceso.SQLServer)
            ElseIf idAlmacen = -1 Then
                ' This branch ignores the Remoto built above and runs on the NGSQL connection.
                NGSQL.EjecutarSQL(" UPDATE MatAlmacen  SET        Stock = Stock - " & Replace(pStockActualizado.ToString, ",", ".") & "  WHERE (IDMATALMACEN =" & pidMatAlmacen & " )", NEGGeneralAdvGrid.Grid.tipoAcceso.SQLServer)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ActualizarMaterialEnAlmacen", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Returns the table instead of a single id, so callers read Rows(0).Item(0). An error gives an
    ''' empty table, and that read then throws in the caller.
    ''' </summary>
    Private Function DevolverIdMaterial(ByVal tipConexion As Conexion, ByVal pidAlmacen As Integer, ByVal pidMaterial As Integer) As DataTable
        Dim dtIdMaterial As New DataTable
        Try
            Select Case tipConexion
                Case General.Conexion.Origen
                    NGRemoto = New NEGFichas.Remoto(IPEquipoOrigen, BBDDOrigen, BBDSOrigen)
                Case General.Conexion.Destino
                    NGRemoto = New NEGFichas.Remoto(IPEquipoDestino, BBDDDestino, BBDSDestino)
            End Select

            dtIdMaterial = NGRemoto.EjecutarSelect(" SELECT MATALMACEN.IDMATALMACEN  FROM MATALMACEN   WHERE (MATALMACEN.IDALMACEN = " & pidAlmacen & ") AND" & _
                                                    "        (MATALMACEN.IDMATERIAL = " & pidMaterial & ")", NEGGeneral.General.tipoAcceso.SQLServer)
            Return dtIdMaterial
        Catch ex As Exception
            Return dtIdMaterial
        End Try
    End Function

    ''' <summary>
    ''' Makes sure the destination has a MATERIAL row for the id before any stock is placed there.
    ''' When it has to create one, it also copies the origin's MatAnexo data. Errors are shown and
    ''' not rethrown, so the transfer goes on with that row.
    ''' </summary>
    Private Sub ConfirmarExistenciaMaterial(ByVal pidMaterialaTraspasar As Integer)
        Dim dtMaterial As New DataTable
        Dim dtMaterialaTraspasar As New DataTable
        ' Starts as False, so a destination with no materials at all leads to the insert.
        Dim pComprobarMaterial As Boolean
        Try
            NGRemoto = New NEGFichas.Remoto(IPEquipoDestino, BBDDDestino, BBDSDestino)
            dtMaterial = NGRemoto.EjecutarSelect(" SELECT IDMATERIAL  FROM MATERIAL ", NEGGeneral.General.tipoAcceso.SQLServer)
            ' Scans every destination material id in memory and stops at the first match. A stale
            ' False from an earlier id is overwritten when a later id matches.
            For vcont = 0 To dtMaterial.Rows.Count - 1
                If dtMaterial.Rows.Count > 0 Then
                    If CDbl(dtMaterial.Rows(vcont).Item("IDMATERIAL")) = pidMaterialaTraspasar Then
                        pComprobarMaterial = True
                        Exit For
                    Else
                        pComprobarMaterial = False
                    End If
                End If
            Next
            If pComprobarMaterial = False Then                                                                                           'En el caso de que no exista el material lo añadimos al Destino
                ' This call replaces NGRemoto with an origin connection, which is why the
                ' destination Remoto is built again on the next line.
                dtMaterialaTraspasar = DevolverDatosTablaEquipoRemoto(IPEquipoOrigen, BBDDOrigen, BBDSOrigen, "MATERIAL", True, "MATERIAL", pidMaterialaTraspasar)    'Recuperamos la informacion de la tabla de  MATERIAL
                NGRemoto = New NEGFichas.Remoto(IPEquipoDestino, BBDDDestino, BBDSDestino)
                For vcont = 0 To dtMaterialaTraspasar.Rows.Count - 1                                                           'Recorremos el Loop para sacar los datos 
                    ' The copied material keeps its origin id and gets today's date and five zero
                    ' columns. Quotes in text fields are doubled so they stay inside the SQL
                    ' literals.
                    NGRemoto.EjecutarSQL("INSERT INTO MATERIAL VALUES (  " & dtMaterialaTraspasar.Rows(0).Item("idMaterial").ToString & "," & _
                                          "'" & Replace(dtMaterialaTraspasar.Rows(0).Item("Descripcion").ToString, "'", "''") & "'" & "," & _
                                          "'" & Replace(dtMaterialaTraspasar.Rows(0).Item("CodigoBarra").ToString, "'", "''") & "'" & "," & _
                                          "'" & Date.Now.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', " & _
                                          "" & dtMaterialaTraspasar.Rows(0).Item("idTipEstadoMaterial").ToString & ", " & _
                                          "" & 0 & ", " & _
                                          "" & 0 & ", " & _
                                          "" & 0 & ", " & _
                                          "" & 0 & ", " & _
                                          "" & 0 & "," & _
                                          "'" & Replace(dtMaterialaTraspasar.Rows(0).Item("Referencia").ToString, "'", "''") & "'" & ")", NEGGeneral.General.tipoAcceso.SQLServer)
                Next

                ' MatAnexo rows are looked up through IDMATERIAL, built from the "MATERIAL"
                ' suffix.
                dtMaterialaTraspasar = DevolverDatosTablaEquipoRemoto(IPEquipoOrigen, BBDDOrigen, BBDSOrigen, "MatAnexo", True, "MATERIAL", pidMaterialaTraspasar)    'Recuperamos la informacion de la tabla de  MatAnexo
                NGRemoto = New NEGFichas.Remoto(IPEquipoDestino, BBDDDestino, BBDSDestino)
                For vcont = 0 To dtMaterialaTraspasar.Rows.Count - 1                                                               'Recorremos el Loop para sacar los datos 
                    ' Keeps the origin idMatAnexo and converts decimals to points. A null
                    ' FechaUltComp is written as an empty string, while the other date is
                    ' formatted yyyyMMdd.
                    NGRemoto.EjecutarSQL("INSERT INTO MatAnexo VALUES ( " & dtMaterialaTraspasar.Rows(0).Item("idMatAnexo").ToString & ", " & _
                                                                            "" & dtMaterialaTraspasar.Rows(0).Item("idMaterial").ToString & ", " & _
                                                                            "" & dtMaterialaTraspasar.Rows(0).Item("idMtrTipo").ToString & ", " & _
                                                                            "" & dtMaterialaTraspasar.Rows(0).Item("idMtrFamilia").ToString & ", " & _
                                                                            "" & dtMaterialaTraspasar.Rows(0).Item("idTipUniMedInt").ToString & ", " & _
                                                                            "" & dtMaterialaTraspasar.Rows(0).Item("idTipUniMedCom").ToString & ", " & _
                                                                            "" & dtMaterialaTraspasar.Rows(0).Item("idTipUniMedVen").ToString & ", " & _
                                                                            "" & Replace(dtMaterialaTraspasar.Rows(0).Item("StockActual").ToString, ",", ".") & ", " & _
                                                                            "" & Replace(dtMaterialaTraspasar.Rows(0).Item("PesoBruto").ToString, ",", ".") & ", " & _
                                                                            "" & Replace(dtMaterialaTraspasar.Rows(0).Item("PesoNeto").ToString, ",", ".") & ", " & _
                                                                            "" & Replace(dtMaterialaTraspasar.Rows(0).Item("PrecioVenta").ToString, ",", ".") & ", " & _
                                                                            "" & dtMaterialaTraspasar.Rows(0).Item("idTipIva").ToString & "," & _
                                                                            "'" & Replace(dtMaterialaTraspasar.Rows(0).Item("CuentaContableVenta").ToString, "'", "''") & "', " & _
                                                                            "" & Replace(dtMaterialaTraspasar.Rows(0).Item("PrecMedComp").ToString, ",", ".") & ", " & _
                                                                            "" & dtMaterialaTraspasar.Rows(0).Item("idProveedor").ToString & ", " & _
                                                                            "" & Replace(dtMaterialaTraspasar.Rows(0).Item("PrecUltComp").ToString, ",", ".") & "," & _
                                                                            "'" & If(IsDBNull(dtMaterialaTraspasar.Rows(0).Item("FechaUltComp")), "", Format(dtMaterialaTraspasar.Rows(0).Item("FechaUltComp"), "yyyyMMdd")) & "'," & _
                                                                            "'" & Replace(dtMaterialaTraspasar.Rows(0).Item("CuentaContableComp").ToString, "'", "''") & "', " & _
                                                                            "" & dtMaterialaTraspasar.Rows(0).Item("idSubFamilia").ToString & "," & _
                                                                            "'" & Replace(dtMaterialaTraspasar.Rows(0).Item("Observaciones").ToString, "'", "''") & "', " & _
                                                                            "" & Replace(dtMaterialaTraspasar.Rows(0).Item("PrecioVentaIva").ToString, ",", ".") & ", " & _
                                                                            "" & Replace(dtMaterialaTraspasar.Rows(0).Item("PrecioCoste").ToString, ",", ".") & ", " & _
                                                                            "" & CInt(dtMaterialaTraspasar.Rows(0).Item("GenerarCaracteristicas")) & ", " & _
                                                                            "" & CInt(dtMaterialaTraspasar.Rows(0).Item("Iva")) & ")", NEGGeneral.General.tipoAcceso.SQLServer)
                Next
            End If
        Catch ex As Exception
            ' Shows the error without rethrowing, so the caller goes on as if the material
            ' existed.
            MessageBox.Show(ex.Message, "ConfirmarExistenciaMaterial", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#End Region

End Class
