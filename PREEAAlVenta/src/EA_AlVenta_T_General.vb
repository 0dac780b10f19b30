' Generates invoices from the sales delivery note lines selected in a grid. On load, it reads the
' target config field id and sets the grid's stored procedure. EjecutarProceso hands the selected
' rows to NEGPrilaLin.Ventas, using a mode value chosen by three radio buttons. After that run,
' two updates follow: the inserted line ids it exposes drive a status update on the delivery note
' lines, and project budget links in RlPryPre are pointed at matching invoice lines. The grid is
' then refreshed, and because the shared negFinanciero field carries the process result between
' these steps, they must run in that order.
Option Strict On
Option Explicit On
Imports Janus, MoveGrid, NEGGeneral, clsGrid
Public Class EA_AlVenta_T_General
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid
    Dim NegFichas As New NEGFichas.General
    Dim DtCliDomicilio As New DataTable
    Dim DtLineas As New DataTable

    Dim DtAlLin As New DataTable
    Dim idAlVenta As Integer
    Dim idAlVentaLin As Integer

    Dim tablaPrincipalOri As String = "PedVenta"
    Dim tablaLinOri As String = "PedVentaLinea"
    Dim tablaAnexoOri As String = "PedAnexo"
    Dim idCabOri As Integer
    Dim idLinOri As Integer

    Dim tablaPrincipalDest As String = "AlVenta"
    Dim tablaLinDest As String = "AlVentaLin"
    Dim tablaAnexoDest As String = "AlbVentaAnexo"
    Dim tablaTipAgrupacionCli As String = "TipAgruparPedCli"
    ''' <summary>
    ''' Set in Load from CfgCampo and passed to every NEGPrilaLin.Ventas built in EjecutarProceso.
    ''' </summary>
    Dim idCfgCampoDest As Integer
    Dim idCabeceraNuevo As Integer
    Dim cadenaidLineas As String
    Dim cadenaSQL As String
    Dim dtRegistrosPorAgrupacion As New DataTable
    Dim negFichaFinanciero As New NEGFichas.Financiero

    ''' <summary>
    ''' Built anew on each EjecutarProceso run and read afterwards by EstadoLineasAlbaran, which
    ''' needs its cadenaidLineasInsertadas.
    ''' </summary>
    Dim negFinanciero As NEGPrilaLin.Ventas

    'Función constructora del objeto
    Sub New()

        ' Llamada necesaria para el Diseñador de Windows Forms.
        Try
            InitializeComponent()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CONSTRUCTOR", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    'Función que carga los datos iniciales del Objeto
    Private Sub EA_AlVenta_T_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            tipoPantalla = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.enumTipoPantalla.AdvGrid
            ControlAlmacen = False
            Me.CmBtnEjecutarProceso.Items.Add("Generar Facturas")
            Me.CmBtnEjecutarProceso.Items(0).Name = "ActualizarDatos"
            ' Rows(0) throws when no CfgCampo row has that internal name; the Catch then shows the
            ' message, and NombreProc and the grid refresh below are skipped.
            idCfgCampoDest = CInt(NegFichas.EjecutarSelect("SELECT idCfgCampo  FROM  CfgCampo  WHERE NombreInterno='opFaVenta_T_General'", NEGGeneral.General.tipoAcceso.MiConexion).Rows(0).Item(0).ToString)
            ' The procedure name follows the form's Name, so a form named EA_AlVenta_T_General
            ' gets EXEC PEA_EA_AlVenta_T_General.
            NombreProc = "EXEC " & "PEA_" & Me.Name
            RefrescarGrid()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EA_AlVenta_T_General_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Overrides Sub EjecutarProceso(ByVal Caso As String)
        'Si hay métodos de la superclase deben ser llamados primero
        MyBase.EjecutarProceso(Caso)
        If dtFilasSeleccionadas.Rows.Count > 0 Then

            ' The three radio buttons differ only in the sixth argument passed to Ventas: -1, 0 or
            ' 1. Every other argument is the same, with AlVenta tables as source, FaVenta tables
            ' as destination, TipAgruparAlbCli for grouping and today's date.
            If rbDefecto.Checked = True Then
                negFinanciero = New NEGPrilaLin.Ventas("AlVenta", _
                                                        "AlVentaLin", _
                                                        "AlVentaAnexo", "FaVenta", "FaVentaLin", "FaVentaAnexo", _
                                                        "TipAgruparAlbCli", _
                                                        Me.dtFilasSeleccionadas, Me.idCfgCampoDest, -1, False, idUsuario, Today.Date)

            ElseIf rbFinanciero.Checked = True Then

                negFinanciero = New NEGPrilaLin.Ventas("AlVenta", _
                       "AlVentaLin", _
                       "AlVentaAnexo", "FaVenta", "FaVentaLin", "FaVentaAnexo", _
                       "TipAgruparAlbCli", _
                       Me.dtFilasSeleccionadas, Me.idCfgCampoDest, 0, False, idUsuario, Today.Date)

            ElseIf rbCliente.Checked = True Then
                negFinanciero = New NEGPrilaLin.Ventas("AlVenta", _
                       "AlVentaLin", _
                       "AlVentaAnexo", "FaVenta", "FaVentaLin", "FaVentaAnexo", _
                       "TipAgruparAlbCli", _
                       Me.dtFilasSeleccionadas, Me.idCfgCampoDest, 1, False, idUsuario, Today.Date)
            End If


            ' Order matters here. The process fills cadenaidLineasInsertadas, which
            ' EstadoLineasAlbaran reads, and ComprobarAsociadoPry looks up FaVentaLin rows by
            ' idAlVentaLin, so it only finds lines present after the process. The refresh comes
            ' last so the grid shows both updates.
            negFinanciero.EjecutarProceso()
            Me.EstadoLineasAlbaran()
            Me.ComprobarAsociadoPry()
            RefrescarDatos()

        Else
            ' Nothing was selected, so no invoicing runs.
            MessageBox.Show("Debe seleccionar alguna línea", "Ejecutar Proceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub
    ''' <summary>
    ''' For each selected delivery note line that has RlPryPre rows, writes into those rows the id
    ''' of a FaVentaLin that references the same idAlVentaLin. Lines with no link or no invoice line
    ''' are left untouched.
    ''' </summary>
    Private Sub ComprobarAsociadoPry()
        Try
            If dtFilasSeleccionadas.Rows.Count > 0 Then
                Dim i As Integer
                Dim idAlVentaLin As Integer
                Dim dt As DataTable
                Dim dtFacVentas As DataTable
                For i = 0 To dtFilasSeleccionadas.Rows.Count - 1 Step 1
                    ' This local hides the field of the same name. The column must be present in
                    ' dtFilasSeleccionadas, or the cast throws and the Catch stops the whole loop.
                    idAlVentaLin = CInt(dtFilasSeleccionadas.Rows(i).Item("idAlVentaLin"))
                    dt = NegFichas.EjecutarSelect("SELECT * FROM RlPryPre WHERE idAlVentaLin=" & idAlVentaLin, NEGGeneral.General.tipoAcceso.Reader)

                    If dt.Rows.Count > 0 Then ' la albVentaLin está asociada a Presupuesto 
                        Dim row, j As Integer
                        For row = 0 To dt.Rows.Count - 1 Step 1
                            dtFacVentas = NegFichas.EjecutarSelect("SELECT idFaVentaLin FROM FaVentaLin WHERE idAlVentaLin=" & idAlVentaLin, NEGGeneral.General.tipoAcceso.Reader)

                            For j = 0 To dtFacVentas.Rows.Count - 1 Step 1
                                ' Each pass rewrites the same RlPryPre row, so when several
                                ' invoice lines share the idAlVentaLin the last one returned
                                ' remains; for example, ids 7 then 9 leave 9.
                                NegFichas.EjecutarSQL("UPDATE RlPryPre SET idFaVentaLin=" & dtFacVentas.Rows(j).Item("idFaVentaLin").ToString & " WHERE idrlPryPre=" & dt.Rows(row).Item("idrlPryPre").ToString, NEGGeneral.General.tipoAcceso.Reader)
                            Next
                        Next
                    End If
                Next
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ComprobarAsociadoPry", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Sets status 1 on the processed lines in a single UPDATE built from the id list left by
    ''' negFinanciero, which the IN clause needs to be comma-separated.
    ''' </summary>
    Private Sub EstadoLineasAlbaran()

        Try
            ' ESTADO FACTURADO
            If negFinanciero.cadenaidLineasInsertadas <> "" Then
                ' An empty list is skipped because IN ( ) would not be valid SQL.
                cadenaSQL = " UPDATE AlVentaLin " & _
                " SET idTipEstadoAlVentaLin = 1 " & _
                " WHERE (idAlVentaLin IN( " & negFinanciero.cadenaidLineasInsertadas & " ) )"
                NegFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.Reader)
            End If

        Catch ex As Exception
            MessageBox.Show("LINEA NUMERO: " & vbNewLine & ex.Message, "EstadoLineasPedido", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
End Class
