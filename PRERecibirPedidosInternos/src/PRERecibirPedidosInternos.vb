' Gathers closed internal orders and their lines from every site listed in cfgEmpSede into one
' grid, lets the user change an order's state on its origin site, and, for received orders, turns
' the selected lines into outgoing internal shipments and lowers warehouse stock. Load builds the
' action menu, fills the grid with the default filter, binds the two state combos and puts a
' warehouse button in the Almacen column. Picking a filter state runs CasosEstados, which reloads
' the grid for that state and rebuilds the menu. EjecutarProceso receives the chosen action name
' and works on dtFilasSeleccionadas. After a state change it refreshes the grid through
' CasosEstados. The shipment action reads a TmpEnvAlm table that this code does not create, so
' that table must already hold the quantities and warehouses per material, and it is dropped at
' the end.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid

Public Class PRERecibirPedidosInternos
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid

    Dim NGSQL As New NEGGeneralAdvGrid.SQL
    Dim NGFicha As New NEGFichas.General
    Dim NGGeneral As New NEGGeneral.General
    Dim NGGRID As New NEGGeneralAdvGrid.Grid
    ''' <summary>
    ''' Rebuilt for each site while loading and for each selected row while changing state, each
    ''' time pointing at that site's IP and databases; only the last one built stays referenced.
    ''' </summary>
    Dim NGRemoto As NEGFichas.Remoto
    Dim NGFICHAS As NEGFichas.General


    ''' <summary>
    ''' Read as a guard in gv_FocusedColumnChanged; whole-order ticking runs only while it is 0.
    ''' </summary>
    Private pasada As Integer
    ''' <summary>
    ''' Reset to Nothing at the start of each CREAR ENVIO run, so the guard against repeated headers
    ''' covers only that run.
    ''' </summary>
    Private Piant As String

    ''' <summary>
    ''' CargarAdvancedGrid must run before crearBoton, because the Almacen column only exists once
    ''' the grid is bound to the query result.
    ''' </summary>
    Private Sub EA_RecibirPedidosInternos_T_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tipoPantalla = enumTipoPantalla.GRID
        ControlAlmacen = True

        ' The item's Name, lowercased, is what the "cambiarestado" case of EjecutarProceso
        ' matches.
        CmBtnEjecutarProceso.Items.Add("CAMBIAR ESTADO")
        CmBtnEjecutarProceso.Items(0).Name = "CambiarEstado"

        CargarAdvancedGrid(1, "TODOS")
        cargarCombos()
        crearBoton()
    End Sub

    ''' <summary>
    ''' For each site row, opens a connection to that site, runs the chosen query and copies its
    ''' rows into TablaServer, so the grid shows one merged list of all sites. Any exception, such
    ''' as one unreachable site, ends the whole load before the data source is replaced, so the grid
    ''' keeps its previous contents and the message is shown.
    ''' </summary>
    Private Sub CargarAdvancedGrid(ByVal idCaso As Integer, ByVal Caso As String)

        Dim dt As DataTable
        Dim TablaServer As DataTable
        Dim TablaRemota As DataTable = Nothing

        Dim BBDDDatos As String
        Dim BBDDSEGURIDAD As String
        Dim IP As String
        Dim BD As String

        Try
            TablaServer = New DataTable

            ' The loop reads these columns by position: 0 is the IP, 1 the data database, 2 the
            ' security database and 3 the name. Changing their order here changes what each
            ' variable gets.
            dt = NGSQL.EjecutarSelect("SELECT IP, BBDDDatos, BBDDSeguridad, Nombre FROM cfgEmpSede")

            For i = 0 To dt.Rows.Count - 1
                IP = dt.Rows(i).Item(0)
                BBDDDatos = dt.Rows(i).Item(1)
                BBDDSEGURIDAD = dt.Rows(i).Item(2)
                BD = dt.Rows(i).Item(3)

                NGRemoto = New NEGFichas.Remoto(IP, BBDDDatos, BBDDSEGURIDAD)

                ' Any other Caso filters on the state id instead. For example, CasosEstados
                ' passing (2, "ESTADO") gives WHERE idTipEstadoPedInterno = 2.
                If Caso = "TODOS" Then
                    ' The computed Seleccion bit gives the grid a checkbox column that starts
                    ' unticked. SELECT * over the three joined tables returns one row per order
                    ' line and repeats some column names. The DataTable renames the second
                    ' idTipEstadoPedInterno to idTipEstadoPedInterno1, which is hidden below.
                    TablaRemota = NGRemoto.EjecutarSelect("SELECT cast (0 as bit) as Seleccion, * FROM PedInterno " & _
                                                    "LEFT OUTER JOIN PedInternoLinea ON PedInterno.idPedInterno = PedInternoLinea.idPedInterno " & _
                                                    "LEFT OUTER JOIN TipEstadoPedInterno ON PedInterno.idTipEstadoPedInterno = TipEstadoPedInterno.idTipEstadoPedInterno " & _
                                                    "WHERE (TipEstadoPedInterno.DesTipEstadoPedInterno <> N'SERVIDO') AND (PedInterno.Cerrado = 1)")
                Else
                    Caso = "ESTADO"
                    TablaRemota = NGRemoto.EjecutarSelect("SELECT cast (0 as bit) as Seleccion, * FROM PedInterno " & _
                                                    "LEFT OUTER JOIN PedInternoLinea ON PedInterno.idPedInterno = PedInternoLinea.idPedInterno " & _
                                                    "LEFT OUTER JOIN TipEstadoPedInterno ON PedInterno.idTipEstadoPedInterno = TipEstadoPedInterno.idTipEstadoPedInterno WHERE" & _
                                                    " (TipEstadoPedInterno.IDTipEstadoPedInterno = " & idCaso & ")" & _
                                                    " AND (PedInterno.Cerrado = 1)")

                End If

                ' The schema is cloned from the first site's result even when that result has no
                ' rows, so later sites only add rows to it.
                If TablaServer.Columns.Count = 0 Then
                    TablaServer = TablaRemota.Clone
                End If
                For Each dr As DataRow In TablaRemota.Rows
                    TablaServer.ImportRow(dr)
                Next

            Next

            ' Bound once, after every site has been merged, so the grid is refreshed a single
            ' time.
            GC.DataSource = TablaServer

            GV.Columns("idPedInterno").Visible = False
            GV.Columns("idTipEstadoPedInterno").Visible = False
            GV.Columns("idTipEstadoPedInterno1").Visible = False
            GV.BestFitColumns()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarAdvancedGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Both combos list the same state table, each from its own query, so each has a separate data
    ''' source and selection. Value and display members are set before the data source is assigned.
    ''' </summary>
    Private Sub cargarCombos()
        Try
            Me.cmbFiltro.ValueMember = "idTipEstadoPedInterno"
            Me.cmbFiltro.DisplayMember = "desTipEstadoPedInterno"
            Me.cmbFiltro.DataSource = NGFicha.EjecutarSelect("SELECT * FROM TipEstadoPedInterno")

            Me.cmbCambio.ValueMember = "idTipEstadoPedInterno"
            Me.cmbCambio.DisplayMember = "desTipEstadoPedInterno"
            Me.cmbCambio.DataSource = NGFicha.EjecutarSelect("SELECT * FROM TipEstadoPedInterno")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarCombos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Changing the filter reloads the grid and rebuilds the action menu for the chosen state.
    ''' </summary>
    Private Sub cmbFiltro_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFiltro.SelectedValueChanged
        CasosEstados()
    End Sub

    ''' <summary>
    ''' Caso is lowercased before matching, so it must equal the item Name given in Load or
    ''' CasosEstados apart from case.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(ByVal Caso As String)
        Select Case Caso.ToLower
            Case "cambiarestado"

                ' Only this action warns when nothing is selected; CREAR ENVIO does nothing in
                ' that case.
                If dtFilasSeleccionadas.Rows.Count > 0 Then
                    Dim db As String
                    Dim segdb As String
                    Dim IP As String
                    Dim idEntidad As Integer
                    Dim idcfgEmpSedeOrigen As Integer
                    Dim numEstado As Integer
                    Dim dt As DataTable


                    For Each dr As DataRow In dtFilasSeleccionadas.Rows

                        idEntidad = dr.Item("idPedInterno")

                        ' The state text maps to the same ids 0 to 4 that CasosEstados uses. If
                        ' the text matches none of them, numEstado keeps the value from the
                        ' previous row, or 0 on the first row.
                        Select Case cmbCambio.Text
                            Case "PENDIENTE"
                                numEstado = 0
                            Case "RECEPCIONADO"
                                numEstado = 1
                            Case "SERVIDO"
                                numEstado = 2
                            Case "PARCIALMENTE SERVIDO"
                                numEstado = 3
                            Case "RECHAZADO"
                                numEstado = 4
                        End Select

                        ' The update goes to the order's own origin site, looked up by its id.
                        ' Rows(0) throws if that id has no cfgEmpSede row.
                        idcfgEmpSedeOrigen = dr.Item("idcfgEmpSedeOrigen")
                        dt = NGSQL.EjecutarSelect("SELECT IP, BBDDDatos, BBDDSeguridad FROM cfgEmpSede where idcfgempsede=" & idcfgEmpSedeOrigen)
                        IP = dt.Rows(0).Item(0)
                        db = dt.Rows(0).Item(1)
                        segdb = dt.Rows(0).Item(2)



                        NGRemoto = New NEGFichas.Remoto(IP, db, segdb)
                        ' For example, RECHAZADO on a line whose order came from site 3 sets the
                        ' state to 4 in site 3's PedInterno. An order with several selected lines
                        ' receives the same update once per line.
                        NGRemoto.EjecutarSQL("UPDATE PedInterno SET idTipEstadoPedInterno=" & numEstado & "WHERE IDPEDINTERNO=" & idEntidad)

                    Next

                    ' Reloads the grid with the current filter, so orders that moved to another
                    ' state disappear from view.
                    CasosEstados()
                Else
                    MessageBox.Show("Debe seleccionar alguna línea", "Ejecutar Proceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            ' Works in four steps: one EnvioInterno header per selected order, the selected lines
            ' copied into TmpFilSel, one EnvioInternoLinea per matching TmpEnvAlm row with the
            ' stock lowered, and finally the temporary tables dropped.
            Case "crearenvio"
                Dim TablaGen As DataTable
                Dim Tglobal As DataTable
                Dim cont As Integer
                Dim NumOficial As String
                Dim numid As Integer
                Dim TablaBusqueda As DataTable
                Dim numOf As String
                Dim numSiguiente As Integer
                Dim TablaEnvInt As DataTable
                Dim TablaEnvioInterno As DataTable
                Dim cantMax As Double
                Dim cantBuena As Double

                If dtFilasSeleccionadas.Rows.Count > 0 Then
                    Piant = Nothing
                    For Each dr As DataRow In dtFilasSeleccionadas.Rows

                        ' Only the newest EnvioInterno row is examined, on every pass. A new
                        ' header is created when that row belongs to no order or to another one.
                        TablaGen = NGSQL.EjecutarSelect("SELECT * FROM EnvioInterno ORDER BY idEnvioInterno desc")

                        ' If EnvioInterno has no rows, the loop body never runs and no header is
                        ' created for this row.
                        For i = 0 To TablaGen.Rows.Count - 1
                            NumOficial = dr.Item("NumOficial")
                            If IsDBNull(TablaGen.Rows(0).Item("NumPedidoInterno")) OrElse NumOficial <> TablaGen.Rows(0).Item("NumPedidoInterno") Then
                                ' Piant holds the last order number a header was made for in
                                ' this run, so the later passes over Rows(0) make no second one.
                                If Piant = NumOficial Then
                                    Continue For
                                Else
                                    ' The new header id is the newest id plus one; for example, 41
                                    ' gives 42.
                                    numid = TablaGen.Rows(0).Item("idEnvioInterno") + 1

                                    ' The sequence continues from the last five characters of the
                                    ' newest EDP number. For example, "EDP-00041" gives 41 + 1 =
                                    ' 42, which has length 2, so it is padded to "00042". With no
                                    ' EDP header on record, it starts at 00001.
                                    TablaBusqueda = NGSQL.EjecutarSelect("SELECT right(NumOficial, 5) as NO " & _
                                                                         "FROM EnvioInterno WHERE left(NumOficial, 3)='EDP' ORDER BY idEnvioInterno desc")
                                    If TablaBusqueda.Rows.Count < 1 Then
                                        numOf = "00001"
                                    Else
                                        numSiguiente = TablaBusqueda.Rows(0).Item("NO") + 1
                                        Select Case numSiguiente.ToString.Length
                                            Case 1
                                                numOf = "0000" & numSiguiente.ToString
                                            Case 3
                                                numOf = "00" & numSiguiente.ToString
                                            Case 2
                                                numOf = "000" & numSiguiente.ToString
                                            Case 4
                                                numOf = "0" & numSiguiente.ToString
                                            Case 5
                                                numOf = numSiguiente.ToString
                                        End Select
                                    End If

                                    ' The header is stored with Enviado = 0 and the date as
                                    ' invariant yyyyMMdd text. Its origin columns take the order's
                                    ' destination name and IP, and its destination columns take
                                    ' the order's origin, so the shipment runs opposite to the
                                    ' order. TextoSQL quotes every text value.
                                    NGSQL.EjecutarSQL("INSERT INTO EnvioInterno (idEnvioInterno, NumOficial, FechaEnvio, NombreOrigen, IpOrigen, NombreDestino, IpDestino, Enviado, IdCfgEmpSedeOrigen, IdCfgEmpSedeDestino, NumPedidoInterno) " & _
                                                      "VALUES(" & numid & ", '" & "EDP-" & _
                                                      numOf & "', '" & Today.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', " & "'" & TextoSQL(dr.Item("NombreDestino")) & "', '" & TextoSQL(dr.Item("IPDestino")) & "', '" & TextoSQL(dr.Item("NombreOrigen")) & "', " & "'" & TextoSQL(dr.Item("IPOrigen")) & "', 0, " & _
                                                      dr.Item("IdCfgEmpSedeDestino") & ", " & " " & dr.Item("IdCfgEmpSedeOrigen") & ", '" & TextoSQL(dr.Item("NumOficial")) & "'" & ")")
                                    ' Marks this order as done for the rest of this run.
                                    Piant = dr.Item("NumOficial")
                                End If
                            Else
                                ' The newest header already belongs to this order, so none is
                                ' added.
                                If NumOficial = TablaGen.Rows(0).Item("NumPedidoInterno") Then
                                    Continue For
                                End If
                            End If
                        Next
                    Next

                    ' Creates the staging table only if it is absent, so a leftover TmpFilSel is
                    ' reused as it stands.
                    NGSQL.EjecutarSQL("IF NOT EXISTS (select * from dbo.sysobjects where id = object_id(N'TmpFilSel') and type = 'U') " & _
                                      "BEGIN CREATE TABLE [dbo].[TmpFilSel] ([idMaterial] [int] NOT NULL ,[desLinea] [nvarchar] (4000) COLLATE Modern_Spanish_CI_AS NULL ,[CantRecibida] [float] NULL ,[idPedInternoLinea] [int] NULL ) ON [PRIMARY] " & _
                                      "END")

                    ' Stages every selected line with its received quantity. Commas are turned
                    ' into points so a value shown as 2,5 becomes the SQL literal 2.5.
                    For Each dr As DataRow In dtFilasSeleccionadas.Rows
                        NGSQL.EjecutarSQL("INSERT INTO TmpFilSel (idMaterial, desLinea, CantRecibida, idPedInternoLinea) VALUES(" & dr.Item("idMaterial") & ", " & "'" & TextoSQL(dr.Item("desLinea")) & "', " & " " & dr.Item("cantRecibida").ToString.Replace(",", ".") & ", " & _
                                          " " & dr.Item("idPedInternoLinea") & ") ")
                    Next

                    ' Pairs each TmpEnvAlm material that has a positive quantity with the staged
                    ' lines of the same material. A material staged on two lines therefore yields
                    ' two rows.
                    TablaEnvInt = NGSQL.EjecutarSelect("SELECT * FROM TmpEnvAlm LEFT OUTER JOIN " & _
                                                        "TmpFilSel ON TmpEnvAlm.idMaterial=TmpFilSel.idMaterial " & _
                                                        "WHERE cantidad>0")

                    For i = 0 To TablaEnvInt.Rows.Count - 1
                        ' Re-read on every pass because the previous pass has just inserted a
                        ' line.
                        TablaEnvioInterno = NGSQL.EjecutarSelect("SELECT * FROM EnvioInternoLinea ORDER BY IdEnvioInternoLinea desc")
                        ' The next line id is the newest one plus one; with no EnvioInternoLinea on
                        ' record, the ids start at 1.
                        If TablaEnvioInterno.Rows.Count < 1 Then
                            cont = 1
                        Else
                            cont = TablaEnvioInterno.Rows(0).Item("IdEnvioInternoLinea") + 1
                        End If

                        Tglobal = NGSQL.EjecutarSelect("SELECT * FROM ENVIOINTERNO ORDER BY IDENVIOINTERNO DESC")
                        ' Each line is attached to the newest header of its own order (the selected
                        ' row of its idPedInternoLinea and material), which is the one inserted above
                        ' for that order when a header was created.
                        NumOficial = dtFilasSeleccionadas.Select("idPedInternoLinea = " & TablaEnvInt.Rows(i).Item("idPedInternoLinea").ToString & " AND idMaterial = " & TablaEnvInt.Rows(i).Item("idMaterial").ToString)(0).Item("NumOficial").ToString
                        ' First throws if no header carries this order number.
                        numid = Tglobal.Rows.Cast(Of DataRow).First(Function(r) r.Item("NumPedidoInterno").ToString = NumOficial).Item("IdEnvioInterno")

                        ' Each line is written as already received (Recepcionado = 1). Its
                        ' Cantidad comes from TmpEnvAlm, its CantRecepcion from the staged
                        ' received quantity, and IdPedIntLinea links it back to the order line.
                        NGSQL.EjecutarSQL("INSERT INTO EnvioInternoLinea (IdEnvioInternoLinea, IdEnvioInterno, IdMaterial, desLinea, Cantidad, CantRecepcion, idAlmacen, Recepcionado, IdPedIntLinea) " & _
                                          "VALUES ( " & cont & ", " & " " & numid & ", " & " " & TablaEnvInt.Rows(i).Item("idMaterial") & ", " & "'" & TextoSQL(TablaEnvInt.Rows(i).Item("DesLinea")) & "', " & _
                                          " " & TablaEnvInt.Rows(i).Item("Cantidad").ToString.Replace(",", ".") & ", " & " " & TablaEnvInt.Rows(i).Item("CantRecibida").ToString.Replace(",", ".") & ", " & " " & TablaEnvInt.Rows(i).Item("idAlmacen") & ", " & _
                                          " 1, " & " " & TablaEnvInt.Rows(i).Item("idPedInternoLinea") & " " & ")")
                        NGSQL.EjecutarSQL("UPDATE enviointerno SET enviado=1 WHERE idenviointerno=" & numid)

                        ' Rows(0) requires a matAlmacen row for this warehouse and material, or
                        ' the step throws.
                        TablaBusqueda = NGSQL.EjecutarSelect("SELECT * FROM matAlmacen WHERE idalmacen=" & TablaEnvInt.Rows(i).Item("idalmacen") & " AND " & _
                                                                   "idMaterial=" & TablaEnvInt.Rows(i).Item("idMaterial"))
                        cantMax = TablaBusqueda.Rows(0).Item("Stock")
                        ' The new stock is the current stock minus the quantity sent; for example,
                        ' 10 - 3 = 7. The result is written back with its decimal comma turned
                        ' into a point.
                        cantBuena = cantMax - TablaEnvInt.Rows(i).Item("Cantidad")

                        NGSQL.EjecutarSQL("UPDATE matAlmacen SET stock=" & Replace(cantBuena, ",", ".") & " WHERE idalmacen=" & TablaEnvInt.Rows(i).Item("idalmacen") & " AND " & _
                                          "idMaterial=" & TablaEnvInt.Rows(i).Item("idMaterial"))
                    Next

                    TablaEnvioInterno = NGSQL.EjecutarSelect("SELECT * FROM ENVIOINTERNO ORDER BY IDENVIOINTERNO DESC")
                    numid = TablaEnvioInterno.Rows(0).Item("IdEnvioInterno")
                    ' The newest header is marked as sent, as each header that got lines was
                    ' above.
                    NGSQL.EjecutarSQL("UPDATE enviointerno SET enviado=1 WHERE idenviointerno=" & numid)
                    ' Both tables are dropped so the next run starts empty. TmpFilSel is recreated
                    ' by the run itself, but TmpEnvAlm has to be filled again before the next
                    ' shipment.
                    NGSQL.EjecutarSQL("DROP TABLE TmpEnvAlm")
                    NGSQL.EjecutarSQL("DROP TABLE TmpFilSel")
                    MsgBox("Envio Interno realizado con exito. El Stock se ha actualizado.")
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Maps the filter text to the same state ids 0 to 4 and reloads the grid with that state.
    ''' PENDIENTE and RECEPCIONADO rebuild the menu from scratch. The other states keep whatever
    ''' items remain after CrearEnvio is removed. Text that matches no state leaves the grid
    ''' unchanged.
    ''' </summary>
    Private Sub CasosEstados()
        Dim Campo As String = Me.cmbFiltro.Text
        ' Only RECEPCIONADO offers CREAR ENVIO: it is taken out here for every state and
        ' RECEPCIONADO adds it back.
        Me.CmBtnEjecutarProceso.Items.RemoveByKey("CrearEnvio")
        Select Case Campo
            Case "PENDIENTE"
                CargarAdvancedGrid(0, "ESTADO")
                Me.CmBtnEjecutarProceso.Items.Clear()
                Me.CmBtnEjecutarProceso.Items.Add("CAMBIAR ESTADO")
                Me.CmBtnEjecutarProceso.Items(0).Name = "CambiarEstado"


            Case "RECEPCIONADO"
                CargarAdvancedGrid(1, "ESTADO")
                Me.CmBtnEjecutarProceso.Items.Clear()
                Me.CmBtnEjecutarProceso.Items.Add("CAMBIAR ESTADO")
                Me.CmBtnEjecutarProceso.Items(0).Name = "CambiarEstado"
                Me.CmBtnEjecutarProceso.Items.Add("CREAR ENVIO")
                Me.CmBtnEjecutarProceso.Items(1).Name = "CrearEnvio"


            Case "SERVIDO"
                CargarAdvancedGrid(2, "ESTADO")
            Case "PARCIALMENTE SERVIDO"
                CargarAdvancedGrid(3, "ESTADO")
            Case "RECHAZADO"
                CargarAdvancedGrid(4, "ESTADO")
        End Select
    End Sub

    Private Sub gv_MouseMove(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs)

    End Sub

    ''' <summary>
    ''' Ticking a line and moving to another column ticks every line of the same NumOficial and clears
    ''' the lines of other orders, so a whole order is selected together.
    ''' </summary>
    Private Sub gv_FocusedColumnChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GV.FocusedColumnChanged
        If Me.GV.GetFocusedRowCellValue("Seleccion") = True Then
            If pasada = 0 Then
                Dim filtro As String
                filtro = Me.GV.GetRowCellValue(GV.FocusedRowHandle, "NumOficial")
                ' Handles 0 to RowCount - 1 are the rows the view currently shows, so lines hidden
                ' by a grid filter are neither ticked nor cleared.
                For i = 0 To Me.GV.RowCount - 1 Step 1
                    If Me.GV.GetRowCellValue(i, "NumOficial") = filtro Then
                        If Me.GV.GetRowCellValue(i, "Seleccion") = False Then
                            Me.GV.SetRowCellValue(i, "Seleccion", True)
                        End If
                    Else
                        Me.GV.SetRowCellValue(i, "Seleccion", False)
                    End If
                Next
            End If

        End If
    End Sub

    Private Sub gv_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GV.CellValueChanged

    End Sub

    ''' <summary>
    ''' A single editor instance is shared by the whole Almacen column; every row's button raises
    ''' the same ButtonClick handler.
    ''' </summary>
    Dim ButtonEdit_Tarea As New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Public Sub crearBoton()

        ' Removing the handler before adding it keeps exactly one subscription if crearBoton is
        ' called again.
        RemoveHandler ButtonEdit_Tarea.ButtonClick, AddressOf ButtonEdit_Tarea_ButtonClick
        AddHandler ButtonEdit_Tarea.ButtonClick, AddressOf ButtonEdit_Tarea_ButtonClick


        ButtonEdit_Tarea.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        ' A new RepositoryItemButtonEdit comes with one button, which is the one styled here.
        ButtonEdit_Tarea.Buttons(0).ToolTip = "Asociar Almacen"
        ButtonEdit_Tarea.Buttons(0).Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Combo

        ButtonEdit_Tarea.Buttons(0).Caption = "Almacen"
        ButtonEdit_Tarea.Buttons(0).ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        ButtonEdit_Tarea.Buttons(0).Appearance.BackColor = Color.Transparent
        ButtonEdit_Tarea.Buttons(0).Appearance.BorderColor = Color.Transparent

        ButtonEdit_Tarea.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat

        'Propiedades de la Columna
        GV.Columns("Almacen").ColumnEdit = ButtonEdit_Tarea
        GV.Columns("Almacen").ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways

        GV.Columns("Almacen").Width = 50
        GV.Columns("Almacen").OptionsColumn.AllowSize = False

    End Sub

    ''' <summary>
    ''' Opens almacenRela for the focused line's material and quantity, but only when the line's
    ''' state id is 1, which is the RECEPCIONADO id used elsewhere. Any other state shows a message
    ''' instead. Cantidad is converted to Integer, so a fractional quantity is rounded.
    ''' </summary>
    Public Sub ButtonEdit_Tarea_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Dim cantidad As Integer
        Dim idMaterial As Integer
        idMaterial = GV.GetRowCellValue(GV.FocusedRowHandle, "idMaterial")
        cantidad = GV.GetRowCellValue(GV.FocusedRowHandle, "Cantidad")
        Dim fo As New almacenRela(idMaterial, cantidad)
        If GV.GetRowCellValue(GV.FocusedRowHandle, "idTipEstadoPedInterno") = 1 Then
            fo.ShowDialog()
        Else
            MsgBox("El almacen de donde se enviará el stock solo se asigna en el estado recepcionado.")
        End If
    End Sub

    ''' <summary>
    ''' Convert.ToString turns Nothing and DBNull into an empty string. Doubling each quote keeps a
    ''' value such as D'Or, written as D''Or, inside a single-quoted SQL literal.
    ''' </summary>
    Private Function TextoSQL(ByVal valor As Object) As String
        Return Convert.ToString(valor).Replace("'", "''")
    End Function

End Class
