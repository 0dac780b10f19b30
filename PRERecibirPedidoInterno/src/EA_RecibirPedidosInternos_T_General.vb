' Lists internal orders gathered from every site in cfgEmpSede, lets the user filter them by
' state, change their state at each order's origin site, and turn received orders into local
' EnvioInterno shipments that lower warehouse stock. Load fills the grid, binds the two state
' combos and adds the Almacen button to the grid. Changing cmbFiltro goes through CasosEstados,
' which reloads the grid and rebuilds the action menu, and EjecutarProceso runs the chosen action
' on dtFilasSeleccionadas. The state ids 0 to 4 used for filtering in CasosEstados are the same
' ones EjecutarProceso writes. Creating a shipment needs TmpEnvAlm to already hold rows and drops
' it at the end.
Imports NEGGeneralAdvGrid.Grid
Imports NEGGeneralAdvGrid.SQL
Imports NEGFichas.General
Imports NEGGeneral.General
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Repository
Imports Janus.Windows.EditControls

Public Class EA_RecibirPedidosInternos_T_General
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid

    ''' <summary>
    ''' Local database; shipments, shipment lines, matAlmacen stock and the temporary tables all go
    ''' through this object.
    ''' </summary>
    Private NGSQL As New NEGGeneralAdvGrid.SQL
    Private NGFicha As New NEGFichas.General
    Private NGGeneral As New NEGGeneral.General
    Private NGGRID As New NEGGeneralAdvGrid.Grid
    ''' <summary>
    ''' Rebuilt for each site in turn, so after a load or a state change it points at the last site
    ''' used.
    ''' </summary>
    Private NGRemoto As NEGFichas.Remoto
    Private NGFichasAux As NEGFichas.General
    Private pasada As Integer
    ''' <summary>
    ''' NumOficial of the order that the current crearenvio run last inserted a header for; it is
    ''' reset to Nothing at the start of each run.
    ''' </summary>
    Private Piant As String
    ''' <summary>
    ''' Repository editor for the grid's Almacen column; crearBoton configures it and wires its
    ''' click handler.
    ''' </summary>
    Dim ButtonEdit_Tarea As New RepositoryItemButtonEdit

    Private Sub EA_RecibirPedidosInternos_T_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            tipoPantalla = enumTipoPantalla.Normal
            ControlAlmacen = True
            CmBtnEjecutarProceso.Items.Add("CAMBIAR ESTADO")
            CmBtnEjecutarProceso.Items.Item(0).Name = "CambiarEstado"
            ' The grid has to be filled before crearBoton runs, because crearBoton looks up the
            ' Almacen column that comes from the loaded rows.
            CargarAdvancedGrid(1, "TODOS")
            cargarCombos()
            crearBoton()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EA_RecibirPedidosInternos_T_General_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#Region "Funciones"
    Private Sub CargarAdvancedGrid(ByVal idCaso As Integer, ByVal Caso As String)
        Dim IP, BBDDDatos, BBDDSeguridad As String
        Dim DS As DataTable
        Dim DTMOV As DataTable
        Dim DtMostrar As DataTable
        Dim NombreEmpresa As String
        Try
            DTMOV = New DataTable

            DS = NGSQL.EjecutarSelect("SELECT IP, BBDDDatos, BBDDSeguridad, Nombre FROM cfgEmpSede")
            ' If one site fails to connect or to answer, the catch shows the error and the grid is
            ' not rebound for this call.
            For i = 0 To DS.Rows.Count - 1
                IP = DS.Rows(i).Item(0).ToString
                BBDDDatos = DS.Rows(i).Item(1).ToString
                BBDDSeguridad = DS.Rows(i).Item(2).ToString
                NombreEmpresa = DS.Rows(i).Item(3).ToString
                NGRemoto = New NEGFichas.Remoto(IP, BBDDDatos, BBDDSeguridad)
                'TABLA CON LA QUE YO ME QUIERO QUEDAR LEFT OUTER JOIN TABLA A LA QUE YO ME QUEDO ON TABLA DE LA QUE ME QUIERO QUEDAR.CAMPO EN COMUN=TABLA LA QUE ME VOY A QUEDAR.CAMPO EN COMUN
                If Caso = "TODOS" Then
                    ' Because the WHERE tests a TipEstadoPedInterno column, an order with no
                    ' matching state row gives NULL there and is left out, even though the join is
                    ' outer.
                    DtMostrar = NGRemoto.EjecutarSelect("SELECT cast (0 as bit) as Seleccion, * FROM PedInterno LEFT OUTER JOIN PedInternoLinea ON PedInterno.idPedInterno = PedInternoLinea.idPedInterno LEFT OUTER JOIN TipEstadoPedInterno ON PedInterno.idTipEstadoPedInterno = TipEstadoPedInterno.idTipEstadoPedInterno WHERE (TipEstadoPedInterno.DesTipEstadoPedInterno <> N'SERVIDO') AND (PedInterno.Cerrado = 1)")
                Else
                    Caso = "ESTADO"
                    DtMostrar = NGRemoto.EjecutarSelect("SELECT cast (0 as bit) as Seleccion, * FROM PedInterno LEFT OUTER JOIN PedInternoLinea ON PedInterno.idPedInterno = PedInternoLinea.idPedInterno LEFT OUTER JOIN TipEstadoPedInterno ON PedInterno.idTipEstadoPedInterno = TipEstadoPedInterno.idTipEstadoPedInterno WHERE (TipEstadoPedInterno.IDTipEstadoPedInterno = " & idCaso & ") AND (PedInterno.Cerrado = 1)")
                End If
                ' The first site's result sets the table shape, and every site's rows are added to it.
                If DTMOV.Columns.Count = 0 Then DTMOV = DtMostrar.Clone
                For Each fila As DataRow In DtMostrar.Rows
                    DTMOV.ImportRow(fila)
                Next
            Next
            GC.DataSource = DTMOV
            ' SELECT * over the joined tables returns the state id twice, and the second copy
            ' arrives as idTipEstadoPedInterno1. These id columns are hidden, but the row values
            ' stay available to the code that reads them.
            GV.Columns("idPedInterno").Visible = False
            GV.Columns("idTipEstadoPedInterno").Visible = False
            GV.Columns("idTipEstadoPedInterno1").Visible = False

            GV.BestFitColumns()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarAdvancedGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The state lists are read from the local database through NGFicha, while the grid rows come
    ''' from each site.
    ''' </summary>
    Private Sub cargarCombos()
        Try
            cmbFiltro.ValueMember = "idTipEstadoPedInterno"
            cmbFiltro.DisplayMember = "desTipEstadoPedInterno"
            ' Binding cmbFiltro's DataSource can raise SelectedValueChanged, and that handler
            ' reloads the grid through CasosEstados.
            cmbFiltro.DataSource = NGFicha.EjecutarSelect("SELECT * FROM TipEstadoPedInterno")

            cmbCambio.ValueMember = "idTipEstadoPedInterno"
            cmbCambio.DisplayMember = "desTipEstadoPedInterno"
            cmbCambio.DataSource = NGFicha.EjecutarSelect("SELECT * FROM TipEstadoPedInterno")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarCombos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub cmbFiltro_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFiltro.SelectedValueChanged
        CasosEstados()
    End Sub

    ''' <summary>
    ''' Caso is compared in lower case with the Name values given to the menu items, so
    ''' "CambiarEstado" and "CrearEnvio" reach the two branches below. A Caso that matches neither
    ''' branch does nothing.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(ByVal Caso As String)
        Dim IP, BBDDDatos, BBDDSeguridad As String
        Dim DS As DataTable
        Try
            Select Case Caso.ToLower
                Case "cambiarestado"
                    If dtFilasSeleccionadas.Rows.Count > 0 Then
                        For Each fila As DataRow In dtFilasSeleccionadas.Rows
                            Dim idPedInterno, idEstadoDespues, idSedeOrigen As Integer
                            idPedInterno = CType(fila("idPedInterno"), Integer)
                            ' These text-to-id pairs must match the ids in TipEstadoPedInterno. A
                            ' text that matches no Case leaves idEstadoDespues at its earlier
                            ' value, which is 0 on the first row.
                            Select Case cmbCambio.Text
                                Case "PENDIENTE"
                                    idEstadoDespues = 0
                                Case "RECEPCIONADO"
                                    idEstadoDespues = 1
                                Case "SERVIDO"
                                    idEstadoDespues = 2
                                Case "PARCIALMENTE SERVIDO"
                                    idEstadoDespues = 3
                                Case "RECHAZADO"
                                    idEstadoDespues = 4
                            End Select

                            ' The UPDATE goes to the order's origin site. That site's connection
                            ' is looked up in cfgEmpSede by id. If the lookup finds no row,
                            ' Rows(0) throws, so the rows after it are skipped while the rows
                            ' already updated keep their new state.
                            idSedeOrigen = CType(fila("idcfgEmpSedeOrigen").ToString, Integer)
                            DS = NGSQL.EjecutarSelect("SELECT IP, BBDDDatos, BBDDSeguridad FROM cfgEmpSede where idcfgempsede=" & idSedeOrigen)
                            IP = DS.Rows(0).Item(0).ToString
                            BBDDDatos = DS.Rows(0).Item(1).ToString
                            BBDDSeguridad = DS.Rows(0).Item(2).ToString
                            NGRemoto = New NEGFichas.Remoto(IP, BBDDDatos, BBDDSeguridad)
                            ' The UPDATE runs once for each selected line, so an order with
                            ' several selected lines is updated several times with the same value.
                            NGRemoto.EjecutarSQL("UPDATE PedInterno SET idTipEstadoPedInterno=" & idEstadoDespues & "WHERE IDPEDINTERNO=" & idPedInterno)
                        Next
                        ' Reloads the grid with the current filter, so the changed orders move out
                        ' of the list when their new state no longer matches.
                        CasosEstados()
                    Else
                        MessageBox.Show("Debe seleccionar alguna línea", "Ejecutar Proceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If

                Case "crearenvio"
                    ' When nothing is selected, this branch does nothing and shows no message.
                    If dtFilasSeleccionadas.Rows.Count > 0 Then

                        Dim DS5, DS4, DSEI As DataTable
                        Dim DS6, DT1, DT3 As DataTable
                        Dim numenviv, numPedcli, numenvinv3, NumForm, identrenvioI As Integer
                        Dim numenvinv4 As String
                        Dim NumOficialp As String
                        Piant = Nothing
                        For Each fila As DataRow In dtFilasSeleccionadas.Rows
                            ' A header is inserted only when the newest EnvioInterno row has no
                            ' NumPedidoInterno or another order's, and this order's NumOficial differs from Piant.
                            ' Only Rows(0) is ever read, and Piant, the order this run made a header
                            ' for, then makes later passes skip. If EnvioInterno is empty the
                            ' loop body never runs and no header is inserted.
                            DSEI = NGSQL.EjecutarSelect("SELECT * FROM EnvioInterno ORDER BY idEnvioInterno desc")
                            For ea2 = 0 To DSEI.Rows.Count - 1
                                NumOficialp = CType(fila("NumOficial"), String)
                                If IsDBNull(DSEI.Rows(0).Item("NumPedidoInterno")) OrElse NumOficialp <> DSEI.Rows(0).Item("NumPedidoInterno").ToString Then
                                    If Piant = NumOficialp Then
                                        Continue For
                                    Else
                                        ' The new header id is the newest id plus one; for
                                        ' example, a newest idEnvioInterno of 41 gives 42.
                                        identrenvioI = DSEI.Rows(0).Item("idEnvioInterno").ToString + 1

                                        ' The newest EDP number is taken in id order, not in
                                        ' numeric order, and its last five characters are the
                                        ' counter.
                                        DT1 = NGSQL.EjecutarSelect("SELECT right(NumOficial, 5) as NO FROM EnvioInterno WHERE left(NumOficial, 3)='EDP' ORDER BY idEnvioInterno desc")

                                        If DT1.Rows.Count < 1 Then
                                            numenvinv4 = "00001"
                                        Else
                                            ' Adds one to the counter and pads it to five digits;
                                            ' for example, "00041" becomes 42 and then "00042", so
                                            ' the header is numbered EDP-00042. A result of six or
                                            ' more digits matches no Case, so numenvinv4 keeps its
                                            ' earlier value.
                                            NumForm = CType(DT1.Rows(0).Item("NO").ToString + 1, Integer)
                                            Select Case NumForm.ToString.Length
                                                Case 1
                                                    numenvinv4 = "0000" & NumForm.ToString
                                                Case 3
                                                    numenvinv4 = "00" & NumForm.ToString
                                                Case 2
                                                    numenvinv4 = "000" & NumForm.ToString
                                                Case 4
                                                    numenvinv4 = "0" & NumForm.ToString
                                                Case 5
                                                    numenvinv4 = NumForm.ToString
                                            End Select
                                        End If

                                        ' The order's destination site fills the shipment's origin
                                        ' columns and the order's origin fills the destination
                                        ' columns. FechaEnvio is written as yyyyMMdd with the
                                        ' invariant culture, and Enviado starts at 0.
                                        NGSQL.EjecutarSQL("INSERT INTO EnvioInterno (idEnvioInterno, NumOficial, FechaEnvio, NombreOrigen, IpOrigen, NombreDestino, IpDestino, Enviado, IdCfgEmpSedeOrigen, IdCfgEmpSedeDestino, NumPedidoInterno) VALUES(" & _
                                                          identrenvioI & ", " & _
                                                          "'EDP-" & numenvinv4 & "', '" & _
                                                          Today.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', '" & _
                                                          fila("NombreDestino").ToString.Replace("'", "''") & "', '" & _
                                                          fila("IPDestino").ToString.Replace("'", "''") & "', '" & _
                                                          fila("NombreOrigen").ToString.Replace("'", "''") & "', '" & _
                                                          fila("IPOrigen").ToString.Replace("'", "''") & "', " & _
                                                          0 & ", " & _
                                                          fila("IdCfgEmpSedeDestino").ToString & ",  " & _
                                                          fila("IdCfgEmpSedeOrigen").ToString & ", '" & _
                                                          fila("NumOficial").ToString.Replace("'", "''") & "')")
                                        Piant = fila("NumOficial").ToString
                                    End If
                                Else
                                    If NumOficialp = DSEI.Rows(0).Item("NumPedidoInterno").ToString Then
                                        Continue For
                                    End If
                                End If
                            Next

                        Next

                        ' The table is created only if it is missing, so a run that stopped before
                        ' the DROP does not fail here; the old rows it left stay in the table.
                        NGSQL.EjecutarSQL("IF NOT EXISTS (select * from dbo.sysobjects where id = object_id(N'TmpFilSel') and type = 'U') " & _
                                          "BEGIN CREATE TABLE [dbo].[TmpFilSel] ([idMaterial] [int] NOT NULL ,[desLinea] [nvarchar] (4000) COLLATE Modern_Spanish_CI_AS NULL ,[CantRecibida] " & _
                                          "[float] NULL ,[idPedInternoLinea] [int] NULL ) ON [PRIMARY] " & _
                                          "END")


                        'Crear Tabla temporal para enviar al modulo contable las lineas seleccionadas en el Select de la linea de abajo, para crear el EnvioInternoLinea
                        For Each fila As DataRow In dtFilasSeleccionadas.Rows
                            ' Decimal commas are turned into points so that the number forms a
                            ' valid SQL literal.
                            NGSQL.EjecutarSQL("INSERT INTO TmpFilSel " & _
                                              "(idMaterial, desLinea, CantRecibida, idPedInternoLinea) " & _
                                              "VALUES(" & _
                                               fila("idMaterial").ToString & ", '" & _
                                               fila("desLinea").ToString.Replace("'", "''") & "',  " & _
                                               fila("cantRecibida").ToString.Replace(",", ".") & ",  " & _
                                               fila("idPedInternoLinea").ToString & ") ")
                        Next

                        'En DS4 Obtenemos los Materiales de la tabla temporal que pasa lineas al modulo contable
                        'que coinciden con el seleccionado y recibido pasandole al contable el pedido se rebaja la cant
                        DS4 = NGSQL.EjecutarSelect("SELECT * FROM TmpEnvAlm LEFT OUTER JOIN TmpFilSel ON TmpEnvAlm.idMaterial=TmpFilSel.idMaterial WHERE cantidad>0")
                        'cant es la cantidad recibida de pedido remoto
                        For fa2 = 0 To DS4.Rows.Count - 1
                            'NUmero de EnvioInternoLinea
                            DT3 = NGSQL.EjecutarSelect("SELECT * FROM EnvioInternoLinea ORDER BY IdEnvioInternoLinea desc")
                            ' The next line id is the newest id plus one; with no EnvioInternoLinea
                            ' on record, the ids start at 1.
                            If DT3.Rows.Count < 1 Then
                                numenvinv3 = 1
                            Else
                                ' The id is read again on every pass, so the lines inserted in
                                ' this loop get consecutive ids; for example, 120 and then 121.
                                numenvinv3 = CType(DT3.Rows(0).Item("IdEnvioInternoLinea").ToString + 1, Integer)
                            End If

                            'Conseguir el numero del envio al que pertenece esta linea
                            DS5 = NGSQL.EjecutarSelect("SELECT * FROM ENVIOINTERNO ORDER BY IDENVIOINTERNO DESC")
                            ' Each line is attached to the newest EnvioInterno of its own order (the
                            ' selected row of its idPedInternoLinea and material), which is the header
                            ' inserted for that order in this run when several orders were selected.
                            NumOficialp = dtFilasSeleccionadas.Select("idPedInternoLinea = " & DS4.Rows(fa2).Item("idPedInternoLinea").ToString & " AND idMaterial = " & DS4.Rows(fa2).Item("idMaterial").ToString)(0).Item("NumOficial").ToString
                            ' First throws if no shipment carries this order's NumOficial. The
                            ' catch then shows the error, and the lines and stock already written
                            ' stay while both temporary tables are kept.
                            numPedcli = CType(DS5.Rows.Cast(Of DataRow).First(Function(r) r.Item("NumPedidoInterno").ToString = NumOficialp).Item("IdEnvioInterno").ToString, Integer)

                            'Insertar la linea en la tabla EnvioInternoLinea
                            NGSQL.EjecutarSQL("INSERT INTO EnvioInternoLinea (IdEnvioInternoLinea, IdEnvioInterno, IdMaterial, desLinea, Cantidad, CantRecepcion, idAlmacen, Recepcionado, IdPedIntLinea) VALUES ( " & _
                                              numenvinv3 & ",  " & _
                                              numPedcli & ",  " & _
                                              DS4.Rows(fa2).Item("idMaterial").ToString & ", '" & _
                                              DS4.Rows(fa2).Item("DesLinea").ToString.Replace("'", "''") & "',  " & _
                                              DS4.Rows(fa2).Item("Cantidad").ToString.Replace(",", ".") & ",  " & _
                                              DS4.Rows(fa2).Item("CantRecibida").ToString.Replace(",", ".") & ",  " & _
                                              DS4.Rows(fa2).Item("idAlmacen").ToString & ",  1,  " & _
                                              DS4.Rows(fa2).Item("idPedInternoLinea").ToString & " )")
                            ' The header that owns this line is marked as sent.
                            NGSQL.EjecutarSQL("UPDATE enviointerno SET enviado=1 WHERE idenviointerno=" & numPedcli)

                            'obtener el VALOR STOCK de tabla matalmacen para el almacen y material recibido de la maquina remota
                            DS6 = NGSQL.EjecutarSelect("SELECT * FROM matAlmacen WHERE idalmacen=" & DS4.Rows(fa2).Item("idalmacen").ToString & " AND idMaterial=" & DS4.Rows(fa2).Item("idMaterial").ToString)
                            'STOCK ACTUAL para el almacen y el material
                            Dim stockActual As Double = CType(DS6.Rows(0).Item("Stock"), Double)
                            'Cantidad rebajada al almacen y al material
                            Dim stocknuevo As Double
                            ' Subtracts the shipped quantity from the warehouse stock; for
                            ' example, 50 - 12 gives 38. DS6 must return a matAlmacen row for this
                            ' warehouse and material, or Rows(0) throws.
                            stocknuevo = stockActual - CType(DS4.Rows(fa2).Item("Cantidad").ToString, Double)
                            ' Replace turns the Double into text in the current culture and then
                            ' swaps its decimal comma for a point; for example, 37,5 is written as
                            ' 37.5.
                            NGSQL.EjecutarSQL("UPDATE matAlmacen SET stock=" & Replace(stocknuevo, ",", ".") & " WHERE idalmacen=" & DS4.Rows(fa2).Item("idalmacen").ToString & " AND idMaterial=" & DS4.Rows(fa2).Item("idMaterial").ToString)
                            'Aquí ya se ha hecho la tabla de ENvioInternoLinea (similar a FacturaRapidaLinea) en el Remoto donde 
                            'hay que registrar la linea de TmpEnvAlm
                        Next

                        'En DSEI sacamos los numenviosI para saber el último numenvioI y coger la IP de su empresa inicial
                        'El update es para que el receptor sepa que la filja ya tuvo recepcion y no le vuelva a salir el proceso a hacer
                        DSEI = NGSQL.EjecutarSelect("SELECT * FROM ENVIOINTERNO ORDER BY IDENVIOINTERNO DESC")
                        ' Takes the newest shipment by id, which may differ from the headers this
                        ' run attached lines to.
                        numenviv = CType(DSEI.Rows(0).Item("IdEnvioInterno").ToString, Integer)
                        ' The newest shipment is marked as sent, as each shipment that got lines
                        ' was above.
                        NGSQL.EjecutarSQL("UPDATE enviointerno SET enviado=1 WHERE idenviointerno=" & numenviv)
                        ' Both temporary tables are dropped, so TmpEnvAlm has to be built again
                        ' before the next shipment. TmpFilSel is created again by the check above.
                        NGSQL.EjecutarSQL("DROP TABLE TmpEnvAlm")
                        NGSQL.EjecutarSQL("DROP TABLE TmpFilSel")
                        MsgBox("Envio Interno realizado con exito. El Stock se ha actualizado.")

                    End If
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EjecutarProceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Maps the filter text to the state ids that CargarAdvancedGrid uses. A text that matches no
    ''' Case leaves the grid as it was, with only CREAR ENVIO removed from the menu.
    ''' </summary>
    Private Sub CasosEstados()
        Dim Caso As String
        Try
            Caso = cmbFiltro.Text
            ' Only RECEPCIONADO offers CREAR ENVIO: it is taken out here for every filter and
            ' RECEPCIONADO adds it back.
            CmBtnEjecutarProceso.Items.RemoveByKey("CrearEnvio")
            Select Case Caso
                Case "PENDIENTE"
                    CargarAdvancedGrid(0, "ESTADO")
                    ' For PENDIENTE and RECEPCIONADO the menu is rebuilt from scratch. For the
                    ' other states the menu is left as it was, minus CREAR ENVIO.
                    CmBtnEjecutarProceso.Items.Clear()
                    CmBtnEjecutarProceso.Items.Add("CAMBIAR ESTADO")
                    CmBtnEjecutarProceso.Items.Item(0).Name = "CambiarEstado"
                Case "RECEPCIONADO"
                    CargarAdvancedGrid(1, "ESTADO")
                    CmBtnEjecutarProceso.Items.Clear()
                    CmBtnEjecutarProceso.Items.Add("CAMBIAR ESTADO")
                    CmBtnEjecutarProceso.Items.Item(0).Name = "CambiarEstado"
                    CmBtnEjecutarProceso.Items.Add("CREAR ENVIO")
                    ' The Name must be "CrearEnvio", because RemoveByKey above and the lower-cased
                    ' match in EjecutarProceso both depend on it.
                    CmBtnEjecutarProceso.Items.Item(1).Name = "CrearEnvio"
                Case "SERVIDO"
                    CargarAdvancedGrid(2, "ESTADO")
                Case "PARCIALMENTE SERVIDO"
                    CargarAdvancedGrid(3, "ESTADO")
                Case "RECHAZADO"
                    CargarAdvancedGrid(4, "ESTADO")
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CasosEstados", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Runs when focus moves to another column, not when the checkbox is ticked, so the selection
    ''' is synced only after the user moves within the grid.
    ''' </summary>
    Private Sub gv_FocusedColumnChanged(ByVal sender As Object, ByVal e As FocusedColumnChangedEventArgs) Handles GV.FocusedColumnChanged
        Dim cod As String
        Dim husp As Integer
        Try
            ' Checking a row and moving focus checks every row with the same NumOficial and clears the
            ' other orders' rows, so an order's lines are selected together. This runs only while pasada is 0.
            If CBool(GV.GetFocusedRowCellValue("Seleccion")) Then
                If pasada = 0 Then
                    cod = GV.GetRowCellValue(GV.FocusedRowHandle, "NumOficial").ToString
                    ' Walks row handles 0 to RowCount - 1, which covers only the rows the view
                    ' currently shows. Rows hidden by a filter keep their Seleccion value.
                    For husp = 0 To GV.RowCount - 1
                        If GV.GetRowCellValue(husp, "NumOficial").ToString = cod Then
                            If Not CBool(GV.GetRowCellValue(husp, "Seleccion")) Then
                                GV.SetRowCellValue(husp, "Seleccion", True)
                            End If
                        Else
                            ' Rows of any other order are cleared, so after the sync only one
                            ' order's lines stay checked.
                            GV.SetRowCellValue(husp, "Seleccion", False)
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "gv_FocusedColumnChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

#Region "Menú Almacen"
    ''' <summary>
    ''' RemoveHandler before AddHandler keeps the click handler attached only once if crearBoton is
    ''' called again. The column must already exist, or the catch shows the error.
    ''' </summary>
    Public Sub crearBoton()
        Try
            RemoveHandler ButtonEdit_Tarea.ButtonClick, AddressOf ButtonEdit_Tarea_ButtonClick
            AddHandler ButtonEdit_Tarea.ButtonClick, AddressOf ButtonEdit_Tarea_ButtonClick
            ' Hides the text part of the editor, so the cell shows only the button.
            ButtonEdit_Tarea.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
            ButtonEdit_Tarea.Buttons.Item(0).ToolTip = "Asociar Almacen"
            ButtonEdit_Tarea.Buttons.Item(0).Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Combo
            ButtonEdit_Tarea.Buttons.Item(0).Caption = "Almacen"
            ButtonEdit_Tarea.Buttons.Item(0).ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
            ButtonEdit_Tarea.Buttons.Item(0).Appearance.BackColor = Color.Transparent
            ButtonEdit_Tarea.Buttons.Item(0).Appearance.BorderColor = Color.Transparent
            ButtonEdit_Tarea.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
            GV.Columns("Almacen").ColumnEdit = ButtonEdit_Tarea
            GV.Columns("Almacen").ShowButtonMode = ShowButtonModeEnum.ShowAlways
            ' The column keeps a fixed width of 50, and the user cannot resize it.
            GV.Columns("Almacen").Width = 50
            GV.Columns("Almacen").OptionsColumn.AllowSize = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "crearBoton", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the focused row's material and quantity, which are converted to Integer when they are
    ''' assigned. The AlmacenRela dialog is built before the state check, but it is shown only for
    ''' state id 1, the RECEPCIONADO id in the mapping above.
    ''' </summary>
    Public Sub ButtonEdit_Tarea_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            Dim idmaterial, cantidad As Integer
            idmaterial = GV.GetRowCellValue(GV.FocusedRowHandle, "idMaterial").ToString
            cantidad = GV.GetRowCellValue(GV.FocusedRowHandle, "Cantidad").ToString
            Dim ptmp As New AlmacenRela(idmaterial, cantidad)
            ' Reads the first idTipEstadoPedInterno column, not the suffixed copy; the hidden
            ' column still holds the row's value.
            If CType(GV.GetRowCellValue(GV.FocusedRowHandle, "idTipEstadoPedInterno").ToString, Double) = 1 Then
                ptmp.ShowDialog()
            Else
                MsgBox("El almacen de donde se enviará el stock solo se asigna en el estado recepcionado.")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ButtonEdit_Tarea_ButtonClick", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region
End Class
