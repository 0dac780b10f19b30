''' <summary>
''' Loads query results into C1TrueDBGrid controls and builds their columns from table metadata,
''' opens forms, finds saved designs, and deletes purchase and sale records while keeping warehouse
''' stock and serial numbers in step. Every query goes through the one Conexion instance, which also
''' carries the named parameters that the second CargarGrid adds and later clears. For grids,
''' CargarGrid picks the SQL and loads it, then hands the same text to BuscarTablasConsulta, which
''' parses table names out of the FROM and JOIN clauses and asks BuscarColumnas to add the columns
''' of each table. Deletion goes through EliminarRelacion: it collects the serial link rows, asks
''' GestionStockEliminarRelacion (and BaseEliminacionCompras for purchases) to adjust MatAlmacen,
''' deletes the record, and then updates MatNSerie. Each of these stock changes ends with
''' recalcularStockActualMatAnexo. Most methods report errors in a message box instead of throwing
''' them.
''' </summary>
Public Class General
#Region "VARIBALES"
    ''' <summary>
    ''' Holds the SQL text that EliminarRelacion builds. It is instance state that each new
    ''' statement overwrites, so after a call it holds only the last statement run.
    ''' </summary>
    Private CadenaSql As String
    ''' <summary>
    ''' Every query and update in the class goes through this one connection object. The second
    ''' CargarGrid also adds named parameters to it and clears them after loading, so all calls on
    ''' one instance share that parameter list.
    ''' </summary>
    Dim Conexion As New DATConSQLServer.ConexionSQLSERVER
    ''' <summary>
    ''' Only four distinct values exist: 0 (S), 1 (P), 2 (T) and 3 (FormTABLA), and every other name
    ''' is an alias of one of them. Select Case compares values, so storeProcedure or campo behaves
    ''' exactly like P, and nombreTabla behaves like T. The value is also passed on to
    ''' Conexion.CargarDataTable.
    ''' </summary>
    Public Enum tipoConsulta
        S = 0
        P = 1
        T = 2
        FormTABLA = 3
        Texto = 0
        TABLAENDATATABLE = 0
        MASTER = 0
        consultaSQL = 0
        consultaSql_Cb_Estado = 0
        SQL = 0
        Normal = 0
        General = 0
        Tipo = 0
        ComboAyuda = 0
        consultaNormal = 0
        grid = 0
        ID = 0
        LineaEmpresa = 0
        Seleccion = 0
        SinEliminar = 0
        todos = 0
        ccTodos = 0
        storeProcedure = 1
        campo = 1
        Relacionada = 1
        TABLAENDATASET = 2
        nombreTabla = 2
        Tabla = 2
        tablaConFiltro = 2
    End Enum
    ''' <summary>
    ''' Holds just the values 0 and 1 under many names. This class never branches on it and only
    ''' forwards it to Conexion.CargarDataTable, so here any two names with the same number are
    ''' interchangeable.
    ''' </summary>
    Public Enum tipoAcceso
        D = 0
        S = 1
        ALUMNOS = 0
        AccesoCliente = 0
        AccesoSQL = 0
        Administrador = 0
        Aplicacion = 0
        Cajon = 0
        ConId = 0
        ConsultarDatos = 0
        Contabilidad = 0
        ContextoReal = 0
        DA = 0
        Datos = 0
        Desarrollo = 0
        Desconectado = 0
        Empresa = 0
        Escritura = 0
        ExclusivoRW = 0
        Extendido = 0
        FichaGeneral = 0
        FichasIntranet = 0
        Financieros = 0
        FrameWork = 0
        HOME = 0
        IdentificarLadoCliente = 0
        Informacion = 0
        Lectura = 0
        LecturaRemoto = 0
        LecturaSQL = 0
        LecturaSinRU = 0
        LecturaSola = 0
        Normal = 0
        OLEDB_JET42 = 0
        PermisoLectura = 0
        Principal = 0
        Privilegiado = 0
        Read = 0
        Reader = 0
        Remoto = 0
        SEGURIDAD = 0
        SELECT1 = 0
        SELECT_ = 0
        SIN_PERMISOS = 0
        SQL = 0
        Seleccion = 0
        Seleccionar = 0
        [Select] = 0
        SinBaseDatos = 0
        SinFiguras = 0
        SinTransaccion = 0
        SoloLectura = 0
        SqlServer = 0
        Supervisor = 0
        TAReadUncommited = 0
        TEXT = 0
        TaEscritura = 0
        Tabla = 0
        TablaCFG = 0
        Texto = 0
        TipoReadOnly = 0
        UnaTabla = 0
        Vistas = 0
        acConsultar = 0
        acsSegu = 0
        completo = 0
        consulta = 0
        databasePROYECTOS = 0
        db_consulta = 0
        exclusivo = 0
        general = 0
        kSQLstring = 0
        lecturaDatos = 0
        pDatos = 0
        readWrite = 0
        sinDT = 0
        sistema = 0
        tpv = 0
        usu = 0
        usuario = 0
        ADM = 1
        Acceso = 1
        Configuracion = 1
        FichasExtranet = 1
        Form = 1
        Garronex = 1
        LECTURAESCRITURA = 1
        LOCAL = 1
        LecturaLocal = 1
        MiConexion = 1
        Produccion = 1
        TEMPORAL = 1
        TaLectura = 1
        TipoUpdate = 1
        conDT = 1
        escrituraDatos = 1
        pTablas = 1
    End Enum
    ''' <summary>
    ''' Values run from 0 to 7, and DameNombres switches on the number alone. So Ficha, menu or
    ''' nombre (2) act as NOMF, and Clase, frmTabla or kBusq (3) act as NOMT. A tipoConsulta can
    ''' also arrive here by implicit conversion, as in the second CargarGrid, where P (1) becomes
    ''' tipNombre.P.
    ''' </summary>
    Public Enum tipNombre
        T = 0
        P = 1
        NOMF = 2
        NOMT = 3
        NOMTABRIR = 4
        NOMFORMEXT = 5
        PBUSCAR = 6
        CAPTION = 7
        Tabla = 0
        NORMAL = 0
        Llamada = 0
        NombreFormTablaBD = 0
        nombreTabla = 0
        sin_Tabla_o_de_Ficha = 0
        Sp = 0
        SINNUMERO_TABLA = 0
        microImplantacion = 0
        classeForm = 0
        GRID = 1
        Clase = 3
        ClaseNormal = 2
        ClaseFormBD = 2
        claTipoFormulario = 2
        Ficha = 2
        formDetalle = 2
        formFicha = 2
        menu = 2
        MenuEstandar = 2
        nombre = 2
        nombreFicha = 2
        objeto = 2
        objetoNegocio = 2
        ObjetoForm = 2
        Programas = 2
        ClaseForm = 3
        Formularios = 3
        FormularioTabla = 3
        frmTabla = 3
        kBusq = 3
        mantenerCaracteresIniciales = 3
        sinCaracteresIniciales = 2
        ObjetoAcciones = 3
        porClase = 3
    End Enum
    ''' <summary>
    ''' AbrirVentana switches on its three values, 0 to 2. Every name equal to 1, such as Modal,
    ''' Ficha or Dialogo, opens the form the Busqueda way, and ftablagestor (0) opens it like
    ''' Normal.
    ''' </summary>
    Public Enum tipoFormulario
        Normal = 0
        Busqueda = 1
        NormalModal = 2
        ftablagestor = 0
        Modal = 1
        Buscar = 1
        Buscador = 1
        kBusqueda = 1
        Dialogo = 1
        Formulario = 1
        Ficha = 1
        FormularioFicha = 1
        fichaNoDock = 1
        VentanasAdicionales = 1
        FichasNoNavegacionHijas = 1
    End Enum
    Private _NombreFormActual As String
    Public Property NombreFormActual() As String
        Get
            ' An unset field is Nothing, which VB treats as equal to an empty string. So the first
            ' read of an unset or blank name returns "Vacio" and also stores it, and later reads
            ' return it without needing the check.
            If Me._NombreFormActual = "" Then
                Me._NombreFormActual = "Vacio"
            End If
            Return Me._NombreFormActual
        End Get
        Set(ByVal Value As String)
            Me._NombreFormActual = Value
        End Set
    End Property
#End Region
#Region "Metodos y Funciones"
    ''' <summary>
    ''' Derives related names from a form name by cutting it at the first underscore. When there is
    ''' no underscore, Pos is 0 and every underscore-based case returns the text "Error" instead of
    ''' throwing. Any exception, such as the CAPTION query finding no row, is rethrown to the
    ''' caller.
    ''' </summary>
    Public Function DameNombres(ByVal NombreForm As String, Optional ByVal tipoNombre As tipNombre = tipNombre.T) As String
        Try
            Dim NAME As String
            Dim Pos As Integer 'indica la primera guion baja que aplica la selección
            Pos = InStr(NombreForm, "_", CompareMethod.Text)
            Select Case tipoNombre
                ' Example: "Clientes_T_Lista" has its first underscore at position 9, so T returns
                ' the first 8 characters, "Clientes".
                Case tipNombre.T
                    If Pos > 0 Then
                        NAME = Microsoft.VisualBasic.Left$(NombreForm, Pos - 1)
                    Else
                        NAME = "Error"
                    End If
                Case tipNombre.P
                    NAME = "P" & NombreForm
                ' Mid from Pos + 3 skips the underscore, the one character after it and the next
                ' character, and then the letter is replaced. "Clientes_T_Lista" gives "Clientes"
                ' & "_F_" & "Lista" = "Clientes_F_Lista". The three characters after the first
                ' underscore are dropped whatever they are.
                Case tipNombre.NOMF
                    If Pos > 0 Then
                        NAME = Microsoft.VisualBasic.Left$(NombreForm, Pos - 1) & "_F_" & Microsoft.VisualBasic.Mid$(NombreForm, Pos + 3)
                    Else
                        NAME = "Error"
                    End If
                ' Same cut as NOMF but inserting "_T_", so "Clientes_F_Lista" becomes
                ' "Clientes_T_Lista".
                Case tipNombre.NOMT
                    If Pos > 0 Then
                        NAME = Microsoft.VisualBasic.Left$(NombreForm, Pos - 1) & "_T_" & Microsoft.VisualBasic.Mid$(NombreForm, Pos + 3)
                    Else
                        NAME = "Error"
                    End If
                ' Drops the first two characters, so "frClientes" gives "Clientes". A name of two
                ' characters or fewer gives an empty string.
                Case tipNombre.NOMTABRIR
                    NAME = Microsoft.VisualBasic.Mid$(NombreForm, 3)

                ' Gives the same result as T.
                Case tipNombre.NOMFORMEXT
                    If Pos > 0 Then
                        NAME = Microsoft.VisualBasic.Left$(NombreForm, Pos - 1)
                    Else
                        NAME = "Error"
                    End If
                Case tipNombre.PBUSCAR
                    NAME = "PBuscar"
                Case tipNombre.CAPTION
                    ' Reads NombreConsulta from the predefined Consulta row for this form, with
                    ' any quotes in the name doubled for the SQL literal. If there is no such row,
                    ' Rows(0) throws and the exception reaches the caller.
                    NAME = Conexion.CargarDataTable("SELECT NombreConsulta " & _
                        " FROM Consulta " & _
                        " WHERE NombreForm='" & Replace(NombreForm, "'", "''") & "'" & _
                        " AND Predefinida=1").Rows(0).Item(0).ToString

                Case Else
                    NAME = "Error"
            End Select
            Return NAME
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Deletes one row of tabla whose key column is "ID" followed by the table name. For example,
    ''' tabla "AlVenta" with Valor 15 runs DELETE FROM AlVenta WHERE IDAlVenta=15. For AlCompraCab,
    ''' AlVenta and their line tables it first asks GestionStockEliminarRelacion to adjust stock,
    ''' deletes only if that returns True, and then resets the serial numbers linked to the deleted
    ''' lines. Table names are compared in upper case, so any casing matches. Errors are shown in a
    ''' message box and not rethrown.
    ''' </summary>
    Public Sub EliminarRelacion(ByVal tabla As String, ByVal idregActual As Long, Optional ByVal id As Long = -1)
        Try
            Dim Valor As Long
            ' -1 means no explicit id was given, so the current record's id is used.
            If id = -1 Then
                Valor = idregActual
            Else
                Valor = id
            End If
            Dim dtLineas As New DataTable
            Dim dtEliminar As New DataTable
            ' Collects the serial-number link rows before anything is deleted, so
            ' actualizarMatNSerie still has their idMatNSerie values once the record is gone.
            ' Tables not listed here leave dtLineas empty.
            Select Case tabla.ToUpper.ToString
                Case "ALCOMPRACAB"
                    CadenaSql = "SELECT * FROM AlCompraLin WHERE idAlCompraCab=" & Valor
                    dtEliminar = Conexion.CargarDataTable(CadenaSql)
                    If dtEliminar.Rows.Count > 0 Then
                        For i As Integer = 0 To dtEliminar.Rows.Count - 1
                            If Not (IsDBNull(dtEliminar.Rows(i).Item("idAlCompraLin"))) Then
                                Dim intidAlCompraLin As Integer
                                intidAlCompraLin = dtEliminar.Rows(i).Item("idAlCompraLin")
                                dtLineas.Merge(Conexion.CargarDataTable("SELECT * FROM AlCompraLinNSerie WHERE idAlCompraLin=" & intidAlCompraLin))
                            End If
                        Next
                    End If
                Case "ALVENTA"
                    CadenaSql = "SELECT * FROM AlVentaLin WHERE idAlVenta=" & Valor
                    dtEliminar = Conexion.CargarDataTable(CadenaSql)
                    If dtEliminar.Rows.Count > 0 Then
                        For i As Integer = 0 To dtEliminar.Rows.Count - 1
                            If Not (IsDBNull(dtEliminar.Rows(i).Item("idAlVentaLin"))) Then
                                Dim intidaAlVentaLin As Integer
                                intidaAlVentaLin = dtEliminar.Rows(i).Item("idAlVentaLin")
                                dtLineas.Merge(Conexion.CargarDataTable("SELECT * FROM AlVentaLinNSerie WHERE idAlVentaLin=" & intidaAlVentaLin))
                            End If
                        Next
                    End If
                ' For a single line, the link rows come straight from that line's own table.
                Case "ALCOMPRALIN"
                    CadenaSql = "SELECT * FROM AlCompraLinNSerie WHERE idAlCompraLin=" & Valor
                    dtLineas = Conexion.CargarDataTable(CadenaSql)
                Case "ALVENTALIN"
                    CadenaSql = "SELECT * FROM AlVentaLinNSerie WHERE idAlVentaLin=" & Valor
                    dtLineas = Conexion.CargarDataTable(CadenaSql)
            End Select
            
            ' Sales headers, sales lines and purchase headers share this path. A refusal only
            ' shows a message, with no delete and no serial update.
            If tabla.ToUpper.ToString = "ALVENTA" Or tabla.ToUpper.ToString = "ALVENTALIN" Or tabla.ToUpper.ToString = "ALCOMPRACAB" Then
                Dim ChequeoStock As Boolean = GestionStockEliminarRelacion(tabla, Valor)
                If ChequeoStock Then
                    ' The key column name is built from the table name as passed in, so that
                    ' column must be named ID followed by the name.
                    CadenaSql = "DELETE FROM " & tabla & " WHERE ID" & tabla & _
                        "=" & Valor & ""
                    Conexion.EjecutarSQL(CadenaSql)
                    ' Serial states are updated only after the DELETE has run without throwing.
                    If dtLineas.Rows.Count > 0 Then
                        actualizarMatNSerie(dtLineas, tabla.ToUpper.ToString)
                    End If
                Else
                    MessageBox.Show("Operación cancelada", "Eliminar línea", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                End If
            ElseIf tabla.ToUpper.ToString = "ALCOMPRALIN" Then
                Dim ChequeoStock As Boolean = GestionStockEliminarRelacion(tabla, Valor)
                If ChequeoStock Then
                    CadenaSql = "DELETE FROM " & tabla & " WHERE ID" & tabla & _
                        "=" & Valor & ""
                    Conexion.EjecutarSQL(CadenaSql)
                    If dtLineas.Rows.Count > 0 Then
                        actualizarMatNSerie(dtLineas, tabla.ToUpper.ToString)
                    End If
                Else
                    MessageBox.Show("Operación cancelada", "Eliminar línea", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                    Dim dt As New DataTable
                    Dim idHistorialaBorrar As Integer
                    ' On refusal, the single HISMOVMAT row with the highest idHisMovMat is
                    ' removed, found by ordering descending and taking TOP 1. An empty HISMOVMAT
                    ' makes Rows(0) throw, which the catch below reports.
                    CadenaSql = "SELECT TOP 1 * FROM HISMOVMAT ORDER BY IDHISMOVMAT DESC"
                    dt = Conexion.CargarDataTable(CadenaSql)
                    idHistorialaBorrar = dt.Rows(0).Item("idHisMovMat")
                    CadenaSql = "DELETE FROM HISMOVMAT WHERE IDHISMOVMAT=" & idHistorialaBorrar & ""
                    Conexion.EjecutarSQL(CadenaSql)
                End If
            Else
                ' Any other table is deleted straight away, with no stock or serial handling.
                CadenaSql = "DELETE FROM " & tabla & " WHERE ID" & tabla & _
                    "=" & Valor & ""
                Conexion.EjecutarSQL(CadenaSql)
            End If
            
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eliminar Relacion", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Sets idTipEstadoNSerie on every serial referenced by dtLineas: purchase tables write 2 and
    ''' sale tables write 0. Tabla must be upper case, as EliminarRelacion passes it; any other name
    ''' updates nothing. Rows with a null idMatNSerie are skipped. An exception stops the loop, so
    ''' serials after the failing row keep their old state, and the error is shown instead of
    ''' thrown.
    ''' </summary>
    Private Sub actualizarMatNSerie(ByVal dtLineas As DataTable, ByVal Tabla As String)
        Try
            Dim sql As String
            For i As Integer = 0 To dtLineas.Rows.Count - 1
                If Not (IsDBNull(dtLineas.Rows(i).Item("idMatNSerie"))) Then
                    Dim idMatNSerie As Integer
                    idMatNSerie = dtLineas.Rows(i).Item("idMatNSerie")
                    If Tabla = "ALCOMPRACAB" Or Tabla = "ALCOMPRALIN" Then
                        sql = "UPDATE MatNSerie SET idTipEstadoNSerie=2 WHERE idMatNSerie=" & idMatNSerie
                        Conexion.EjecutarSQL(sql)
                    ElseIf Tabla = "ALVENTA" Or Tabla = "ALVENTALIN" Then
                        sql = "UPDATE MatNSerie SET idTipEstadoNSerie=0 WHERE idMatNSerie=" & idMatNSerie
                        Conexion.EjecutarSQL(sql)
                    End If
                End If
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "actualizarMatNSerie", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Decides whether a purchase or sale record, or one of its lines, may be deleted, and applies
    ''' the stock change as it goes. It loads the affected lines. For each line whose material has
    ''' GestionStock=1, a warehouse and idTipEstadoStock=1, it reads MatAlmacen and then either
    ''' subtracts the quantity (purchases, through BaseEliminacionCompras) or adds it back (sales).
    ''' Stock is written line by line, so updates made for earlier lines stay in place even if a
    ''' later line yields False.
    ''' </summary>
    Private Function GestionStockEliminarRelacion(ByVal tabla As String, ByVal idborrar As Long) As Boolean
        Try
            Dim dtLineas As New DataTable
            Dim sqlLineas As String
            Dim Caso2 As String
            ' tabla must be one of these four names, and EliminarRelacion only calls with them.
            ' Headers select all their lines; line tables select just the one line.
            Select Case tabla.ToUpper.ToString
                Case "ALVENTA"
                    sqlLineas = "SELECT * FROM AlVentaLin WHERE idAlVenta=" & idborrar
                Case "ALCOMPRACAB"
                    sqlLineas = "SELECT * FROM AlCompraLin WHERE idAlCompraCab=" & idborrar
                Case "ALVENTALIN"
                    sqlLineas = "SELECT * FROM AlVentaLin WHERE idAlVentaLin=" & idborrar
                Case "ALCOMPRALIN"
                    sqlLineas = "SELECT * FROM AlCompraLin WHERE idAlCompraLin=" & idborrar
            End Select
            dtLineas = Conexion.CargarDataTable(sqlLineas)
            ' Each line assigns the function's result afresh, so the value returned is the one set
            ' by the last line examined. If no line assigns it, for instance when every managed
            ' material lacks a warehouse, the default False is returned.
            If dtLineas.Rows.Count > 0 Then
                For i As Integer = 0 To dtLineas.Rows.Count - 1
                    ' A line without a material needs no stock work and allows the delete.
                    If Not (IsDBNull(dtLineas.Rows(i).Item("idMaterial"))) Then
                        Dim idMat As Integer
                        idMat = dtLineas.Rows(i).Item("idMaterial")
                        Dim dtMat As New DataTable
                        Dim sqlMat As String
                        ' Only materials with stock management enabled are processed; any other
                        ' material simply allows the delete through the True below.
                        sqlMat = "SELECT * FROM MATERIAL WHERE idMaterial=" & idMat & " AND GestionStock=1 "
                        dtMat = Conexion.CargarDataTable(sqlMat)
                        If dtMat.Rows.Count > 0 Then
                            Dim sqlStock As String
                            Dim CantidadLin As Double
                            CantidadLin = dtLineas.Rows(i).Item("Cantidad")
                            Dim idAlmacen As Integer
                            ' A line without a warehouse cannot change stock. Its description is
                            ' added to Caso2 and shown after the loop, and this line sets no
                            ' result.
                            If Not (IsDBNull(dtLineas.Rows(i).Item("idAlmacen"))) Then
                                idAlmacen = dtLineas.Rows(i).Item("idAlmacen")
                                ' A null stock state asks the user. A state other than 1 allows
                                ' the delete without touching stock.
                                If Not (IsDBNull(dtLineas.Rows(i).Item("idTipEstadoStock"))) Then
                                    If CInt(dtLineas.Rows(i).Item("idTipEstadoStock")) = 1 Then
                                        Dim sql As String
                                        Dim dt As New DataTable
                                        Dim StockAct As Double
                                        ' If there is no MatAlmacen row for this material and
                                        ' warehouse, the user is told and the delete is still
                                        ' allowed.
                                        sql = "SELECT * FROM MatAlmacen WHERE idMaterial=" & idMat & " AND idAlmacen=" & idAlmacen
                                        dt = Conexion.CargarDataTable(sql)
                                        If dt.Rows.Count > 0 Then
                                            StockAct = dt.Rows(0).Item("Stock")
                                            Select Case tabla.ToUpper.ToString
                                                Case "ALCOMPRACAB", "ALCOMPRALIN"
                                                    Dim dt1, dt2, dt3 As New DataTable
                                                    Dim verificación As Boolean
                                                    Dim sql1 As String
                                                    ' The serial check runs only when MATNSERIE,
                                                    ' AlVentaLinNSerie and AlCompraLinNSerie all exist
                                                    ' in sysobjects; otherwise stock is adjusted without
                                                    ' looking at serials.
                                                    sql1 = "SELECT * FROM SYSOBJECTS WHERE NAME='MATNSERIE'"
                                                    dt1 = Conexion.CargarDataTable(sql1)
                                                    If dt1.Rows.Count > 0 Then
                                                        sql1 = "SELECT * FROM SYSOBJECTS WHERE NAME='AlVentaLinNSerie'"
                                                        dt2 = Conexion.CargarDataTable(sql1)
                                                        If dt2.Rows.Count > 0 Then
                                                            sql1 = "SELECT * FROM SYSOBJECTS WHERE NAME='AlCompraLinNSerie'"
                                                            dt3 = Conexion.CargarDataTable(sql1)
                                                            If dt3.Rows.Count > 0 Then
                                                                verificación = True
                                                            Else
                                                                verificación = False
                                                            End If
                                                        Else
                                                            verificación = False
                                                        End If
                                                    Else
                                                        verificación = False
                                                    End If
                                                    Dim DescripcionLinea As String
                                                    DescripcionLinea = dtLineas.Rows(i).Item("desLinea").ToString
                                                    If verificación Then
                                                        'Miramos a ver si los NSerie de esta lineas están en otra linea de venta
                                                        Dim dtNSerie As New DataTable
                                                        ' A purchase line blocks the delete if any of its
                                                        ' serials appears in a sale link row with
                                                        ' CANTIDAD=1. contador counts such serials, and one
                                                        ' is enough. A purchase line with no serial rows
                                                        ' goes straight to the stock adjustment.
                                                        sql1 = "SELECT * FROM ALCOMPRALINNSERIE WHERE IDALCOMPRALIN=" & CInt(dtLineas.Rows(i).Item("IDALCOMPRALIN"))
                                                        dtNSerie = Conexion.CargarDataTable(sql1)
                                                        If dtNSerie.Rows.Count > 0 Then
                                                            Dim dtVerif As New DataTable
                                                            Dim contador As Integer
                                                            contador = 0
                                                            For j As Integer = 0 To dtNSerie.Rows.Count - 1
                                                                sql1 = "SELECT * FROM ALVENTALINNSERIE WHERE IDMATNSERIE=" & CInt(dtNSerie.Rows(j).Item("idMatNSerie")) & " AND CANTIDAD=1 "
                                                                dtVerif = Conexion.CargarDataTable(sql1)
                                                                If dtVerif.Rows.Count > 0 Then
                                                                    contador = contador + 1
                                                                End If
                                                            Next
                                                            If contador > 0 Then
                                                                MessageBox.Show("No se puede eliminar el registro. El material " & idMat & " - " & dtLineas.Rows(i).Item("desLinea").ToString & " tiene NSerie involucrados en procesos de venta.", "Operación Cancelada.", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                                                GestionStockEliminarRelacion = False
                                                            Else
                                                                ' BaseEliminacionCompras performs the subtraction
                                                                ' itself and returns False only when the user
                                                                ' declines a negative stock.
                                                                Dim quecaso As Boolean = BaseEliminacionCompras(StockAct, CantidadLin, dt, idMat, DescripcionLinea, idAlmacen)
                                                                If quecaso Then
                                                                    GestionStockEliminarRelacion = True
                                                                Else
                                                                    GestionStockEliminarRelacion = False
                                                                End If
                                                            End If
                                                        Else
                                                            Dim quecaso As Boolean = BaseEliminacionCompras(StockAct, CantidadLin, dt, idMat, DescripcionLinea, idAlmacen)
                                                            If quecaso Then
                                                                GestionStockEliminarRelacion = True
                                                            Else
                                                                GestionStockEliminarRelacion = False
                                                            End If
                                                        End If
                                                    Else
                                                        Dim quecaso As Boolean = BaseEliminacionCompras(StockAct, CantidadLin, dt, idMat, DescripcionLinea, idAlmacen)
                                                        If quecaso Then
                                                            GestionStockEliminarRelacion = True
                                                        Else
                                                            GestionStockEliminarRelacion = False
                                                        End If
                                                    End If
                                                Case "ALVENTA", "ALVENTALIN"

                                                    ' Deleting a sale returns its quantity to the
                                                    ' warehouse. Example: stock -5 and a line of 2 give
                                                    ' -3, still negative, so a material with
                                                    ' StockNegativo = 0 needs the user's consent. Stock
                                                    ' 1 and a line of 2 give 3, which is written at
                                                    ' once.
                                                    Dim total As Double = StockAct + CantidadLin
                                                    If total < 0 Then
                                                        If CInt(dt.Rows(0).Item("StockNegativo")) = 0 Then

                                                            If MessageBox.Show("Al eliminar el material " & idMat & " - " & dtLineas.Rows(i).Item("desLinea").ToString & ", resulta un stock negativo, pero el material no permite el stock negativo." & vbNewLine & _
                                                                                "¿Desea permitir en esta ocasión que sea negativo y poder eliminarlo? En caso contrario no se eliminará.", _
                                                                                "Stock negativo no permitido", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then

                                                                ' CantidadLin.ToString follows the current culture.
                                                                ' Removing dots and then turning the comma into a
                                                                ' dot gives SQL a literal such as 12.5 from 12,5.
                                                                ' The update adds to the stored value instead of
                                                                ' writing StockAct, and
                                                                ' recalcularStockActualMatAnexo then refreshes the
                                                                ' material's total.
                                                                sqlStock = "UPDATE MatAlmacen SET Stock=Stock + " & Replace(Replace(CantidadLin.ToString, ".", ""), ",", ".") & _
                                                                    " WHERE idMaterial=" & idMat & " AND idAlmacen=" & idAlmacen
                                                                Conexion.EjecutarSQL(sqlStock)
                                                                recalcularStockActualMatAnexo(idMat)
                                                                GestionStockEliminarRelacion = True
                                                            Else
                                                                GestionStockEliminarRelacion = False
                                                            End If
                                                        Else
                                                            sqlStock = "UPDATE MatAlmacen SET Stock=Stock + " & Replace(Replace(CantidadLin.ToString, ".", ""), ",", ".") & _
                                                                " WHERE idMaterial=" & idMat & " AND idAlmacen=" & idAlmacen
                                                            Conexion.EjecutarSQL(sqlStock)
                                                            recalcularStockActualMatAnexo(idMat)
                                                            GestionStockEliminarRelacion = True
                                                        End If
                                                    Else
                                                        sqlStock = "UPDATE MatAlmacen SET Stock=Stock + " & Replace(Replace(CantidadLin.ToString, ".", ""), ",", ".") & _
                                                            " WHERE idMaterial=" & idMat & " AND idAlmacen=" & idAlmacen
                                                        Conexion.EjecutarSQL(sqlStock)
                                                        recalcularStockActualMatAnexo(idMat)
                                                        GestionStockEliminarRelacion = True
                                                    End If
                                            End Select
                                        Else
                                            ' The material has no row in this warehouse, so
                                            ' nothing is changed and the delete is allowed.
                                            MessageBox.Show("El material " & idMat & " - " & dtLineas.Rows(i).Item("desLinea").ToString & " no esta, actualmente, asociado al almacén seleccionado en la línea.", "Material no esta en almacen", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                            GestionStockEliminarRelacion = True
                                        End If
                                    Else
                                        GestionStockEliminarRelacion = True
                                    End If
                                Else
                                    ' The line has no stock state, so the user chooses; either way
                                    ' stock is left unchanged.
                                    If MessageBox.Show("La línea de material " & idMat & " - " & dtLineas.Rows(i).Item("desLinea").ToString & " no tiene seleccionada una situación respecto al estado del stock." & vbNewLine & _
                                                       "Si elimina la línea, el stock no experimentará ningún cambio. ¿Desea eliminar la linea?", "Estado stock no definido", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                                        GestionStockEliminarRelacion = True
                                    Else
                                        GestionStockEliminarRelacion = False
                                    End If
                                    
                                End If
                            Else
                                Caso2 = Caso2 & "El material " & idMat & " - " & dtLineas.Rows(i).Item("desLinea").ToString & " no tiene asociado almacén, por lo que no podrá variarse su stock a pesar de tener gestión de stock. " & vbNewLine
                            End If
                        Else
                            GestionStockEliminarRelacion = True
                        End If
                    Else
                        GestionStockEliminarRelacion = True
                    End If
                Next
            Else
                GestionStockEliminarRelacion = True
            End If
            ' Caso2 starts as Nothing, which VB treats as equal to an empty string. So the summary
            ' appears only when at least one line lacked a warehouse.
            If Caso2 <> "" Then
                MessageBox.Show("Se han encontrado las siguientes incidencias relativas a la gestion de stock al eliminar: " & vbNewLine & Caso2, "Incidencias", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ' An exception ends the loop and returns whatever result was set so far, or False if
            ' none was set.
            MessageBox.Show(ex.Message, "Gestion Stock Eliminar Relacion", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function
    ''' <summary>
    ''' Subtracts a deleted purchase quantity from one MatAlmacen row and refreshes the material
    ''' total. It asks the user only when the new stock would be below zero and the material's
    ''' StockNegativo flag is 0; a No returns False with no update. Example: stock 3 and quantity 5
    ''' give -2, so the question is asked; stock 8 and quantity 5 give 3, so the update runs
    ''' directly. It has no Try of its own, so exceptions reach GestionStockEliminarRelacion's
    ''' catch.
    ''' </summary>
    Private Function BaseEliminacionCompras(ByVal StockAct As Double, ByVal cantidad As Double, ByVal dtStockActual As DataTable, ByVal idMaterial As Integer, ByVal deslinea As String, ByVal idAlmacen As Integer) As Boolean
        Dim total As Double = StockAct - cantidad
        Dim sql As String
        If total < 0 Then
            If CInt(dtStockActual.Rows(0).Item("StockNegativo")) = 0 Then

                If MessageBox.Show("Al eliminar el material " & idMaterial & " - " & deslinea & ", resulta un stock negativo, pero el material no permite el stock negativo." & vbNewLine & _
                                    "¿Desea permitir en esta ocasión que sea negativo y poder eliminarlo? En caso contrario no se eliminará.", _
                                    "Stock negativo no permitido", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then

                    ' Uses the same culture conversion as the sale path, and the subtraction is
                    ' done in SQL on the stored value, not on StockAct.
                    sql = "UPDATE MatAlmacen SET Stock=Stock - " & Replace(Replace(cantidad.ToString, ".", ""), ",", ".") & _
                        " WHERE idMaterial=" & idMaterial & " AND idAlmacen=" & idAlmacen
                    Conexion.EjecutarSQL(sql)
                    recalcularStockActualMatAnexo(idMaterial)
                    Return True
                Else
                    Return False
                End If
            Else
                sql = "UPDATE MatAlmacen SET Stock=Stock - " & Replace(Replace(cantidad.ToString, ".", ""), ",", ".") & _
                        " WHERE idMaterial=" & idMaterial & " AND idAlmacen=" & idAlmacen
                Conexion.EjecutarSQL(sql)
                recalcularStockActualMatAnexo(idMaterial)
                Return True
            End If
        Else
            sql = "UPDATE MatAlmacen SET Stock=Stock - " & Replace(Replace(cantidad.ToString, ".", ""), ",", ".") & _
                " WHERE idMaterial=" & idMaterial & " AND idAlmacen=" & idAlmacen
            Conexion.EjecutarSQL(sql)
            recalcularStockActualMatAnexo(idMaterial)
            Return True
        End If
    End Function
    ''' <summary>
    ''' Writes the sum of Stock over all of a material's MatAlmacen rows into MatAnexo.StockActual
    ''' as a quoted text value. Null stocks count as 0, so rows of 10, null and -2,5 give 7,5,
    ''' written as '7.5'. A material with no MatAlmacen rows writes nothing. Errors are shown, not
    ''' thrown.
    ''' </summary>
    Public Sub recalcularStockActualMatAnexo(ByVal idMaterial As Integer)
        Try
            Dim sql As String
            Dim dt, dt2 As New DataTable
            Dim sql2 As String
            sql = "SELECT * FROM MatAlmacen WHERE idMaterial=" & idMaterial
            dt = Conexion.CargarDataTable(sql)
            If dt.Rows.Count > 0 Then
                Dim stockAnt As Double
                Dim contstock As Double
                For i As Integer = 0 To dt.Rows.Count - 1
                    If IsDBNull(dt.Rows(i).Item("Stock")) Then
                        contstock = 0
                    Else
                        contstock = dt.Rows(i).Item("Stock")
                    End If
                    stockAnt = stockAnt + contstock
                Next
                sql2 = "SELECT * FROM MatAnexo WHERE idMaterial=" & idMaterial
                dt2 = Conexion.CargarDataTable(sql2)
                ' An existing MatAnexo row is updated; otherwise a new row is inserted.
                If dt2.Rows.Count > 0 Then
                    sql = "UPDATE MatAnexo SET StockActual='" & Replace(Replace(stockAnt.ToString, ".", ""), ",", ".") & "' WHERE idMaterial=" & idMaterial
                Else
                    Dim sql3 As String
                    Dim dt3 As New DataTable
                    Dim contador As Integer
                    ' The new idMatAnexo is the highest existing one plus 1 (41 gives 42), or 1
                    ' for an empty table. contador is still 0 when used as the column index, so
                    ' Item(0) reads idMatAnexo. The other inserted columns are set to 0.
                    sql3 = "SELECT idMatAnexo FROM MatAnexo ORDER BY idMatAnexo DESC"
                    dt3 = Conexion.CargarDataTable(sql3)
                    If dt3.Rows.Count > 0 Then
                        contador = dt3.Rows(0).Item(contador) + 1
                    Else
                        contador = 1
                    End If
                    sql = "INSERT INTO MatAnexo (idMatAnexo, idMaterial, StockActual, idTipIva, GenerarCaracteristicas, IVA, EnAlmacen) " & _
                        "VALUES(" & contador & ", " & idMaterial & ", '" & Replace(Replace(stockAnt.ToString, ".", ""), ",", ".") & "', 0, 0, 0, 0) "
                End If

                Conexion.EjecutarSQL(sql)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "recalcularStockActualMatAnexo", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#Region "SubRutinas Grid"
    ''' <summary>
    ''' Loads a query into the grid and rebuilds its columns. strSQL is a SELECT (S), a procedure
    ''' name (P), a form name whose predefined procedure is looked up (FormTABLA), or a table name
    ''' (T, wrapped in SELECT *). The SQL text itself, not the data, is passed to
    ''' BuscarTablasConsulta to find column captions. After an error the message is shown and
    ''' Nothing is returned.
    ''' </summary>
    Public Function CargarGrid(ByVal grid As C1.Win.C1TrueDBGrid.C1TrueDBGrid, ByVal strSQL As String, ByVal tipConsulta As tipoConsulta, ByVal tipAcceso As tipoAcceso, Optional ByVal IdUSuario As Integer = -1) As DataTable
        Try
            Dim dt As DataTable
            Dim sql As String
            Select Case tipConsulta
                Case tipoConsulta.S 'si es un select
                    sql = strSQL
                Case tipoConsulta.P 'si es un procedimiento almacenado
                    sql = strSQL
                ' Once the name is resolved the call continues as P, so both the connection and
                ' BuscarTablasConsulta treat it as a procedure; BuscarTablasConsulta has no
                ' FormTABLA case.
                Case tipoConsulta.FormTABLA 'si es un procedimiento almacenado pero se pide a traves del nombre del form
                    sql = ProcedimientoCargar(strSQL, IdUSuario)
                    tipConsulta = tipoConsulta.P
                Case tipoConsulta.T
                    sql = "SELECT * FROM " & strSQL
                ' Only a value outside 0 to 3 reaches here, and the connection then receives the
                ' text "Revisar Parametros" as its SQL.
                Case Else
                    sql = "Revisar Parametros"
            End Select

            dt = Conexion.CargarDataTable(sql, tipConsulta, tipAcceso)
            ' The data source is set before the columns are rebuilt. BuscarTablasConsulta then
            ' clears all grid columns and adds back only those with an extended property.
            grid.DataSource = dt
            BuscarTablasConsulta(dt, grid, tipConsulta, sql)
            Return dt
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbNewLine & ex.Source.ToString & vbNewLine & vbNewLine & ex.GetBaseException.ToString & vbNewLine & ex.StackTrace.ToString, "Cargar Grid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function
    ''' <summary>
    ''' Returns the procedure name NombreForm + '_' + NombreConsulta from the user's predefined
    ''' Consulta row; form "Clientes" and query "Lista" give "Clientes_Lista". If there is no row,
    ''' or any other error occurs, a message is shown and "0" is returned, which CargarGrid then
    ''' uses as its SQL text.
    ''' </summary>
    Public Function ProcedimientoCargar(ByVal nombreForm As String, ByVal idusuario As Integer) As String
        Try
            Dim NAME As String
            Dim strSql As String
            strSql = "SELECT NombreForm + '_' +  NombreConsulta " & _
            " FROM Consulta " & _
            " WHERE idUsuario=" & idusuario & _
            " AND NombreForm='" & Replace(nombreForm, "'", "''") & "'" & _
            " AND PREDEFINIDA=1"
            NAME = Conexion.CargarDataTable(strSql).Rows(0).Item(0).ToString
            Return NAME
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Procedimiento Cargar", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return "0"
        End Try
    End Function
    ''' <summary>
    ''' Variant for procedures that take two named parameters: one named after the text before the
    ''' form's first underscore, holding idTabla, and one named "caso". Example: "Clientes_T_Lista"
    ''' with idTabla 4 and caso "Lista" calls AgregarParametro("Clientes", 4) and
    ''' AgregarParametro("caso", "Lista"). The caso value also narrows the procedure text that
    ''' BuscarTablasConsulta parses.
    ''' </summary>
    Public Function CargarGrid(ByVal grid As C1.Win.C1TrueDBGrid.C1TrueDBGrid, ByVal nombreForm As String, ByVal tipConsulta As tipoConsulta, ByVal tipAcceso As tipoAcceso, ByVal idTabla As Integer, ByVal caso As String, Optional ByVal IdUSuario As Integer = -1, Optional ByVal AplicarLoNuevo As Boolean = True) As DataTable
        Try
            Dim dt As DataTable

            Conexion.AgregarParametro(DameNombres(nombreForm), idTabla)
            Conexion.AgregarParametro("caso", caso)
            Dim sql As String
            Select Case tipConsulta
                Case tipoConsulta.S 'si es un select, en este caso NOMBREFORM VALDRA EL SQL
                    sql = nombreForm
                Case tipoConsulta.P 'si es un procedimiento almacenado
                    ' tipConsulta is P here and converts to tipNombre.P (both are 1), so
                    ' DameNombres returns "P" & nombreForm, for example "PClientes_T_Lista".
                    sql = DameNombres(nombreForm, tipConsulta)
                Case tipoConsulta.FormTABLA 'si es un procedimiento almacenado pero se pide a traves del nombre del form
                    sql = ProcedimientoCargar(nombreForm, IdUSuario)
                    tipConsulta = tipoConsulta.P
                Case tipoConsulta.T
                    sql = "SELECT * FROM " & nombreForm
                Case Else
                    sql = "Revisar Parametros"
            End Select
            dt = Conexion.CargarDataTable(sql, tipConsulta, tipAcceso)
            grid.DataSource = dt
            ' When AplicarLoNuevo is False, the grid is left as the data source set it and no
            ' metadata lookup runs.
            If AplicarLoNuevo Then
                BuscarTablasConsulta(dt, grid, tipConsulta, sql, caso)
            End If
            ' Clear runs only after a successful load. If anything above throws, the two
            ' parameters stay on Conexion and are still there the next time it is used.
            Conexion.Parametros.Clear()
            Return dt
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbNewLine & ex.Source.ToString & vbNewLine & vbNewLine & ex.GetBaseException.ToString & vbNewLine & ex.StackTrace.ToString, "Cargar Grid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function
    ''' <summary>
    ''' Applies the blue gradient preset to the first split and turns on the filter bar; errors are
    ''' shown instead of thrown. CargarVistaPrevia reapplies this preset after a preview when
    ''' esTabla is True.
    ''' </summary>
    Public Sub CargarEstilosGridAzul(ByVal grid As C1.Win.C1TrueDBGrid.C1TrueDBGrid)
        Try
            grid.Splits(0).CaptionStyle.BackColor = Color.CornflowerBlue
            grid.Splits(0).CaptionStyle.BackColor2 = Color.Lavender
            grid.Splits(0).CaptionStyle.GradientMode = C1.Win.C1TrueDBGrid.GradientModeEnum.VerticalCenter
            grid.Splits(0).CaptionStyle.Font = New Font("Tahoma", 8, FontStyle.Bold)
            grid.Splits(0).HeadingStyle.ForeColor = Color.Black
            grid.Splits(0).HeadingStyle.BackColor = Color.Lavender
            grid.Splits(0).HeadingStyle.BackColor2 = Color.White
            grid.Splits(0).HeadingStyle.GradientMode = C1.Win.C1TrueDBGrid.GradientModeEnum.VerticalCenter
            grid.Splits(0).HeadingStyle.Font = New Font("Tahoma", 8, FontStyle.Regular)
            grid.Splits(0).RecordSelectorStyle.BackColor = Color.CornflowerBlue
            grid.Splits(0).RecordSelectorStyle.BackColor2 = Color.Lavender
            grid.Splits(0).RecordSelectorStyle.GradientMode = C1.Win.C1TrueDBGrid.GradientModeEnum.HorizontalCenter
            grid.Splits(0).HighLightRowStyle.BackColor = Color.NavajoWhite
            grid.Splits(0).HighLightRowStyle.BackColor2 = Color.White
            grid.Splits(0).HighLightRowStyle.GradientMode = C1.Win.C1TrueDBGrid.GradientModeEnum.VerticalCenter
            grid.Splits(0).SelectedStyle.BackColor = Color.Orange
            grid.Splits(0).SelectedStyle.BackColor2 = Color.White
            grid.Splits(0).SelectedStyle.GradientMode = C1.Win.C1TrueDBGrid.GradientModeEnum.VerticalCenter
            grid.Splits(0).FooterStyle.BackColor = Color.White
            grid.Splits(0).FooterStyle.BackColor2 = Color.Lavender
            grid.Splits(0).FooterStyle.GradientMode = C1.Win.C1TrueDBGrid.GradientModeEnum.VerticalCenter
            grid.Styles.Item("Group").BackColor = Color.Lavender
            grid.Styles.Item("Group").BackColor2 = Color.White
            grid.Styles.Item("Group").GradientMode = C1.Win.C1TrueDBGrid.GradientModeEnum.HorizontalCenter
            grid.Splits(0).Style.Font = New Font("Tahoma", 7)
            grid.FilterBar = True
            grid.Refresh()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Orange counterpart of the blue preset that also turns off row resizing. It has no Try, so a
    ''' failure reaches the caller.
    ''' </summary>
    Public Sub CargarEstilosGridNaranja(ByVal grid As C1.Win.C1TrueDBGrid.C1TrueDBGrid)
        grid.Splits(0).CaptionStyle.BackColor = Color.Orange
        grid.Splits(0).CaptionStyle.BackColor2 = Color.NavajoWhite
        grid.Splits(0).CaptionStyle.GradientMode = C1.Win.C1TrueDBGrid.GradientModeEnum.VerticalCenter
        grid.Splits(0).CaptionStyle.Font = New Font("Tahoma", 8, FontStyle.Bold)
        grid.AllowRowSizing = C1.Win.C1TrueDBGrid.RowSizingEnum.None
        grid.Splits(0).HeadingStyle.ForeColor = Color.Black
        grid.Splits(0).HeadingStyle.BackColor = Color.NavajoWhite
        grid.Splits(0).HeadingStyle.BackColor2 = Color.White
        grid.Splits(0).HeadingStyle.GradientMode = C1.Win.C1TrueDBGrid.GradientModeEnum.VerticalCenter
        grid.Splits(0).HeadingStyle.Font = New Font("Tahoma", 8, FontStyle.Regular)
        grid.Splits(0).RecordSelectorStyle.BackColor = Color.Orange
        grid.Splits(0).RecordSelectorStyle.BackColor2 = Color.NavajoWhite
        grid.Splits(0).RecordSelectorStyle.GradientMode = C1.Win.C1TrueDBGrid.GradientModeEnum.HorizontalCenter
        grid.Splits(0).HighLightRowStyle.BackColor = Color.NavajoWhite
        grid.Splits(0).HighLightRowStyle.BackColor2 = Color.White
        grid.Splits(0).HighLightRowStyle.GradientMode = C1.Win.C1TrueDBGrid.GradientModeEnum.VerticalCenter
        grid.Splits(0).SelectedStyle.BackColor = Color.Orange
        grid.Splits(0).SelectedStyle.BackColor2 = Color.White
        grid.Splits(0).SelectedStyle.GradientMode = C1.Win.C1TrueDBGrid.GradientModeEnum.VerticalCenter
        grid.Splits(0).FooterStyle.BackColor = Color.White
        grid.Splits(0).FooterStyle.BackColor2 = Color.NavajoWhite
        grid.Splits(0).FooterStyle.GradientMode = C1.Win.C1TrueDBGrid.GradientModeEnum.VerticalCenter
        grid.Styles.Item("Group").BackColor = Color.NavajoWhite
        grid.Styles.Item("Group").BackColor2 = Color.White
        grid.Styles.Item("Group").GradientMode = C1.Win.C1TrueDBGrid.GradientModeEnum.HorizontalCenter
        grid.Splits(0).Style.Font = New Font("Tahoma", 7)
        grid.FilterBar = True
        grid.Refresh()
    End Sub
    ''' <summary>
    ''' Flat white preset with black text and no gradients, except on selected rows and the footer.
    ''' </summary>
    Public Sub CargarEstilosGridVistaPrevia(ByVal grid As C1.Win.C1TrueDBGrid.C1TrueDBGrid)
        Try


            grid.Splits(0).CaptionStyle.BackColor = Color.White
            grid.Splits(0).CaptionStyle.GradientMode = C1.Win.C1TrueDBGrid.GradientModeEnum.None
            grid.Splits(0).CaptionStyle.Font = New Font("Tahoma", 8, FontStyle.Bold)
            grid.Splits(0).CaptionStyle.ForeColor = Color.Black
            grid.Splits(0).HeadingStyle.BackColor = Color.White
            grid.Splits(0).HeadingStyle.GradientMode = C1.Win.C1TrueDBGrid.GradientModeEnum.None
            grid.Splits(0).HeadingStyle.Font = New Font("Tahoma", 8, FontStyle.Regular)
            grid.Splits(0).HeadingStyle.ForeColor = Color.Black
            grid.Splits(0).RecordSelectorStyle.BackColor = Color.White
            grid.Splits(0).RecordSelectorStyle.GradientMode = C1.Win.C1TrueDBGrid.GradientModeEnum.None
            grid.Splits(0).HighLightRowStyle.BackColor = Color.White
            grid.Splits(0).HighLightRowStyle.GradientMode = C1.Win.C1TrueDBGrid.GradientModeEnum.None
            grid.Splits(0).SelectedStyle.BackColor = Color.Orange
            grid.Splits(0).SelectedStyle.BackColor2 = Color.White
            grid.Splits(0).SelectedStyle.GradientMode = C1.Win.C1TrueDBGrid.GradientModeEnum.VerticalCenter
            grid.Splits(0).FooterStyle.BackColor = Color.White
            grid.Splits(0).FooterStyle.BackColor2 = Color.Lavender
            grid.Splits(0).FooterStyle.GradientMode = C1.Win.C1TrueDBGrid.GradientModeEnum.VerticalCenter
            grid.Styles.Item("Group").BackColor = Color.White
            grid.Styles.Item("Group").BackColor2 = Color.White
            grid.Styles.Item("Group").GradientMode = C1.Win.C1TrueDBGrid.GradientModeEnum.None
            grid.Styles.Item("Group").ForeColor = Color.Black

            grid.Splits(0).Style.Font = New Font("Tahoma", 7)
            grid.Splits(0).Style.ForeColor = Color.Black
            grid.FilterBar = True
            grid.Refresh()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Shows a print preview of the grid's current view, with the split caption moved into the page
    ''' header and today's short date centred in the footer. The caption is blanked during the
    ''' preview and put back afterwards, then the blue preset (esTabla True) or the orange one is
    ''' reapplied.
    ''' </summary>
    Public Sub CargarVistaPrevia(ByVal grid As C1.Win.C1TrueDBGrid.C1TrueDBGrid, ByVal esTabla As Boolean)
        grid.PrintInfo.RepeatSplitHeaders = True
        grid.PrintInfo.RepeatColumnHeaders = True
        grid.PrintInfo.UseGridColors = False
        grid.PrintInfo.PageSettings.Margins.Bottom = 15
        grid.PrintInfo.PageSettings.Margins.Left = 15
        grid.PrintInfo.PageSettings.Margins.Right = 15
        grid.PrintInfo.PageSettings.Margins.Top = 20
        grid.PrintInfo.ShowProgressForm = False 'False to supress the page progress dialog
        grid.PrintInfo.ShowOptionsDialog = False
        grid.PrintInfo.PageFooterStyle.HorizontalAlignment = C1.Win.C1TrueDBGrid.AlignHorzEnum.Center
        grid.PrintInfo.PageFooter = Date.Now.ToShortDateString
        ' The caption is saved here so it can be restored after the preview.
        Dim NombreTabla As String = grid.Splits(0).Caption
        grid.Splits(0).Caption = ""
        grid.PrintInfo.ShowSelection = True
        grid.PrintInfo.PageHeader = NombreTabla
        grid.PrintInfo.PrintPreview() 'print preview of grid's current view
        grid.Splits(0).Caption = NombreTabla
        If esTabla = True Then
            CargarEstilosGridAzul(grid)
        Else
            CargarEstilosGridNaranja(grid)
        End If
    End Sub
#End Region
#Region "RUTINAS PARA CONCEPTUAR EL GRID"
    ''' <summary>
    ''' Clears every grid column first, then rebuilds them from metadata. For P and S the SQL or
    ''' procedure text is parsed for its tables; for T the text is used directly as the table name.
    ''' Any other value, including FormTABLA, leaves the grid with no columns; CargarGrid changes
    ''' FormTABLA to P before calling, so that case does not arrive from there. ParamCaso only
    ''' matters for procedures.
    ''' </summary>
    Private Sub BuscarTablasConsulta(ByVal DTConsulta As DataTable, ByVal GridACargar As C1.Win.C1TrueDBGrid.C1TrueDBGrid, ByVal TipoConsulta As tipoConsulta, ByVal ConsultaSQL As String, Optional ByVal ParamCaso As String = "")
        Dim NombreTabla As String
        Try
            GridACargar.Columns.Clear()
            Select Case TipoConsulta
                Case tipoConsulta.P 'si es un procedimiento almacenado
                    BuscarTablasEnSelect(ConsultaSQL, ParamCaso, GridACargar, TipoConsulta)
                Case tipoConsulta.S 'SI ES UN SELECT
                    BuscarTablasEnSelect(ConsultaSQL, ParamCaso, GridACargar, TipoConsulta)
                Case tipoConsulta.T 'SI YO MANDO UNA TABLA
                    NombreTabla = ConsultaSQL
                    BuscarColumnas(NombreTabla, GridACargar)

            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbNewLine & ex.Source.ToString & vbNewLine & vbNewLine & ex.GetBaseException.ToString & vbNewLine & ex.StackTrace.ToString, "Cargar Grid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Finds each table named in a query, after FROM and then after every JOIN, and calls
    ''' BuscarColumnas for it, so the grid gets its columns table by table in query order. For
    ''' procedures the text comes from syscomments, which can split a long body over several rows;
    ''' those rows are joined back in the order returned. Each table name is searched for within at
    ''' most 75 characters after its keyword.
    ''' </summary>
    Private Sub BuscarTablasEnSelect(ByVal NombreProc As String, ByVal ParamCaso As String, ByVal GridACargar As C1.Win.C1TrueDBGrid.C1TrueDBGrid, ByVal TipoConsulta As tipoConsulta)
        Try
            Dim primeracoma As Integer, campos As Integer
            Dim cadenafrom As String, NombreTabla As String, StrsqlUnion As String, TextoProc As String
            Select Case TipoConsulta
                Case tipoConsulta.P, tipoConsulta.FormTABLA
                    Dim dtTabla As New DataTable
                    Dim ultima As Integer
                    Dim inicio As Integer
                    StrsqlUnion = "SELECT  syscomments.text FROM  sysobjects INNER JOIN syscomments ON sysobjects.id = syscomments.id  WHERE (sysobjects.name = N'" & Replace(NombreProc, "'", "''") & "')"
                    dtTabla = Conexion.CargarDataTable(StrsqlUnion)
                    TextoProc = ""
                    For in1 As Integer = 0 To dtTabla.Rows.Count - 1
                        TextoProc = TextoProc & dtTabla.Rows(in1).Item(0).ToString
                    Next
                    ' With a caso value, the text is cut to that case's section: from the first
                    ' occurrence of ParamCaso up to the next "@caso", or to the end. Example:
                    ' "...@caso='Lista' SELECT ... FROM Cli ... IF @caso='Ficha'..." with
                    ' ParamCaso "Lista" keeps "Lista' SELECT ... FROM Cli ... IF ". If ParamCaso
                    ' is absent, inicio is 0, InStr raises, and the catch reports it.
                    If ParamCaso <> "" Then
                        inicio = InStr(TextoProc, ParamCaso)
                        ultima = InStr(inicio, TextoProc, "@caso")
                        If ultima > 0 Then
                            TextoProc = Mid(TextoProc, inicio, ultima - inicio)
                        Else
                            TextoProc = Mid(TextoProc, inicio)
                        End If
                    End If
                Case tipoConsulta.S
                    TextoProc = NombreProc
                Case Else
                    TextoProc = "REVISAR PARAMETROS"
            End Select
            ' campos = 1 marks the first pass, which looks for FROM. Each later pass holds the
            ' position of a JOIN found after the previous position, and the loop ends when no
            ' further JOIN exists. If there is no FROM, Mid receives a start of 0 and throws, and
            ' the catch reports it.
            campos = 1
            Do While campos > 0
                ' On the first pass the table name ends where an INNER, LEFT or RIGHT join starts;
                ' on later passes it ends at ON.
                If campos = 1 Then
                    campos = InStr(campos, TextoProc, "FROM")
                    cadenafrom = Mid(TextoProc, campos, 75)
                    primeracoma = BuscarUnionTablas(cadenafrom)
                Else
                    cadenafrom = Mid(TextoProc, campos, 75)
                    primeracoma = BuscarPalabraON(cadenafrom)
                End If
                ' The returned offsets already subtract the keyword width, so Mid from 5 lands on
                ' the name. For "FROM Cli INNER JOIN ...", INNER is at 10, BuscarUnionTablas gives
                ' 5, and Mid(cadenafrom, 5, 5) is " Cli " before spaces are stripped.
                If primeracoma > 0 Then
                    NombreTabla = BuscarNombreTabla(Mid(cadenafrom, 5, primeracoma))
                Else
                    ' No join in this stretch, so the name ends at the first WHERE, GROUP or
                    ' ORDER, checked in that order, or runs to the end of the 75-character window.
                    ' Example: in "FROM Cli WHERE ...", WHERE is at 10, so Mid(cadenafrom, 5, 5)
                    ' gives " Cli ".
                    Dim rojo As Integer
                    Dim azul As Integer
                    Dim verde As Integer
                    rojo = InStr(cadenafrom, "WHERE")
                    azul = InStr(cadenafrom, "GROUP")
                    verde = InStr(cadenafrom, "ORDER")
                    If rojo > 0 Then
                        NombreTabla = BuscarNombreTabla(Mid(cadenafrom, 5, rojo - 5))
                    ElseIf azul > 0 Then
                        NombreTabla = BuscarNombreTabla(Mid(cadenafrom, 5, azul - 5))
                    ElseIf verde > 0 Then
                        NombreTabla = BuscarNombreTabla(Mid(cadenafrom, 5, verde - 5))
                    Else
                        NombreTabla = BuscarNombreTabla(Mid(cadenafrom, 5))
                    End If
                End If
                ' Every table found, including those only joined, adds its captioned columns.
                ' BuscarColumnas appends them, so column order follows the query.
                BuscarColumnas(NombreTabla, GridACargar)
                campos = InStr(campos + 1, TextoProc, "JOIN")
            Loop
            ' Rebind(True) binds to the data again while holding the columns just added.
            GridACargar.Rebind(True)
            GridACargar.Refresh()
            GridACargar.RefreshCol()
            GridACargar.RefreshRow()
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbNewLine & ex.Source.ToString & vbNewLine & vbNewLine & ex.GetBaseException.ToString & vbNewLine & ex.StackTrace.ToString, "Cargar Grid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the position of the first ON in a JOIN window minus 4, or 0 when there is none. The
    ''' minus 4 turns it into a length for Mid starting at 5: in "JOIN Cli ON ...", ON is at 10,
    ''' giving 6, and Mid from 5 for 6 characters is " Cli O", whose last character
    ''' BuscarNombreTabla does not read.
    ''' </summary>
    Private Function BuscarPalabraON(ByVal Texto As String) As Integer
        Try

            BuscarPalabraON = InStr(Texto, "ON")
            If BuscarPalabraON > 0 Then
                BuscarPalabraON = BuscarPalabraON - 4
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message & vbNewLine & ex.Source.ToString & vbNewLine & vbNewLine & ex.GetBaseException.ToString & vbNewLine & ex.StackTrace.ToString, "Cargar Grid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function
    ''' <summary>
    ''' Cleans a fragment into a table name. It reads characters 1 to Len - 1, drops carriage
    ''' returns, line feeds, tabs and spaces, and keeps the rest. If the result contains an
    ''' underscore, only the part after the first one is kept, so "Alias_Cli" gives "Cli". The final
    ''' character is never read; the callers' offsets end each fragment one character past the name.
    ''' </summary>
    Private Function BuscarNombreTabla(ByVal TextoFinal As String) As String
        Try
            Dim NombreCampo As String, Letra As String
            Dim i As Integer, pos As Integer
            NombreCampo = ""
            For i = 1 To Len(TextoFinal) - 1
                Letra = Mid(TextoFinal, i, 1)
                Select Case Letra
                    Case Chr(13)
                    Case Chr(10)
                    Case Chr(9)
                    Case Chr(32)
                    Case Else
                        NombreCampo = NombreCampo & Letra
                End Select
            Next
            pos = InStr(NombreCampo, "_")
            If pos > 0 Then
                NombreCampo = Microsoft.VisualBasic.Right$(NombreCampo, Len(NombreCampo) - pos)
            End If
            Return NombreCampo
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbNewLine & ex.Source.ToString & vbNewLine & vbNewLine & ex.GetBaseException.ToString & vbNewLine & ex.StackTrace.ToString, "Buscar Nombre Tabla", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function
    ''' <summary>
    ''' Looks for INNER, then LEFT, then RIGHT, and returns the first one found minus 5, or 0 if
    ''' none. The result is the length of the name stretch after "FROM". The keyword checked first
    ''' wins even if another one appears earlier in the text.
    ''' </summary>
    Private Function BuscarUnionTablas(ByVal Texto As String) As Integer
        Try
            BuscarUnionTablas = InStr(Texto, "INNER")
            If BuscarUnionTablas = 0 Then
                BuscarUnionTablas = InStr(Texto, "LEFT")
                If BuscarUnionTablas = 0 Then
                    BuscarUnionTablas = InStr(Texto, "RIGHT")
                    If BuscarUnionTablas > 0 Then
                        BuscarUnionTablas = BuscarUnionTablas - 5
                    End If
                Else
                    BuscarUnionTablas = BuscarUnionTablas - 5
                End If
            Else
                BuscarUnionTablas = BuscarUnionTablas - 5
            End If
            Return BuscarUnionTablas
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbNewLine & ex.Source.ToString & vbNewLine & vbNewLine & ex.GetBaseException.ToString & vbNewLine & ex.StackTrace.ToString, "Buscar Union Tablas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function
    ''' <summary>
    ''' Adds one grid column for each table column that has a non-empty extended property, in the
    ''' table's column order; columns without one are not shown. The caption is the value (item 3)
    ''' of the first property row ordered by objtype, and the data field is the column name. A table
    ''' not found in sysobjects yields no rows and adds nothing.
    ''' </summary>
    Private Sub BuscarColumnas(ByVal NombreTabla As String, ByVal GridACargar As C1.Win.C1TrueDBGrid.C1TrueDBGrid)
        Try
            Dim dtColumnas As New DataTable
            Dim dtCampo As New DataTable
            Dim cont As Integer
            Dim variable As C1.Win.C1TrueDBGrid.C1DataColumn
            dtColumnas = Conexion.CargarDataTable("SELECT  syscolumns.name, syscolumns.prec, syscolumns.xusertype " & _
            " FROM    sysobjects INNER JOIN syscolumns ON sysobjects.id = syscolumns.id " & _
            " WHERE   (sysobjects.name = N'" & Replace(NombreTabla, "'", "''") & "') ORDER BY syscolumns.colorder")
            For cont = 0 To dtColumnas.Rows.Count - 1
                dtCampo = Conexion.CargarDataTable("SELECT   *  " & _
                    " FROM   ::fn_listextendedproperty (NULL, 'user', 'dbo','table'  ,'" & Replace(NombreTabla, "'", "''") & "', 'column', null)  " & _
                    " WHERE Value <>''  " & _
                    " AND ObjName='" & Replace(dtColumnas.Rows(cont).Item(0).ToString, "'", "''") & "'" & _
                    " ORDER BY objtype")

                If dtCampo.Rows.Count > 0 Then
                    variable = New C1.Win.C1TrueDBGrid.C1DataColumn
                    variable.FilterEscape = "*"
                    variable.Caption = dtCampo.Rows(0).Item(3).ToString
                    variable.DataField = dtColumnas.Rows(cont).Item(0).ToString
                    ' The same column of a second joined table (PersResponsable.Nombre, PersImplicado.Nombre) is Nombre1 in the data.
                    For Each anterior As C1.Win.C1TrueDBGrid.C1DataColumn In GridACargar.Columns
                        If anterior.DataField = variable.DataField Then variable.DataField = variable.DataField & "1"
                    Next
                    GridACargar.Columns.Add(variable)
                    GridACargar.Splits(0).DisplayColumns(variable).Visible = True
                    GridACargar.Splits(0).DisplayColumns(variable).AutoSize()
                    GridACargar.Splits(0).DisplayColumns(variable).Merge = C1.Win.C1TrueDBGrid.ColumnMergeEnum.Restricted
                    Dim tipo As Integer
                    ' xusertype picks the format: 104 shows a centred checkbox, 58 and 61 a
                    ' day/month/year date, 62 two decimals with grouping, right-aligned, and 56
                    ' right alignment only. Any other code keeps the grid's default.
                    tipo = dtColumnas.Rows(cont).Item(2)
                    Select Case tipo
                        Case 104 'No se definirá nunca manualmente en las columnas del select para formatear el resto
                            variable.ValueItems.Presentation = C1.Win.C1TrueDBGrid.PresentationEnum.CheckBox
                            GridACargar.Splits(0).DisplayColumns(variable).Style.HorizontalAlignment = C1.Win.C1TrueDBGrid.AlignHorzEnum.Center
                        Case 58 'No se definirá nunca manualmente en las columnas del select para formatear el resto
                            variable.NumberFormat = "dd/MM/yyyy"
                        Case 61 'No se definirá nunca manualmente en las columnas del select para formatear el resto
                            variable.NumberFormat = "dd/MM/yyyy"
                        Case 62 'No se definirá nunca manualmente en las columnas del select para formatear el resto
                            variable.NumberFormat = "#,##0.00"
                            GridACargar.Splits(0).DisplayColumns(variable).Style.HorizontalAlignment = C1.Win.C1TrueDBGrid.AlignHorzEnum.Far

                        Case 56 'No se definirá nunca manualmente en las columnas del select para formatear el resto
                            GridACargar.Splits(0).DisplayColumns(variable).Style.HorizontalAlignment = C1.Win.C1TrueDBGrid.AlignHorzEnum.Far
                    End Select
                End If

            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbNewLine & ex.Source.ToString & vbNewLine & vbNewLine & ex.GetBaseException.ToString & vbNewLine & ex.StackTrace.ToString, "Cargar Grid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region
#Region "FUNCIONES DE ABRIR VENTANAS"
    ''' <summary>
    ''' Opens formAbrir relative to formDueño in one of three ways. Busqueda shows it modally,
    ''' centred over the owner, and returns only when it closes. Normal makes it an MDI child that
    ''' fills the owner and returns at once, which needs formDueño to be an MDI container.
    ''' NormalModal is modal, docked to fill and not centred. Any other number does nothing.
    ''' </summary>
    Public Sub AbrirVentana(ByVal formAbrir As Form, ByVal formDueño As Form, Optional ByVal tipo As tipoFormulario = tipoFormulario.Busqueda)
        Select Case tipo
            Case tipoFormulario.Busqueda
                formAbrir.Owner = formDueño
                formAbrir.ShowInTaskbar = False
                formAbrir.StartPosition = FormStartPosition.CenterParent
                formAbrir.ShowDialog()
            Case tipoFormulario.Normal
                formAbrir.MdiParent = formDueño
                formAbrir.Dock = DockStyle.Fill
                formAbrir.Show()
            Case tipoFormulario.NormalModal
                formAbrir.Owner = formDueño
                formAbrir.ShowInTaskbar = False
                formAbrir.StartPosition = FormStartPosition.Manual
                formAbrir.Dock = DockStyle.Fill
                formAbrir.ShowDialog()
        End Select
    End Sub
#End Region
#Region "FUNCIONES DE TIENE VISTA FICHA/TABLA"
    ''' <summary>
    ''' Returns idConDiseño of the user's predefined design for this form and query, or -1 when
    ''' there is none. If several rows match, the first one returned wins. On an exception a message
    ''' is shown and the Integer default 0 is returned.
    ''' </summary>
    Public Function TieneVista(ByVal IdUsuario As Integer, ByVal NombreForm As String, ByVal IdConsulta As Integer) As Integer
        Try
            Dim dt As New DataTable
            Dim IdConDiseño As Integer
            Dim sql As String
            sql = "SELECT  idcondiseño" & _
                 " FROM ConDiseño WHERE idCfgUsuario=" & IdUsuario & _
                 " AND NombreFormulario='" & Replace(NombreForm, "'", "''") & "' AND idConsulta=" & IdConsulta & _
                 " AND Predefinida=1  "
            dt = Conexion.CargarDataTable(sql)
            If dt.Rows.Count > 0 Then
                IdConDiseño = dt.Rows(0).Item(0)
                Return IdConDiseño
            Else
                Return -1
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbNewLine & ex.Source.ToString & vbNewLine & vbNewLine & ex.GetBaseException.ToString & vbNewLine & ex.StackTrace.ToString, "Tiene Vista Tabla", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function
    ''' <summary>
    ''' Same lookup, but keyed on the case name instead of the query id; returns -1 when there is
    ''' none and 0 after an error.
    ''' </summary>
    Public Function TieneVista(ByVal IdUsuario As Integer, ByVal Caso As String, ByVal NombreForm As String) As Integer
        Try
            Dim dt As New DataTable
            Dim IdConDiseño As Integer
            Dim sql As String
            sql = "SELECT  idConDiseño" & _
                " FROM ConDiseño WHERE idCfgUsuario=" & IdUsuario & _
                " AND NombreFormulario='" & Replace(NombreForm, "'", "''") & "' AND Predefinida=1" & _
                "AND NombreCaso ='" & Replace(Caso, "'", "''") & "'"
            dt = Conexion.CargarDataTable(sql)
            If dt.Rows.Count > 0 Then
                IdConDiseño = dt.Rows(0).Item(0)
                Return IdConDiseño
            Else
                Return -1
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbNewLine & ex.Source.ToString & vbNewLine & vbNewLine & ex.GetBaseException.ToString & vbNewLine & ex.StackTrace.ToString, "Tiene Vista FICHA", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function
    ''' <summary>
    ''' Broadest lookup, by user and form only: any predefined design of the form matches and the
    ''' first row wins. Returns -1 when there is none and 0 after an error.
    ''' </summary>
    Public Function TieneVista(ByVal IdUsuario As Integer, ByVal NombreForm As String) As Integer
        Try
            Dim dt As New DataTable
            Dim IdConDiseño As Integer
            Dim sql As String
            sql = "SELECT  idConDiseño" & _
                " FROM ConDiseño WHERE idCfgUsuario=" & IdUsuario & _
                " AND NombreFormulario='" & Replace(NombreForm, "'", "''") & "' AND Predefinida=1"
            dt = Conexion.CargarDataTable(sql)
            If dt.Rows.Count > 0 Then
                IdConDiseño = dt.Rows(0).Item(0)
                Return IdConDiseño
            Else
                Return -1
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbNewLine & ex.Source.ToString & vbNewLine & vbNewLine & ex.GetBaseException.ToString & vbNewLine & ex.StackTrace.ToString, "Tiene Vista FICHA", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function
#End Region
#End Region
End Class
