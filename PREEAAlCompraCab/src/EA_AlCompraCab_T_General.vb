' Validates the purchase lines picked in the grid and then has NEGPrilaLin.Compras copy them from
' the AlCompraCab/AlCompraLin/AlCompraAnexo tables into the FaCompra tables, as the menu text
' "Facturar Albaranes" and the error messages describe. Load fills the grid and recreates
' TMPSuFactura. While the user ticks rows and types SuFactura values, GV_CellValueChanged keeps
' one SuFactura per header in that table. EjecutarProceso then runs comprobacionDatos, which also
' calls ComprobarSuFacturas; both add messages to the shared dterror table. The run goes ahead
' only if dterror is still empty. Afterwards the invoiced lines get a new state, the grid is
' reloaded and TMPSuFactura is recreated empty.
Imports NEGFichas
Imports NEGPrilaLin
Imports NEGGeneral
Imports PREEjecutarAccionAdvGrid
Imports PREAsignacionProyectos

Public Class EA_AlCompraCab_T_General
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid
    Dim objFichas As New NEGFichas.General
    Dim DtLineas As New DataTable
    Dim DtAlLin As New DataTable
    Dim idAlCompraCab, idAlCompraCabLin As Integer
    Dim negFichaFinanciero As New NEGFichas.Financiero
    Dim negFinanciero As NEGPrilaLin.Compras
    ''' <summary>
    ''' idCfgCampo of the destination entry 'opFaCompra_T_General', read once on Load and passed to
    ''' every Compras run.
    ''' </summary>
    Dim idCfgCampoDest As Integer
    Dim cadenaSQL As String
    ''' <summary>
    ''' Validation messages built up by comprobacionDatos and ComprobarSuFacturas. Any row left in
    ''' it blocks the run.
    ''' </summary>
    Dim dterror As New DataTable
    Dim CasoDto As String

    Public Sub New()
        Try

            InitializeComponent()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CONSTRUCTOR", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try

    End Sub

    Private Sub EA_AlCompraCab_T_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            tipoPantalla = enumTipoPantalla.Transaccion
            ControlAlmacen = False
            ' The single process entry is item 0 and carries the internal name ActualizarDatos.
            CmBtnEjecutarProceso.Items.Add("Facturar Albaranes")
            CmBtnEjecutarProceso.Items(0).Name = "ActualizarDatos"
            ' Rows(0)(0) throws if CfgCampo has no such row. The Catch then skips the grid load,
            ' the Error column and TMPSuFactura creation below.
            idCfgCampoDest = objFichas.EjecutarSelect("SELECT idCfgCampo  FROM  CfgCampo  WHERE NombreInterno='opFaCompra_T_General'", NEGGeneral.General.tipoAcceso.CONFIGURACION).Rows(0)(0)
            CargarAlbaranes()
            ' The Error column has to exist before comprobacionDatos adds rows to dterror. It is
            ' added once here, and later calls only clear the rows.
            dterror.Columns.Add("Error", GetType(String))
            ' Drops and recreates TMPSuFactura, so no SuFactura values survive from an earlier
            ' session.
            crearTMPSuFactura()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EA_AlCompraCab_T_General_Load", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Private Sub CargarAlbaranes()
        Try

            ' The procedure name comes from the form's Name property, so renaming the form changes
            ' which procedure fills the grid.
            NombreProc = "EXEC PEA_" + Me.Name
            Me.RefrescarGrid()
            Me.GV.BestFitColumns()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EA_AlCompraCab_T_General_Load", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Public Overrides Sub EjecutarProceso(ByVal Caso As String)
        ' The base implementation runs first, before dtFilasSeleccionadas is read here.
        MyBase.EjecutarProceso(Caso)
        ' Maps the radio buttons to a discount state: -1 for default, 0 for rbFinanciero and 1 for
        ' rbCliente. The later checks override rbDefecto if more than one is checked.
        Dim EstadoDescuento As Integer = -1
        Try
            If dtFilasSeleccionadas.Rows.Count > 0 Then
                If comprobacionDatos() = True Then
                    If rbDefecto.Checked = True Then
                        EstadoDescuento = -1
                    End If
                    If rbFinanciero.Checked = True Then
                        EstadoDescuento = 0
                    ElseIf rbCliente.Checked = True Then
                        EstadoDescuento = 1
                    End If
                    ' CasoDto is a field that is cleared at the start of comprobacionDatos and only
                    ' assigned in its client mode. When that check leaves it unset, NORMAL is used.
                    If CasoDto Is Nothing Then CasoDto = "NORMAL"
                    Select Case CasoDto
                        Case "NORMAL", "TODOSIGUAL"
                            negFinanciero = New NEGPrilaLin.Compras("AlCompraCab", "AlCompraLin", "AlCompraAnexo", "FaCompra", "FaCompraLin", "FaCompraAnexo", "TipAgruparAlbPro", dtFilasSeleccionadas, idCfgCampoDest, EstadoDescuento, Me.DTFecha.Value, False, "NORMAL")
                        Case "DIFERENTE"
                            negFinanciero = New NEGPrilaLin.Compras("AlCompraCab", "AlCompraLin", "AlCompraAnexo", "FaCompra", "FaCompraLin", "FaCompraAnexo", "TipAgruparAlbPro", dtFilasSeleccionadas, idCfgCampoDest, EstadoDescuento, Me.DTFecha.Value, False, CasoDto)
                    End Select


                    ' Builds the FaCompra records. Its cadenaidLineasInsertadas is read right
                    ' after by EstadoLineasAlbaran.
                    negFinanciero.EjecutarProceso()

                    ' Must run after EjecutarProceso on negFinanciero, because it needs the ids
                    ' that run recorded.
                    EstadoLineasAlbaran()
                    ' Gets the selected rows plus the source and target line table names. The
                    ' instance is never used again, so all of its work happens inside the
                    ' constructor.
                    Dim HPro As New PREAsignacionProyectos.HerenciaPry(Me.dtFilasSeleccionadas, "AlCompraLin", "FaCompraLin")

                    ' The grid is reloaded and TMPSuFactura is recreated, so stored SuFactura
                    ' values are cleared after each run.
                    CargarAlbaranes()
                    crearTMPSuFactura()
                End If
            Else
                MessageBox.Show("Debe seleccionar alguna línea", "Ejecutar Proceso", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EjecutarProceso", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when no row produced an error. Client mode also sets CasoDto along the
    ''' way. If an exception is caught, the message is shown and the function ends without a Return,
    ''' which yields False, so EjecutarProceso does nothing.
    ''' </summary>
    Private Function comprobacionDatos() As Boolean
        Try
            Dim i, j As Integer
            dterror.Rows.Clear()
            ' Reset so that a case from an earlier run is not reused.
            CasoDto = Nothing

            ' Per-row checks: the supplier must be non-zero, and the header's counter must exist,
            ' have a type, and have a counter of that same type for the purchase invoice. Each
            ' failure adds one message and the loop continues.
            For i = 0 To dtFilasSeleccionadas.Rows.Count - 1
                If CInt(dtFilasSeleccionadas.Rows(i)("idProveedor")) = 0 Then
                    dterror.Rows.Add("El albarán de compra " & dtFilasSeleccionadas.Rows(i)("NumOficial").ToString & " no tiene proveedor.")
                End If

                ' A NumOficial of "-1" is treated as having no valid counter, and the database
                ' lookups are skipped for it.
                If dtFilasSeleccionadas.Rows(i)("NumOficial").ToString = "-1" Then
                    dterror.Rows.Add("Un albarán del proveedor " & dtFilasSeleccionadas.Rows(i)("RazonSocial").ToString() & " y con fecha " & "'" & CDate(dtFilasSeleccionadas.Rows(i)("Fecha")).Date & "', no tiene un contador valido.")
                Else
                    Dim dtContador As New DataTable
                    dtContador = objFichas.EjecutarSelect("SELECT idcfgcontador FROM AlCompraCab WHERE idAlCompraCab=" & CInt(dtFilasSeleccionadas.Rows(i)("idAlCompraCab")), NEGGeneral.General.tipoAcceso.NORMAL)
                    If dtContador.Rows.Count > 0 Then
                        Dim idContador As Integer = dtContador.Rows(0)("idcfgcontador")
                        Dim dtContTipo As New DataTable
                        dtContTipo = objFichas.EjecutarSelect("SELECT idTipContador FROM cfgContador WHERE idcfgcontador=" & idContador, NEGGeneral.General.tipoAcceso.NORMAL)
                        If dtContTipo.Rows.Count > 0 Then
                            Dim idTipCont As Integer = dtContTipo.Rows(0)("idTipcontador")
                            Dim dtNumOf As New DataTable
                            '-- Comprobamos que la factura tenga un contador del mismo tipo que el albarán.
                            '-- 13 = idCfgCampo Para la factura de compra
                            dtNumOf = objFichas.EjecutarSelect("SELECT * FROM CfgContador INNER JOIN TipContador ON CfgContador.idTipContador = TipContador.idTipContador INNER JOIN CfgContCampo ON CfgContador.idCfgContador = CfgContCampo.idCfgContador WHERE (CfgContCampo.idCfgCampo = 13) AND (CfgContador.idTipContador = " & idTipCont & ") ", NEGGeneral.General.tipoAcceso.NORMAL)
                            ' An empty result means no invoice counter of the header's counter
                            ' type exists.
                            If dtNumOf.Rows.Count < 1 Then
                                dterror.Rows.Add("El albarán " & dtFilasSeleccionadas.Rows(i)("NumOficial").ToString & ", no tiene un contador para la factura de compra del mismo tipo que el del albarán. ")
                            End If
                        Else
                            dterror.Rows.Add("El albarán " & dtFilasSeleccionadas.Rows(i)("NumOficial").ToString & ", no tiene un contador con el tipo definido. ")
                        End If
                    Else
                        dterror.Rows.Add("Un albarán del proveedor " & dtFilasSeleccionadas.Rows(i)("RazonSocial").ToString() & " y con fecha " & "'" & CDate(dtFilasSeleccionadas.Rows(i)("Fecha")).Date & "', no tiene un contador valido.")
                    End If
                End If
            Next

            ' Client mode copies every selected line into TablaLineasSeleccionadas. It then
            ' inspects only the headers that have more than one selected line.
            If rbCliente.Checked = True Then
                ' Called before the inserts so that TablaLineasSeleccionadas exists to receive
                ' them.
                objFichas.EjecutarSelect("EXEC PEA_EA_AlCompra_CrearTablaAuxiliar", NEGGeneral.General.tipoAcceso.NORMAL)
                For j = 0 To dtFilasSeleccionadas.Rows.Count - 1
                    ' Discounts are written with an invariant decimal point so fractional values are kept.
                    objFichas.EjecutarSQL("INSERT INTO TablaLineasSeleccionadas (idAlCompraCab, idAlCompraLin, descPor, descPorLin, idProveedor) VALUES (" & CInt(dtFilasSeleccionadas.Rows(j)("idAlCompraCab")) & ", " & CInt(dtFilasSeleccionadas.Rows(j)("idAlCompraLin")) & ", " & CDbl(dtFilasSeleccionadas.Rows(j)("descPor")).ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & CDbl(dtFilasSeleccionadas.Rows(j)("descPor1")).ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & CInt(dtFilasSeleccionadas.Rows(j)("idProveedor")) & ") ", NEGGeneral.General.tipoAcceso.NORMAL)
                Next

                Dim NLineas, idAlbCab As Integer
                Dim i2 As Integer
                Dim dtLineasAlbaranRepetidos As New DataTable
                dtLineasAlbaranRepetidos = objFichas.EjecutarSelect("SELECT COUNT(*) AS NLineas, idAlCompraCab FROM TablaLineasSeleccionadas GROUP BY idAlCompraCab", NEGGeneral.General.tipoAcceso.NORMAL)
                If dtLineasAlbaranRepetidos.Rows.Count > 0 Then
                    For i = 0 To dtLineasAlbaranRepetidos.Rows.Count - 1
                        NLineas = CInt(dtLineasAlbaranRepetidos.Rows(i)("NLineas"))
                        idAlbCab = CInt(dtLineasAlbaranRepetidos.Rows(i)("idAlCompraCab"))

                        If NLineas > 1 Then

                            Dim dtLineasAlbRep As New DataTable
                            dtLineasAlbRep = objFichas.EjecutarSelect("SELECT idAlCompraLin FROM TablaLineasSeleccionadas WHERE idAlCompraCab=" & idAlbCab, NEGGeneral.General.tipoAcceso.NORMAL)

                            'recorremos las líneas para saber si las líneas repetidas de lgual albarán tienen descuento a nivel de línea
                            For i2 = 0 To dtLineasAlbRep.Rows.Count - 1
                                Dim idAlbCabLinDel As Integer = CInt(dtLineasAlbRep.Rows(i2)("idAlCompraLin"))
                                Dim dtDescMismo As New DataTable
                                dtDescMismo = objFichas.EjecutarSelect("SELECT DescPor FROM AlCompraLin WHERE idAlCompraLin=" & idAlbCabLinDel, NEGGeneral.General.tipoAcceso.NORMAL)
                                If dtDescMismo.Rows.Count > 0 Then
                                    ' A line with its own discount on a header that also has a
                                    ' non-zero discount is an error.
                                    If CDbl(dtDescMismo.Rows(0)("DescPor")) > 0 Then
                                        Dim dtDesc As New DataTable
                                        dtDesc = objFichas.EjecutarSelect("SELECT NumOficial, DescPor FROM AlCompraCab WHERE idAlCompraCab=" & idAlbCab, NEGGeneral.General.tipoAcceso.NORMAL)
                                        If dtDesc.Rows.Count > 0 Then
                                            If CDbl(dtDesc.Rows(0)("DescPor")) <> 0 Then
                                                dterror.Rows.Add("El albarán de compra " & dtDesc.Rows(0)("NumOficial").ToString & ", tiene descuento a nivel de línea y de cabecera. No válido para la agrupación por cliente.")
                                            End If
                                        End If
                                    Else
                                        Dim dtGruposDescuento As New DataTable
                                        dtGruposDescuento = objFichas.EjecutarSelect("SELECT COUNT(*) AS QLineas, DescPor AS Descuento, idProveedor FROM TablaLineasSeleccionadas GROUP BY DescPor, idProveedor", NEGGeneral.General.tipoAcceso.NORMAL)
                                        If dtGruposDescuento.Rows.Count = 1 And CDbl(dtGruposDescuento.Rows(0)("Descuento")) = 0.0 Then
                                            CasoDto = "NORMAL"
                                        ElseIf dtGruposDescuento.Rows.Count = 1 And CDbl(dtGruposDescuento.Rows(0)("Descuento")) > 0.0 Then
                                            CasoDto = "TODOSIGUAL"
                                        ElseIf dtGruposDescuento.Rows.Count > 1 Then
                                            CasoDto = "DIFERENTE"
                                        End If
                                    End If
                                End If
                            Next
                        End If
                    Next
                End If
            End If

            ' Runs even when the checks above already failed, so its messages are added to the
            ' same list.
            ComprobarSuFacturas()

            If dterror.Rows.Count > 0 Then
                ' The error list opens non-modally, owned by this form, while the method returns
                ' False at once.
                Dim xorm1 As New FrmCamposVacios(dterror)
                xorm1.Show(Me)
                Return False
            Else
                Return True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobacionDatos", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Function

    ''' <summary>
    ''' Checks that lines meant for the same invoice share one SuFactura, using TMPDatosGrid as
    ''' scratch space. Client mode groups by supplier and rbFinanciero by header. Otherwise the
    ''' supplier's ProAnexo setting picks the grouping. The table is emptied at the end.
    ''' </summary>
    Private Sub ComprobarSuFacturas()
        Try
            Dim i, j As Integer
            If rbCliente.Checked Then

                For i = 0 To dtFilasSeleccionadas.Rows.Count - 1
                    ' Only the call with i = 0 acts, emptying or creating TMPDatosGrid before the
                    ' first row is stored.
                    comprobacionTMPDatosGrid(i)
                    Dim idPro As Integer = CInt(dtFilasSeleccionadas.Rows(i)("idProveedor"))
                    Dim SuFactura As String = dtFilasSeleccionadas.Rows(i)("SuFactura").ToString

                    Dim DtProvee As New DataTable
                    ' The first row of a supplier stores its SuFactura, and later rows are
                    ' compared against it. Example: rows with "A", "A", "B" for supplier 7 add one
                    ' error, for the "B" row.
                    DtProvee = objFichas.EjecutarSelect("SELECT * FROM TMPDatosGrid WHERE idPro=" & idPro, NEGGeneral.General.tipoAcceso.NORMAL)
                    If DtProvee.Rows.Count > 0 Then
                        If DtProvee.Rows(0)("SuFactura").ToString <> SuFactura Then
                            dterror.Rows.Add("Existen líneas de un mismo proveedor con 'SuFactura' diferente. En el agrupamiento por proveedor todas las líneas han de tener el mismo 'Su Factura'.")
                        End If
                    Else
                        objFichas.EjecutarSQL("INSERT INTO TMPDatosGrid (idPro, SuFactura) VALUES(" & idPro & ", '" & Replace(SuFactura, "'", "''") & "') ", NEGGeneral.General.tipoAcceso.NORMAL)
                    End If

                Next

            ElseIf rbFinanciero.Checked Then
                Dim idAlb As Integer
                Dim SuFactura As String
                For i = 0 To dtFilasSeleccionadas.Rows.Count - 1
                    comprobacionTMPDatosGrid(i)
                    idAlb = CInt(dtFilasSeleccionadas.Rows(i)("idAlCompraCab"))
                    SuFactura = dtFilasSeleccionadas.Rows(i)("SuFactura").ToString

                    Dim DtAlbaran As New DataTable
                    ' Same first-stored comparison as client mode, but keyed by header instead of
                    ' supplier.
                    DtAlbaran = objFichas.EjecutarSelect("SELECT * FROM TMPDatosGrid WHERE idAlb=" & idAlb, NEGGeneral.General.tipoAcceso.NORMAL)
                    If DtAlbaran.Rows.Count > 0 Then
                        If DtAlbaran.Rows(0)("SuFactura").ToString <> SuFactura Then
                            dterror.Rows.Add("Existen líneas de un mismo albarán con 'SuFactura' diferente. En el agrupamiento por albarán todas las líneas han de tener el mismo 'Su Factura'.")
                        End If
                    Else
                        objFichas.EjecutarSQL("INSERT INTO TMPDatosGrid (idAlb, SuFactura) VALUES(" & idAlb & ", '" & Replace(SuFactura, "'", "''") & "') ", NEGGeneral.General.tipoAcceso.NORMAL)
                    End If

                Next

            Else
                Dim idPro, idAlbCab, idAlbLin As Integer
                Dim SuFactura As String
                For i = 0 To dtFilasSeleccionadas.Rows.Count - 1
                    comprobacionTMPDatosGrid(i)
                    idPro = CInt(dtFilasSeleccionadas.Rows(i)("idProveedor"))
                    idAlbCab = CInt(dtFilasSeleccionadas.Rows(i)("idAlCompraCab"))
                    idAlbLin = CInt(dtFilasSeleccionadas.Rows(i)("idAlCompraLin"))
                    SuFactura = dtFilasSeleccionadas.Rows(i)("SuFactura").ToString

                    ' Default mode first stores every selected line as unchecked. A second pass
                    ' then checks each group once.
                    objFichas.EjecutarSQL("INSERT INTO TMPDatosGrid (idPro, idAlb, idAlbLin, SuFactura, Comprobado) VALUES(" & idPro & ", " & idAlbCab & ", " & idAlbLin & ", '" & Replace(SuFactura, "'", "''") & "', 0) ", NEGGeneral.General.tipoAcceso.NORMAL)
                Next

                For j = 0 To dtFilasSeleccionadas.Rows.Count - 1
                    Dim dtSuFactura As New DataTable
                    Dim idAlbLinSel, idProSel, idAlbCabSel As Integer
                    idAlbLinSel = CInt(dtFilasSeleccionadas.Rows(j)("idAlCompraLin"))
                    idProSel = CInt(dtFilasSeleccionadas.Rows(j)("idProveedor"))
                    idAlbCabSel = CInt(dtFilasSeleccionadas.Rows(j)("idAlCompraCab"))
                    ' Lines already marked Comprobado by an earlier group are skipped, so each
                    ' supplier or header group is compared only once.
                    dtSuFactura = objFichas.EjecutarSelect("SELECT * FROM TMPDatosGrid WHERE Comprobado=0 AND idAlbLin=" & idAlbLinSel, NEGGeneral.General.tipoAcceso.NORMAL)
                    If dtSuFactura.Rows.Count > 0 Then
                        Dim TipoAgrup As String = comprobarTipo(idProSel)
                        Select Case TipoAgrup.ToUpper
                            Case "PROVEEDOR"
                                Dim dtProv As New DataTable
                                Dim SuFSel As String
                                ' Every unchecked line of the supplier is compared with the first
                                ' one fetched. The UPDATE repeats on each pass but only marks the
                                ' same rows again, and the comparison keeps using the table
                                ' already read.
                                dtProv = objFichas.EjecutarSelect("SELECT * FROM TMPDatosGrid WHERE Comprobado=0 AND idPro=" & idProSel, NEGGeneral.General.tipoAcceso.NORMAL)
                                If dtProv.Rows.Count > 0 Then
                                    For i = 0 To dtProv.Rows.Count - 1
                                        If i = 0 Then
                                            SuFSel = dtProv.Rows(i)("Sufactura").ToString
                                        Else
                                            If SuFSel <> dtProv.Rows(i)("Sufactura").ToString Then
                                                dterror.Rows.Add("Existen líneas de un mismo proveedor con 'SuFactura' diferente. En el agrupamiento por proveedor todas las líneas han de tener el mismo 'Su Factura'.")
                                            End If
                                        End If
                                        objFichas.EjecutarSQL("UPDATE TMPDatosGrid SET Comprobado=1 WHERE idPro=" & idProSel, NEGGeneral.General.tipoAcceso.NORMAL)
                                    Next
                                End If

                            Case Else
                                Dim dtAlb As New DataTable
                                Dim SuFSel As String
                                ' Same check as the supplier case, limited to the unchecked lines
                                ' of this header.
                                dtAlb = objFichas.EjecutarSelect("SELECT * FROM TMPDatosGrid WHERE Comprobado=0 AND IDALB=" & idAlbCabSel, NEGGeneral.General.tipoAcceso.NORMAL)
                                If dtAlb.Rows.Count > 0 Then
                                    For i = 0 To dtAlb.Rows.Count - 1
                                        If i = 0 Then
                                            SuFSel = dtAlb.Rows(i)("Sufactura").ToString
                                        Else
                                            If SuFSel <> dtAlb.Rows(i)("Sufactura").ToString Then
                                                dterror.Rows.Add("Existen líneas de un mismo albarán con 'SuFactura' diferente. En el agrupamiento por albarán todas las líneas han de tener el mismo 'Su Factura'.")
                                            End If
                                        End If
                                        objFichas.EjecutarSQL("UPDATE TMPDatosGrid SET Comprobado=1 WHERE IDALB=" & idAlbCabSel, NEGGeneral.General.tipoAcceso.NORMAL)
                                    Next
                                End If
                        End Select

                    End If

                Next
            End If

            ' Clears the rows so later checks start empty. The table itself is kept for the next
            ' call.
            objFichas.EjecutarSQL("DELETE FROM TMPDatosGrid ", NEGGeneral.General.tipoAcceso.NORMAL)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ComprobarSuFacturas", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    ''' <summary>
    ''' Acts only when i is 0. It looks the table up in sysobjects and empties it if found, or
    ''' creates it otherwise.
    ''' </summary>
    Private Sub comprobacionTMPDatosGrid(ByVal i As Integer)
        Try

            If i = 0 Then
                Dim dtTMPDatosGrid As New DataTable
                dtTMPDatosGrid = objFichas.EjecutarSelect("SELECT * FROM sysobjects WHERE name='TMPDatosGrid' ", NEGGeneral.General.tipoAcceso.NORMAL)
                If dtTMPDatosGrid.Rows.Count > 0 Then
                    objFichas.EjecutarSQL("DELETE FROM TMPDatosGrid ", NEGGeneral.General.tipoAcceso.NORMAL)
                Else
                    objFichas.EjecutarSQL("CREATE TABLE [dbo].[TMPDatosGrid] ( [idPro] [int] NULL , [idAlb] [int] NULL , [idAlbLin] [int] NULL , [SuFactura] [nvarchar](400) COLLATE Modern_Spanish_CI_AS NULL , [Comprobado] [bit] NULL  ) ON [PRIMARY] ", NEGGeneral.General.tipoAcceso.NORMAL)
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobacionTMPDatosGrid", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    ''' <summary>
    ''' Gives "PROVEEDOR" only when the supplier's first ProAnexo row has idTipAgruparAlbPro = 1. A
    ''' missing row, any other value or an error gives "ALBARAN".
    ''' </summary>
    Private Function comprobarTipo(ByVal idPro As Integer)
        Dim dtTipoAgrupar As New DataTable
        Try
            dtTipoAgrupar = objFichas.EjecutarSelect("SELECT * FROM ProAnexo WHERE idProveedor=" & idPro, NEGGeneral.General.tipoAcceso.NORMAL)
            If dtTipoAgrupar.Rows.Count > 0 Then
                Dim idTipAgrupar As Integer = CInt(dtTipoAgrupar.Rows(0)("idTipAgruparAlbPro"))
                If idTipAgrupar = 1 Then
                    Return "PROVEEDOR"
                Else
                    Return "ALBARAN"
                End If
            Else
                Return "ALBARAN"
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarTipo", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Return "ALBARAN"
        End Try
    End Function

    Private Sub EstadoLineasAlbaran()
        Try
            ' cadenaidLineasInsertadas is placed inside IN(...), so it must hold ids in SQL list
            ' form. When it is empty, no update is sent.
            If CType(negFinanciero, PrilaLin).cadenaidLineasInsertadas <> "" Then
                ' Sets idTipEstadoAlCompraLin to 1 on exactly the lines that the last Compras run
                ' recorded as inserted.
                cadenaSQL = " UPDATE AlCompraLin " & _
                    " SET idTipEstadoAlCompraLin = 1 " & _
                    " WHERE (idAlCompraLin IN( " & CType(negFinanciero, PrilaLin).cadenaidLineasInsertadas & " ) )"
                objFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.NORMAL)
            End If
        Catch ex As Exception
            MessageBox.Show("LINEA NUMERO: " & vbNewLine & ex.Message, "EstadoLineasAlbaran", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Private Sub btnActualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActualizar.Click
        CargarAlbaranes()
    End Sub

    ''' <summary>
    ''' sender is late bound, so the grid view's members are resolved at run time. Editing SuFactura
    ''' on a selected row saves it per header in TMPSuFactura. Selecting a row fills in its header's
    ''' saved value, and deselecting clears it.
    ''' </summary>
    Private Sub GV_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GV.CellValueChanged
        Dim NomCol = e.Column.Name.ToUpper
        Select Case NomCol
            ' Insert or update keeps one SuFactura per idAlCompraCab. Example: typing "F-1" on a
            ' line of header 4 lets other lines of header 4 receive "F-1" when they are ticked.
            Case "COLSUFACTURA"
                If sender.GetRowCellValue(sender.FocusedRowHandle, "Seleccion") Then
                    ' Rows with an empty idAlCompraCab are ignored, so the integer conversion
                    ' below is never tried on them.
                    If sender.GetRowCellValue(sender.FocusedRowHandle, "idAlCompraCab").ToString <> "" Then
                        Dim idAlbCab As Integer = sender.GetRowCellValue(sender.FocusedRowHandle, "idAlCompraCab")
                        Dim SuFact As String = sender.GetRowCellValue(sender.FocusedRowHandle, "SuFactura")
                        Dim dtComprobSuFact As New DataTable

                        dtComprobSuFact = objFichas.EjecutarSelect("SELECT * FROM TMPSuFactura WHERE idAlCompraCab=" & idAlbCab, NEGGeneral.General.tipoAcceso.NORMAL)
                        If dtComprobSuFact.Rows.Count > 0 Then
                            objFichas.EjecutarSQL("UPDATE TMPSuFactura SET SuFactura='" & Replace(SuFact, "'", "''") & "' WHERE idAlCompraCab=" & idAlbCab, NEGGeneral.General.tipoAcceso.NORMAL)
                        Else
                            objFichas.EjecutarSQL("INSERT INTO TMPSuFactura (idAlCompraCab, SuFactura) VALUES(" & idAlbCab & ", '" & Replace(SuFact, "'", "''") & "') ", NEGGeneral.General.tipoAcceso.NORMAL)
                        End If
                    End If
                End If

            Case "COLSELECCION"

                If sender.GetRowCellValue(sender.FocusedRowHandle, "Seleccion") Then
                    Dim dtSuFact As New DataTable

                    If sender.GetRowCellValue(sender.FocusedRowHandle, "idAlCompraCab").ToString <> "" Then
                        Dim idAlbCab As Integer = sender.GetRowCellValue(sender.FocusedRowHandle, "idAlCompraCab")
                        dtSuFact = objFichas.EjecutarSelect("SELECT * FROM TMPSuFactura WHERE idAlCompraCab=" & idAlbCab, NEGGeneral.General.tipoAcceso.NORMAL)

                        If dtSuFact.Rows.Count > 0 Then
                            Dim SuFactura As String = dtSuFact.Rows(0)("SuFactura").ToString
                            sender.SetRowCellValue(sender.FocusedRowHandle, "SuFactura", SuFactura)
                        End If
                    End If

                Else
                    ' Unticking clears SuFactura so the cell does not keep a value taken from the
                    ' header.
                    If sender.GetRowCellValue(sender.FocusedRowHandle, "SuFactura").ToString <> "" Then
                        sender.SetRowCellValue(sender.FocusedRowHandle, "SuFactura", "")
                    End If
                End If

        End Select
    End Sub

    ''' <summary>
    ''' Drops and recreates TMPSuFactura. The primary key on idAlCompraCab allows one SuFactura per
    ''' header, limited to 50 characters.
    ''' </summary>
    Private Sub crearTMPSuFactura()
        objFichas.EjecutarSQL("if exists (select * from dbo.sysobjects where id = object_id(N'[dbo].[TMPSuFactura]') and OBJECTPROPERTY(id, N'IsUserTable') = 1) drop table [dbo].[TMPSuFactura]", NEGGeneral.General.tipoAcceso.NORMAL)
        objFichas.EjecutarSQL("CREATE TABLE [dbo].[TMPSuFactura] ( [idAlCompraCab] [int] NOT NULL , [SuFactura] [nvarchar] (50) COLLATE Modern_Spanish_CI_AS NULL ) ON [PRIMARY]", NEGGeneral.General.tipoAcceso.NORMAL)
        objFichas.EjecutarSQL("ALTER TABLE [dbo].[TMPSuFactura] WITH NOCHECK ADD CONSTRAINT [PK_TMPSuFactura] PRIMARY KEY  CLUSTERED (     [idAlCompraCab])  ON [PRIMARY]  ", NEGGeneral.General.tipoAcceso.NORMAL)
    End Sub

End Class
