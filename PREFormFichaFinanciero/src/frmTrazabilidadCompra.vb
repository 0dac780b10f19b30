''' <summary>
''' Shows where a purchase order, a quote or a sales order leads. The constructor stores the table
''' name and record id, and on Load ObtenerDatos reads the header row and picks a view by that name.
''' A purchase order fills the grid, grouped by delivery note and invoice. A quote or sales order
''' gets a root node in Trazaview, and then cargarNodoPresupuesto or cargarNodoPV hangs the related
''' documents beneath it. Both tree loaders keep a per-call counter that names nodes "Nodo"+n, and
''' small in-memory DataTables that record which document ids already have a node, so each document
''' is drawn once.
''' </summary>
Public Class frmTrazabilidadCompra
    ''' <summary>
    ''' Id of the record being traced. It goes into the header query and, in the tree loaders, is
    ''' used as idPresupuesto or idPedVenta.
    ''' </summary>
    Private idTabla As Integer
    ''' <summary>
    ''' Table name. It is concatenated into SQL as both table and id-column name, and it selects
    ''' which view ObtenerDatos builds.
    ''' </summary>
    Private Tabla As String
    Private TablaRel As String
    ''' <summary>
    ''' Single query helper shared by every method. Each call returns a DataTable that the code
    ''' reads by column name.
    ''' </summary>
    Dim negficha As New NEGFichas.General

    ''' <summary>
    ''' Any exception here is shown as a message and not rethrown. The caller still gets a form,
    ''' whose fields stay at their defaults if InitializeComponent failed first.
    ''' </summary>
    Public Sub New(ByVal Tb As String, ByVal idTb As Integer, ByVal TbR As String)
        Try
            InitializeComponent()
            idTabla = idTb
            Tabla = Tb
            TablaRel = TbR
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Trazabilidad - Constructor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Load runs after the controls exist, so ObtenerDatos can bind the grid and add tree nodes.
    ''' </summary>
    Private Sub frmTrazabilidadCompra_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ObtenerDatos()
    End Sub

    ''' <summary>
    ''' Reads the header row of the traced record. It then chooses the view from the upper-cased
    ''' table name: a grid for purchase orders, a message and close for purchase delivery notes and
    ''' invoices, and a rooted tree for quotes and sales orders.
    ''' </summary>
    Private Sub ObtenerDatos()
        Dim dtDatos As New DataTable
        Try
            ' The id column is built from the table name. For Tabla "PedCompra" and id 7 this
            ' gives SELECT * FROM PedCompra WHERE PedCompra.idPedCompra=7, so every supported
            ' table must follow the id<Table> naming.
            dtDatos = negficha.EjecutarSelect("SELECT * FROM " & Tabla & " WHERE " & Tabla & ".id" & Tabla & "=" & idTabla, NEGGeneral.General.tipoAcceso.Vistas)

            Dim dtTraza As New DataTable
            ' Upper-casing makes the match case-insensitive. A name matching no case leaves the
            ' label, grid and tree untouched.
            Select Case Tabla.ToUpper.ToString
                Case "PEDCOMPRA"
                    ' Rows(0) assumes the record exists. With no row, the exception is caught
                    ' below and shown as a message.
                    ' The order's chain is the grid under the label: the tree, for quotes and sales orders, would cover both.
                    Trazaview.Visible = False
                    ' The header row must expose NumOficial, FechaPedido and RazonSocial. The
                    ' label joins them after the "Pedido C." prefix.
                    LbEstadioActual.Text = "Pedido C.: " & dtDatos.Rows(0)!NumOficial & " - Fecha: " & dtDatos.Rows(0)!FechaPedido & " - Cliente: " & dtDatos.Rows(0)!RazonSocial
                    ' The WHERE on idPedCompra drops any joined row without an order line, so the
                    ' result is each line of this order with its delivery note and invoice
                    ' columns. Those columns are null where none exists, and a line with several
                    ' delivery note or invoice lines gives one row per combination. Style 103
                    ' formats dates as dd/mm/yyyy.
                    dtTraza = negficha.EjecutarSelect("Select DISTINCT PedCompraLinea.idPedCompra, PedCompraLinea.idPedCompraLinea, PedCompraLinea.DesLinea as [Material / Concepto F.], PedCompraLinea.Cantidad AS [Cantidad P.C.],  AlCompraCab.idAlCompraCab, ' ' + AlCompraCab.NumOficial + ' - Fecha:' + convert(nvarchar(12),AlCompraCab.Fecha,103) AS [Albarán C.], AlCompraLin.Cantidad AS [Cantidad A.C.],  FaCompra.idFaCompra, ' ' + FaCompra.NumOficial + ' - Fecha:' + convert(nvarchar(12),FaCompra.Fecha,103) AS [Factura C.], FaCompraLin.Cantidad AS [Cantidad F.C.] FROM         PedCompraLinea FULL OUTER JOIN AlCompraLin FULL OUTER JOIN FaCompraLin FULL OUTER JOIN FaCompra ON FaCompraLin.idFaCompra = FaCompra.idFaCompra ON AlCompraLin.idAlCompraLin = FaCompraLin.idAlCompraLin FULL OUTER JOIN AlCompraCab ON AlCompraLin.idAlCompraCab = AlCompraCab.idAlCompraCab ON  PedCompraLinea.idPedCompraLinea = AlCompraLin.idPedCompraLinea WHERE idPedCompra=" & idTabla, NEGGeneral.General.tipoAcceso.Vistas)
                    ' With no lines the grid stays unbound, so the column indexes below are only
                    ' touched when columns exist.
                    If dtTraza.Rows.Count > 0 Then
                        GC.DataSource = dtTraza
                        ' Indexes follow the SELECT order: 0 idPedCompra, 1 idPedCompraLinea, 2
                        ' material, 3 ordered quantity, 4 idAlCompraCab, 5 delivery note text, 6
                        ' delivered quantity, 7 idFaCompra, 8 invoice text, 9 invoiced quantity.
                        ' Grouping 5 then 8 nests invoices inside delivery notes, and reordering
                        ' the SELECT breaks these numbers.
                        GV.Columns(5).Group()
                        GV.Columns(8).Group()
                        ' Hides the four id columns. Columns 5 and 8 are hidden too because their
                        ' values already show in the group rows, which leaves material and the
                        ' three quantities as visible columns.
                        GV.Columns(0).Visible = False
                        GV.Columns(1).Visible = False
                        GV.Columns(4).Visible = False
                        GV.Columns(7).Visible = False
                        GV.Columns(5).Visible = False
                        GV.Columns(8).Visible = False
                        ' Fitting runs after hiding, so widths are computed for the visible
                        ' columns only.
                        GV.BestFitColumns()
                    End If

                Case "ALCOMPRACAB"
                    ' The message shows and the form closes from inside Load, so nothing is
                    ' displayed for purchase delivery note headers.
                    MessageBox.Show("No disponible en esta versión de EvdeLia", "EvdeLia - Trazabilidad", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Me.Close()

                Case "FACOMPRA"
                    ' Purchase invoices are handled the same way as purchase delivery notes: a
                    ' message, then the form closes.
                    MessageBox.Show("No disponible en esta versión de EvdeLia", "EvdeLia - Trazabilidad", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Me.Close()

                Case "PRESUPUESTO"
                    ' The root key "PreBase" must match the key cargarNodoPresupuesto looks up,
                    ' and the root must exist before that call.
                    Trazaview.Nodes.Add("PreBase", "Presupuesto:" & dtDatos.Rows(0)!NumOficial & " - Fecha: " & dtDatos.Rows(0)!Fecha & " - Cliente: " & dtDatos.Rows(0)!RazonSocial)
                    cargarNodoPresupuesto()
                Case "PEDVENTA"
                    ' The root key "PVBase" must match the key cargarNodoPV looks up. The date
                    ' here is converted by the default string conversion, unlike the fixed
                    ' dd/MM/yyyy format used in the quote tree.
                    Trazaview.Nodes.Add("PVBase", "Pedido Venta:" & dtDatos.Rows(0)!NumOficial & " - Fecha: " & dtDatos.Rows(0)!Fecha & " - Cliente: " & dtDatos.Rows(0)!RazonSocial)
                    cargarNodoPV()
            End Select

        Catch ex As Exception
            ' Failures from the header query, a missing column or an empty header row all end here
            ' as a message, leaving the form partly built.
            MessageBox.Show(ex.Message, "Trazabilidad - Obtener Datos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the tree under PVBase in two passes over the sales order's lines. The first pass adds
    ''' the source quotes and the purchase orders as direct children of the root. The second adds
    ''' delivery notes as children of the root, with their invoices as grandchildren. Because of
    ''' that order, all quote and purchase order nodes come before any delivery note node.
    ''' </summary>
    Private Sub cargarNodoPV()
        'tablas
        Dim dtPresu As New DataTable
        Dim dtPL As New DataTable
        Dim dtPC As New DataTable
        Dim dtAV As New DataTable
        Dim dtFV As New DataTable
        Dim dtPedCompra, dtAlVenta, dtFaVenta As DataTable

        Try
            'columnas para el control de nodos
            dtPL.Columns.Add("idPre")
            dtPL.Columns.Add("Nodo")
            dtPC.Columns.Add("idPC")
            dtPC.Columns.Add("Nodo")
            dtAV.Columns.Add("idAV")
            dtAV.Columns.Add("Nodo")
            dtFV.Columns.Add("idFV")
            dtFV.Columns.Add("Nodo")
            dtFV.Columns.Add("idAV")

            'Recogemos el pedido entero
            dtPresu = negficha.EjecutarSelect("SELECT * FROM PedVentaLinea WHERE PedVentaLinea.idPedVenta=" & idTabla, NEGGeneral.General.tipoAcceso.Vistas)
            If dtPresu.Rows.Count > 0 Then
                Dim indice As Integer
                Dim contNodos, idTablaTmp, idLinea, idTablaTmp2, idLineaTmp, idLineaTmp2 As Integer
                Dim existeRelacion As Boolean
                Dim tablaContador As String
                Dim tablaRelacion As String
                Dim tablaActual As String

                'recorremos las lineas(en cada linea pueden venir: presupuesto, Pedido de Compra || Albaran Venta o nada)
                For index As Integer = 0 To dtPresu.Rows.Count - 1
                    idTablaTmp = dtPresu.Rows(index)!idPedVentaLinea

                    'si existe presupuesto
                    If Not IsDBNull(dtPresu.Rows(index)!idPreLinea) Then
                        idTablaTmp2 = dtPresu.Rows(index)!idPreLinea
                        'buscamos el numero oficial y la fecha del presupuesto
                        Dim dtPresuTmp As New DataTable()
                        dtPresuTmp = negficha.EjecutarSelect("SELECT * FROM Presupuesto INNER JOIN PreLinea ON Presupuesto.idPresupuesto=PreLinea.idPresupuesto WHERE PreLinea.idPreLinea=" & idTablaTmp2, NEGGeneral.General.tipoAcceso.Vistas)

                        'en esta consulta solo debería salir uno
                        If dtPresuTmp.Rows.Count > 0 Then
                            existeRelacion = False
                            For index2 As Integer = 0 To dtPresuTmp.Rows.Count - 1
                                Dim numPC As String = dtPresuTmp.Rows(index2)!NumOficial
                                Dim fechaPC As String = dtPresuTmp.Rows(index2)!Fecha
                                indice = dtPresuTmp.Rows(index2)!idPresupuesto

                                'si no existe el presupuesto insertamos el nodo
                                If dtPL.Rows.Count > 0 Then
                                    existeRelacion = False
                                    For index3 As Integer = 0 To dtPL.Rows.Count - 1
                                        If indice = dtPL.Rows(index3)!idPre Then
                                            existeRelacion = True
                                        End If
                                    Next
                                    If existeRelacion = False Then
                                        contNodos += 1
                                        ' Labels use the shared counter, not a per-type count. If
                                        ' the first node is a quote it is Nodo1 "[Pre1]", and a
                                        ' purchase order drawn next becomes Nodo2 "[PC2]".
                                        Trazaview.Nodes("PVBase").Nodes.Add("Nodo" & contNodos, "[Pre" & contNodos & "] " & numPC & " - Fecha: " & fechaPC)
                                        dtPL.Rows.Add(indice, contNodos)
                                        tablaActual = "Nodo" & contNodos
                                    End If
                                Else
                                    'en caso de que el DataTable esté vacío
                                    contNodos += 1
                                    Trazaview.Nodes("PVBase").Nodes.Add("Nodo" & contNodos, "[Pre" & contNodos & "] " & numPC & " - Fecha: " & fechaPC)
                                    dtPL.Rows.Add(indice, contNodos)
                                    tablaActual = "Nodo" & contNodos
                                End If

                            Next
                        End If
                    End If

                    dtPedCompra = New DataTable
                    ' Purchase order lines are found through their idPedVentaLinea, whether or not
                    ' the sales order line came from a quote.
                    dtPedCompra = negficha.EjecutarSelect("SELECT * FROM PEDCOMPRA INNER JOIN PEDCOMPRALINEA ON PEDCOMPRA.IDPEDCOMPRA=PEDCOMPRALINEA.IDPEDCOMPRA WHERE PEDCOMPRALINEA.IDPEDVENTALINEA=" & idTablaTmp, NEGGeneral.General.tipoAcceso.Vistas)

                    If dtPedCompra.Rows.Count > 0 Then
                        existeRelacion = False
                        For index2 As Integer = 0 To dtPedCompra.Rows.Count - 1
                            idLinea = dtPedCompra.Rows(index2)!idPedCompra
                            idLineaTmp = dtPedCompra.Rows(index2)!idPedCompraLinea
                            Dim numPC As String = dtPedCompra.Rows(index2)!NumOficial
                            Dim fechaPC As String = dtPedCompra.Rows(index2)!FechaPedido

                            If dtPC.Rows.Count > 0 Then
                                existeRelacion = False
                                For index3 As Integer = 0 To dtPC.Rows.Count - 1
                                    ' Deduplication is by purchase order header. An order that
                                    ' covers several lines of this sales order is drawn once.
                                    If idLinea = dtPC.Rows(index3)!idPC Then
                                        existeRelacion = True
                                    End If
                                Next
                                If existeRelacion = False Then
                                    contNodos += 1
                                    Trazaview.Nodes("PVBase").Nodes.Add("Nodo" & contNodos, "[PC" & contNodos & "] " & numPC & " - Fecha: " & fechaPC)
                                    dtPC.Rows.Add(idLinea, contNodos)
                                    tablaRelacion = "Nodo" & contNodos
                                End If
                            Else
                                contNodos += 1
                                Trazaview.Nodes("PVBase").Nodes.Add("Nodo" & contNodos, "[PC" & contNodos & "] " & numPC & " - Fecha: " & fechaPC)
                                dtPC.Rows.Add(idLinea, contNodos)
                                tablaRelacion = "Nodo" & contNodos
                            End If
                        Next
                    End If
                Next

                ' Second pass over the same lines, run after the first has finished. It collects
                ' delivery notes and their invoices.
                For index As Integer = 0 To dtPresu.Rows.Count - 1
                    idTablaTmp = dtPresu.Rows(index)!idPedVentaLinea

                    dtAlVenta = New DataTable
                    ' Delivery note lines made from this sales order line, joined to their header
                    ' for number and date.
                    dtAlVenta = negficha.EjecutarSelect("SELECT * FROM AlVentaLin INNER JOIN AlVenta ON AlVentaLin.idAlVenta=AlVenta.idAlVenta WHERE idPedVentaLinea=" & idTablaTmp, NEGGeneral.General.tipoAcceso.Vistas)
                    If dtAlVenta.Rows.Count > 0 Then
                        'si exste la relacion SIGUIENTE no lo insertamos
                        existeRelacion = False
                        For index2 As Integer = 0 To dtAlVenta.Rows.Count - 1
                            idLinea = dtAlVenta.Rows(index2)!idAlVenta
                            idLineaTmp = dtAlVenta.Rows(index2)!idAlVentaLin
                            Dim numPC As String = dtAlVenta.Rows(index2)!NumOficial
                            Dim fechaPC As String = dtAlVenta.Rows(index2)!Fecha

                            If dtAV.Rows.Count > 0 Then
                                existeRelacion = False
                                For index3 As Integer = 0 To dtAV.Rows.Count - 1
                                    If idLinea = dtAV.Rows(index3)!idAV Then
                                        existeRelacion = True
                                        ' An existing delivery note node is reused as the parent
                                        ' for invoices found through this row, so its invoices
                                        ' attach to the node drawn earlier.
                                        tablaContador = "Nodo" & dtAV.Rows(index3)!Nodo
                                    End If
                                Next
                                If existeRelacion = False Then
                                    contNodos += 1
                                    Trazaview.Nodes("PVBase").Nodes.Add("Nodo" & contNodos, "[AV" & contNodos & "] " & numPC & " - Fecha: " & fechaPC)
                                    dtAV.Rows.Add(idLinea, contNodos)
                                    ' A new delivery note node becomes the parent key used by the
                                    ' invoice loop just below.
                                    tablaContador = "Nodo" & contNodos
                                End If
                            Else
                                contNodos += 1
                                Trazaview.Nodes("PVBase").Nodes.Add("Nodo" & contNodos, "[AV" & contNodos & "] " & numPC & " - Fecha: " & fechaPC)
                                dtAV.Rows.Add(idLinea, contNodos)
                                tablaContador = "Nodo" & contNodos
                            End If

                            dtFaVenta = New DataTable
                            ' Invoices are looked up per delivery note line (idLineaTmp), not per
                            ' delivery note header.
                            dtFaVenta = negficha.EjecutarSelect("SELECT * FROM FaVentaLin INNER JOIN FaVenta ON FaVentaLin.idFaVenta=FaVenta.idFaVenta WHERE idAlVentaLin=" & idLineaTmp, NEGGeneral.General.tipoAcceso.Vistas)
                            If dtFaVenta.Rows.Count > 0 Then
                                existeRelacion = False
                                For index3 As Integer = 0 To dtFaVenta.Rows.Count - 1

                                    idTablaTmp2 = dtFaVenta.Rows(index3)!idFaVenta
                                    idLineaTmp2 = dtFaVenta.Rows(index3)!idFaVentaLin
                                    Dim numPC2 As String = dtFaVenta.Rows(index3)!NumOficial
                                    Dim fechaPC2 As String = dtFaVenta.Rows(index3)!Fecha
                                    If dtFV.Rows.Count > 0 Then
                                        existeRelacion = False
                                        For index4 As Integer = 0 To dtFV.Rows.Count - 1
                                            ' Duplicates are judged on the pair of invoice id and
                                            ' delivery note id. An invoice billing two delivery
                                            ' notes appears once under each of them, but only once
                                            ' under the same one.
                                            If idTablaTmp2 = dtFV.Rows(index4)!idFV AndAlso idLinea = dtFV.Rows(index4)!idAV Then
                                                existeRelacion = True
                                            End If
                                        Next
                                        If existeRelacion = False Then
                                            contNodos += 1
                                            ' The invoice hangs under the delivery note node named
                                            ' by tablaContador, which is looked up among the
                                            ' root's direct children.
                                            Trazaview.Nodes("PVBase").Nodes(tablaContador).Nodes.Add("Nodo" & contNodos, "[FV" & contNodos & "] " & numPC2 & " - Fecha: " & fechaPC2)
                                            dtFV.Rows.Add(idTablaTmp2, contNodos, idLinea)
                                            tablaRelacion = "Nodo" & contNodos
                                        End If
                                    Else
                                        contNodos += 1
                                        Trazaview.Nodes("PVBase").Nodes(tablaContador).Nodes.Add("Nodo" & contNodos, "[FV" & contNodos & "] " & numPC2 & " - Fecha: " & fechaPC2)
                                        dtFV.Rows.Add(idTablaTmp2, contNodos, idLinea)
                                        tablaRelacion = "Nodo" & contNodos
                                    End If
                                Next
                            End If
                        Next

                    End If
                Next

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Trazabilidad - cargar Nodo PV", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Builds the tree under PreBase. For each quote line it finds the sales orders made from it
    ''' and draws them under the root. Each sales order node receives the purchase orders and the
    ''' delivery notes made from its lines, and each delivery note receives its sales invoices,
    ''' giving up to four levels. The tree is expanded at the end.
    ''' </summary>
    Private Sub cargarNodoPresupuesto()

        'tablas
        Dim dtPresu As New DataTable
        Dim dtPL As New DataTable
        Dim dtPC As New DataTable
        Dim dtAC As New DataTable
        Dim dtFC As New DataTable
        Dim dtAV As New DataTable
        Dim dtFV As New DataTable
        Dim dtPedVenta, dtPedCompra, dtAlVenta, dtFaVenta As DataTable

        Try
            'columnas para el control de nodos
            dtPL.Columns.Add("idPV")
            dtPL.Columns.Add("Nodo")
            dtPC.Columns.Add("idPC")
            dtPC.Columns.Add("Nodo")
            dtAC.Columns.Add("idAC")
            dtAC.Columns.Add("Nodo")
            dtFC.Columns.Add("idFC")
            dtFC.Columns.Add("Nodo")
            dtAV.Columns.Add("idAV")
            dtAV.Columns.Add("Nodo")
            dtFV.Columns.Add("idFV")
            dtFV.Columns.Add("Nodo")

            ' Counter for node keys and labels. It is local to this call, so keys restart at Nodo1
            ' each time the tree is built.
            Dim contNodos As Integer = 0

            'Recogemos las lineas del presupuesto
            dtPresu = negficha.EjecutarSelect("SELECT * FROM PreLinea WHERE idPresupuesto=" & idTabla, NEGGeneral.General.tipoAcceso.Vistas)
            If dtPresu.Rows.Count > 0 Then
                Dim idTablaTmp, idLinea, idTablaTmp2, idLineaTmp, idLineaTmp2 As Integer
                Dim existeRelacion As Boolean
                Dim tablaContador As String
                Dim tablaRelacion As String
                Dim tablaActual As String

                'recorremos las lineas(en cada linea pueden venir: pedido de venta, alabaran de venta, Factura de Venta, Pedido de Compra, Albarán de Compra, Factura de Compra)
                For index As Integer = 0 To dtPresu.Rows.Count - 1
                    idTablaTmp = dtPresu.Rows(index)!idPreLinea

                    'miramos si hay pedido de venta de producción
                    dtPedVenta = New DataTable
                    ' Sales order lines created from this quote line, with their header for number
                    ' and date.
                    dtPedVenta = negficha.EjecutarSelect("SELECT * FROM PedVentaLinea INNER JOIN PedVenta ON PedVentaLinea.idPedVenta=PedVenta.idPedVenta WHERE idPreLinea=" & idTablaTmp, NEGGeneral.General.tipoAcceso.Vistas)
                    If dtPedVenta.Rows.Count > 0 Then
                        For index2 As Integer = 0 To dtPedVenta.Rows.Count - 1
                            idLinea = dtPedVenta.Rows(index2)!idPedVenta
                            idLineaTmp = dtPedVenta.Rows(index2)!idPedVentaLinea
                            Dim numPC As String = dtPedVenta.Rows(index2)!NumOficial
                            ' Dates are formatted explicitly as day/month/year in this tree. The
                            ' same applies to the purchase order, delivery note and invoice dates
                            ' below.
                            Dim fechaPC As String = Format(dtPedVenta.Rows(index2)!Fecha, "dd/MM/yyyy")

                            If dtPL.Rows.Count > 0 Then
                                existeRelacion = False
                                For index3 As Integer = 0 To dtPL.Rows.Count - 1
                                    ' Sales orders are deduplicated by header id. When found,
                                    ' tablaContador takes the existing node's key, so later
                                    ' children of this line attach to it.
                                    If idLinea = dtPL.Rows(index3)!idPV Then
                                        existeRelacion = True
                                        tablaContador = "Nodo" & dtPL.Rows(index3)!Nodo
                                    End If
                                Next
                                If existeRelacion = False Then
                                    'insertamos fila en el datatable y en el treeview
                                    contNodos += 1
                                    Trazaview.Nodes("PreBase").Nodes.Add("Nodo" & contNodos, "[PV" & contNodos & "] " & numPC & " - Fecha: " & fechaPC)
                                    dtPL.Rows.Add(idLinea, contNodos)
                                    'la cabecera de la tabla la ponemos en una variable para que le sirva como nodo padre
                                    tablaContador = "Nodo" & contNodos
                                End If
                            Else
                                contNodos += 1
                                Trazaview.Nodes("PreBase").Nodes.Add("Nodo" & contNodos, "[PV" & contNodos & "] " & numPC & " - Fecha: " & fechaPC)
                                dtPL.Rows.Add(idLinea, contNodos)
                                tablaContador = "Nodo" & contNodos
                            End If

                            dtPedCompra = New DataTable
                            ' Purchase order lines created from this specific sales order line.
                            dtPedCompra = negficha.EjecutarSelect("SELECT * FROM PedCompraLinea INNER JOIN PedCompra ON PedCompraLinea.idPedCompra=PedCompra.idPedCompra WHERE PedCompraLinea.idPedVentaLinea=" & idLineaTmp, NEGGeneral.General.tipoAcceso.Vistas)
                            If dtPedCompra.Rows.Count > 0 Then
                                For index3 As Integer = 0 To dtPedCompra.Rows.Count - 1
                                    'si existe la relacion SIGUIENTE no lo insertamos
                                    idTablaTmp2 = dtPedCompra.Rows(index3)!idPedCompra
                                    idLineaTmp2 = dtPedCompra.Rows(index3)!idPedCompraLinea
                                    Dim numPC2 As String = dtPedCompra.Rows(index3)!NumOficial
                                    Dim fechaPC2 As String = Format(dtPedCompra.Rows(index3)!FechaPedido, "dd/MM/yyyy")
                                    If dtPC.Rows.Count > 0 Then
                                        existeRelacion = False
                                        For index4 As Integer = 0 To dtPC.Rows.Count - 1
                                            ' Purchase orders are deduplicated across the whole
                                            ' tree. One that serves two different sales orders is
                                            ' drawn only under the first one met.
                                            If idTablaTmp2 = dtPC.Rows(index4)!idPC Then
                                                existeRelacion = True
                                            End If
                                        Next
                                        If existeRelacion = False Then
                                            ' dtPL holds one row per sales order, so this scan
                                            ' matches once. The node is added under tablaContador,
                                            ' which was set above for the same sales order.
                                            For index5 As Integer = 0 To dtPL.Rows.Count - 1
                                                If dtPL.Rows(index5)!idPV = idLinea Then
                                                    contNodos += 1
                                                    Trazaview.Nodes("PreBase").Nodes(tablaContador).Nodes.Add("Nodo" & contNodos, "[PC" & contNodos & "] " & numPC2 & " - Fecha: " & fechaPC2)
                                                    dtPC.Rows.Add(idTablaTmp2, contNodos)
                                                    tablaRelacion = "Nodo" & contNodos
                                                End If
                                            Next
                                        End If
                                    Else
                                        For index5 As Integer = 0 To dtPL.Rows.Count - 1
                                            If dtPL.Rows(index5)!idPV = idLinea Then
                                                contNodos += 1
                                                Trazaview.Nodes("PreBase").Nodes(tablaContador).Nodes.Add("Nodo" & contNodos, "[PC" & contNodos & "] " & numPC2 & " - Fecha: " & fechaPC2)
                                                dtPC.Rows.Add(idTablaTmp2, contNodos)
                                                tablaRelacion = "Nodo" & contNodos
                                            End If
                                        Next
                                    End If
                                Next

                            End If

                            'Albaranes de Venta
                            dtAlVenta = New DataTable
                            ' Delivery note lines made from this sales order line.
                            dtAlVenta = negficha.EjecutarSelect("SELECT * FROM AlVentaLin INNER JOIN AlVenta ON AlVentaLin.idAlVenta=AlVenta.idAlVenta WHERE idPedVentaLinea=" & idLineaTmp, NEGGeneral.General.tipoAcceso.Vistas)
                            If dtAlVenta.Rows.Count > 0 Then
                                For index3 As Integer = 0 To dtAlVenta.Rows.Count - 1
                                    'si existe la relacion SIGUIENTE no lo insertamos
                                    idTablaTmp2 = dtAlVenta.Rows(index3)!idAlVenta
                                    idLineaTmp2 = dtAlVenta.Rows(index3)!idAlVentaLin
                                    Dim numPC2 As String = dtAlVenta.Rows(index3)!NumOficial
                                    Dim fechaPC2 As String = Format(dtAlVenta.Rows(index3)!Fecha, "dd/MM/yyyy")

                                    If dtAV.Rows.Count > 0 Then
                                        existeRelacion = False
                                        For index4 As Integer = 0 To dtAV.Rows.Count - 1
                                            If idTablaTmp2 = dtAV.Rows(index4)!idAV Then
                                                existeRelacion = True
                                                ' When the delivery note already has a node,
                                                ' tablaActual takes that node's key, so the invoices
                                                ' below attach to it.
                                                tablaActual = "Nodo" & dtAV.Rows(index4)!Nodo
                                            End If
                                        Next
                                        If existeRelacion = False Then
                                            For index5 As Integer = 0 To dtPL.Rows.Count - 1
                                                If dtPL.Rows(index5)!idPV = idLinea Then
                                                    contNodos += 1
                                                    ' The parent is found from the Nodo column of the
                                                    ' matching dtPL row, which gives the same sales
                                                    ' order node that tablaContador names.
                                                    Trazaview.Nodes("PreBase").Nodes("Nodo" & dtPL.Rows(index5)!nodo).Nodes.Add("Nodo" & contNodos, "[AV" & contNodos & "] " & numPC2 & " - Fecha: " & fechaPC2)
                                                    dtAV.Rows.Add(idTablaTmp2, contNodos)
                                                    tablaActual = "Nodo" & contNodos
                                                End If
                                            Next
                                        End If
                                    Else
                                        For index5 As Integer = 0 To dtPL.Rows.Count - 1
                                            If dtPL.Rows(index5)!idPV = idLinea Then
                                                contNodos += 1
                                                Trazaview.Nodes("PreBase").Nodes("Nodo" & dtPL.Rows(index5)!nodo).Nodes.Add("Nodo" & contNodos, "[AV" & contNodos & "] " & numPC2 & " - Fecha: " & fechaPC2)
                                                dtAV.Rows.Add(idTablaTmp2, contNodos)
                                                tablaActual = "Nodo" & contNodos
                                            End If
                                        Next

                                    End If
                                    'facturas de venta hijas de albaranes de venta
                                    dtFaVenta = New DataTable
                                    ' Invoice lines billing this delivery note line, identified by
                                    ' idLineaTmp2.
                                    dtFaVenta = negficha.EjecutarSelect("SELECT * FROM FAVENTALIN INNER JOIN FAVENTA ON FAVENTALIN.IDFAVENTA=FAVENTA.IDFAVENTA WHERE FAVENTALIN.IDALVENTALIN=" & idLineaTmp2, NEGGeneral.General.tipoAcceso.Vistas)
                                    If dtFaVenta.Rows.Count > 0 Then
                                        For index4 As Integer = 0 To dtFaVenta.Rows.Count - 1
                                            'si existe la relacion SIGUIENTE no lo insertamos
                                            idTablaTmp = dtFaVenta.Rows(index4)!idFaVenta
                                            idLineaTmp = dtFaVenta.Rows(index4)!idFaVentaLin
                                            Dim numPC3 As String = dtFaVenta.Rows(index4)!NumOficial
                                            Dim fechaPC3 As String = Format(dtFaVenta.Rows(index4)!Fecha, "dd/MM/yyyy")

                                            If dtFV.Rows.Count > 0 Then
                                                existeRelacion = False
                                                For index5 As Integer = 0 To dtFV.Rows.Count - 1
                                                    ' Invoices are deduplicated across the whole tree by
                                                    ' invoice id alone. An invoice covering two delivery
                                                    ' notes appears only under the first.
                                                    If idTablaTmp = dtFV.Rows(index5)!idFV Then
                                                        existeRelacion = True
                                                    End If
                                                Next
                                                If existeRelacion = False Then
                                                    contNodos += 1
                                                    ' The parent is the node whose key is in tablaActual,
                                                    ' the delivery note key set for this line, searched
                                                    ' through the whole tree.
                                                    Trazaview.Nodes("PreBase").Nodes.Find(tablaActual, True)(0).Nodes.Add("Nodo" & contNodos, "[FV" & contNodos & "] " & numPC3 & " - Fecha: " & fechaPC3)
                                                    ' Only the invoice id is stored and the Nodo column
                                                    ' stays empty, since the duplicate check reads only
                                                    ' idFV.
                                                    dtFV.Rows.Add(idTablaTmp)
                                                End If
                                            Else
                                                contNodos += 1
                                                ' Find searches every level below PreBase for the
                                                ' key in tablaActual, because the delivery note sits
                                                ' two levels down, under its sales order.
                                                Trazaview.Nodes("PreBase").Nodes.Find(tablaActual, True)(0).Nodes.Add("Nodo" & contNodos, "[FV" & contNodos & "] " & numPC3 & " - Fecha: " & fechaPC3)
                                                dtFV.Rows.Add(idTablaTmp)
                                            End If
                                        Next
                                    End If
                                Next
                            End If
                        Next
                    End If
                Next
            End If

            'sirve para expandir el treeview para ver todos los nodos
            For index As Integer = 0 To Trazaview.Nodes.Count - 1
                Trazaview.Nodes(index).ExpandAll()
            Next

        Catch ex As Exception
            ' A missing node key, a null field converted to String, or a query error stops the
            ' build here, and the tree keeps the nodes added so far.
            MessageBox.Show(ex.Message, "Trazabilidad - cargar Nodo Presupuesto", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The toolbar button only closes the form, and nothing is saved.
    ''' </summary>
    Private Sub TBtnEntrada_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnEntrada.Click
        Me.Close()
    End Sub
End Class
