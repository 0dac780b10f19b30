''' <summary>
''' Screen that lists sales order lines in the inherited grid and turns the selected ones into
''' purchase orders for one supplier. On load it looks up the id of the purchase-order target field,
''' points the grid at the stored procedure named after the form and fills in a predefined counter.
''' The user picks a supplier and a counter through two search dialogs, which fill the text boxes
''' that EjecutarProceso later reads. EjecutarProceso hands the selected rows and those values to
''' NEGPrilaLin.PedidoVentaCompra, then marks the lines it reports and refreshes the data.
''' idCfgCampoDest is set on load and shared by the counter search and the order generation.
''' </summary>
Public Class EA_PedVentaCompra_T_General
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid

    Dim negocioGeneral As New NEGGeneral.General
    Dim negocioFichas As New NEGFichas.General
    ''' <summary>
    ''' Built anew on each run of EjecutarProceso; EstadoLineasPedido reads its
    ''' cadenaidLineasInsertadas afterwards, so it must only run after a process has created this
    ''' object.
    ''' </summary>
    Dim negFinanciero As NEGPrilaLin.PedidoVentaCompra
    ''' <summary>
    ''' Id of the CfgCampo row named 'opPedCompra_T_General', read once on load; it filters the
    ''' counters offered by the counter search and is passed to the order generation.
    ''' </summary>
    Dim idCfgCampoDest As Integer
    Dim cadenaSQL As String

    Public Sub New()
        Try
            ' Llamada necesaria para el diseñador.
            InitializeComponent()
            ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CONSTRUCTOR", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Private Sub EA_PedVentaCompra_T_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            tipoPantalla = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.enumTipoPantalla.pantallaSinRegTraba
            ControlAlmacen = False

            ' The process button gets a single entry, and the next line names it through index 0,
            ' so it must stay the first item added.
            CmBtnEjecutarProceso.Items.Add("Generar Pedidos Compra")
            CmBtnEjecutarProceso.Items.Item(0).Name = "ActualizarDatos"
            ' Takes the first column of the first row; if no CfgCampo row has that name, Rows(0)
            ' throws and the catch below shows the message, leaving the rest of the load undone.
            idCfgCampoDest = CInt(negocioFichas.EjecutarSelect("SELECT idCfgCampo " & _
                                                " FROM  CfgCampo " & _
                                                " WHERE NombreInterno='opPedCompra_T_General'", NEGGeneral.General.tipoAcceso.conDT).Rows(0).Item(0))

            ' The procedure name is built from the form name, so renaming the form changes which
            ' procedure fills the grid.
            NombreProc = "EXEC PEA_" & Me.Name
            RefrescarGrid()
            ' Runs after idCfgCampoDest is known, because it passes that id when filling text_1,
            ' text_11 and text_29 with the predefined counter.
            negocioFichas.ComprobarContadorPredefinido(text_1, text_11, text_29, idCfgCampoDest, "PedCompra")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EA_PedVentaCompra_T_General", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
    ''' <summary>
    ''' Checks run in order: at least one selected row, a supplier code in text_3, a counter id in
    ''' text_11; each missing value shows its own message and nothing is generated.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(ByVal Caso As String)
        ' The base call runs first and outside the Try, so any exception it raises is not caught
        ' here.
        MyBase.EjecutarProceso(Caso)
        Try
            If dtFilasSeleccionadas.Rows.Count > 0 Then
                If Not text_3.Text = "" Then
                    If Not (text_11.Text = "") Then
                        ' text_3 and text_11 go through CInt, so non-numeric text raises an
                        ' exception that the catch below shows; the table names are passed as
                        ' fixed strings.
                        negFinanciero = New NEGPrilaLin.PedidoVentaCompra("PedVenta", "PedVentaLinea", "PedVentaAnexo", "PedCompra", _
                                                                                "PedCompraLinea", "PedCompraAnexo", _
                                                                                "TipAgruparPedPro", dtFilasSeleccionadas, idCfgCampoDest, _
                                                                                CInt(Me.text_3.Text), Me.text_4.Text, Me.text_5.Text, _
                                                                                CInt(Me.text_11.Text), Me.dtFechaPedido.Value, _
                                                                                Me.TxtObservaciones.Text, Me.TxtSuPedido.Text, Me.DTSuPedido.Value)
                        negFinanciero.EjecutarProceso()
                        ' Marking runs before RefrescarDatos, so the reload sees the lines already
                        ' flagged.
                        EstadoLineasPedido()
                        RefrescarDatos()
                    Else
                        MessageBox.Show("Debe seleccionar el contador del pedido de compra.", "Ejecutar Proceso", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                    End If
                Else
                    MessageBox.Show("Debe seleccionar al proveedor al que va a pedir esos materiales.", "Ejecutar Proceso", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                End If
            Else
                MessageBox.Show("Debe seleccionar alguna línea", "Ejecutar Proceso", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EjecutarProceso", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
    ''' <summary>
    ''' One handler serves both search buttons and picks its branch by the upper-cased button name,
    ''' so renaming either button in the designer stops its branch from running.
    ''' </summary>
    Private Sub Busqueda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarProveedor.Click, _
                                                                                                    BtnBuscarCfgContador.Click
        Try
            Dim tablaBuscar As String
            Select Case CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Name.ToString.ToUpper
                Case "BTNBUSCARPROVEEDOR"
                    tablaBuscar = "SELECT    idProveedor, " & _
                            "   idProveedor as 'Cod. Proveedor', " & _
                            "   Nombre, " & _
                            "   RazonSocial, " & _
                            "   desTipProveedor as 'Tipo Proveedor' " & _
                            "FROM Proveedor LEFT OUTER JOIN TipProveedor ON Proveedor.idTipProveedor=TipProveedor.idTipProveedor "
                    Dim frmBuscarLinea As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.sqlSinVistas, tablaBuscar, _
                                                                                ":: Buscar Proveedor ::", "Proveedor")
                    frmBuscarLinea.ShowDialog()
                    ' Only a returned row changes the boxes; otherwise they keep their previous
                    ' values.
                    If Not IsNothing(frmBuscarLinea.FilaADevolver) Then
                        ' Columns are taken by position: 0 is idProveedor, 2 Nombre and 3
                        ' RazonSocial; column 1 repeats the id for display and is skipped.
                        Me.text_3.Text = frmBuscarLinea.FilaADevolver(0).ToString
                        Me.text_4.Text = frmBuscarLinea.FilaADevolver(2).ToString
                        Me.text_5.Text = frmBuscarLinea.FilaADevolver(3).ToString
                    End If
                Case "BTNBUSCARCFGCONTADOR"
                    ' Only counters linked through CfgContCampo to idCfgCampoDest are offered, so
                    ' this search depends on the load having set that id.
                    tablaBuscar = "SELECT " & _
                            "	CfgContador.idCfgContador,  " & _
                            "	CfgContador.Descripcion,  " & _
                            "	CfgContador.Prefijo,  " & _
                            "	CfgContador.Sufijo" & _
                            " FROM " & _
                            "	CfgContador " & _
                            "	INNER JOIN CfgContCampo ON CfgContador.idCfgContador = CfgContCampo.idCfgContador" & _
                            " WHERE " & _
                            "	(CfgContCampo.idCfgCampo = " & idCfgCampoDest & ") "
                    Dim frmBuscarLinea As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.sqlSinVistas, tablaBuscar, _
                                                                                ":: Buscar Proveedor ::", "Proveedor")
                    frmBuscarLinea.ShowDialog()
                    If Not IsNothing(frmBuscarLinea.FilaADevolver) Then
                        Me.text_11.Text = frmBuscarLinea.FilaADevolver(0).ToString
                        Me.text_29.Text = frmBuscarLinea.FilaADevolver(1).ToString
                        ' text_11 now holds the chosen idCfgContador from column 0, so CInt
                        ' succeeds, and text_1 shows the counter value for PedCompra.
                        Me.text_1.Text = negocioFichas.Contador(CInt(Me.text_11.Text), "PedCompra")
                    End If
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Busqueda_Click", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

  
    ''' <summary>
    ''' Sets GeneradoCompra on the sales lines whose ids negFinanciero reports; for example '12,15'
    ''' gives WHERE (idPedVentaLinea IN( 12,15 )).
    ''' </summary>
    Private Sub EstadoLineasPedido()
        Try
            ' An empty list means no lines were inserted, and IN () would not be valid SQL, so the
            ' update is skipped.
            If negFinanciero.cadenaidLineasInsertadas <> "" Then
                cadenaSQL = " UPDATE PedVentaLinea SET GeneradoCompra = 1 " & _
                " WHERE (idPedVentaLinea IN( " & negFinanciero.cadenaidLineasInsertadas & " ) )"
                ' Called with sinDT because the update returns no table.
                negocioFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.sinDT)
            End If
        Catch ex As Exception
            MessageBox.Show("LINEA NUMERO: " + ControlChars.NewLine + ex.Message, "EstadoLineasPedido", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Private Sub ContadorPorDefecto()
        Try
            ' Fills the counter boxes with the predefined PedCompra counter, passing idCfgCampo.
            negocioFichas.ComprobarContadorPredefinido(text_1, text_11, text_29, idCfgCampo, "PedCompra")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ContadorPorDefecto", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Private Sub btnRecargar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecargar.Click

        ' Sets the procedure name again before refreshing, so the grid reloads from the same
        ' procedure used on load.
        NombreProc = "EXEC PEA_" & Me.Name
        RefrescarGrid()
    End Sub

End Class
