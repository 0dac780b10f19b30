' Lists sale invoice rows in a grid and offers one action, "Generar Cobros", that turns the user's
' selected rows into collection records. On load, the form reads a configuration id, sets its
' stored procedure name, fills the grid and hides internal columns. Running the action passes the
' selected rows to NEGPrilaLin.Cobros, then sets the invoice headers it reports to state 1 and
' reloads the data.
Imports System.windows.forms
Imports NEGGeneral.General
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Columns

Public Class EA_FaVenta_T_General
	Dim negocioFichas As New NEGFichas.General
    ''' <summary>
    ''' Read once on load and passed to every Cobros instance this form creates.
    ''' </summary>
    Dim idCfgCampoDest As Integer
    Dim cadenaSQL As String
	''' <summary>
	''' A new instance is built on each run, and EstadoCabeceraFactura reads its inserted-header
	''' list, so that call must follow negFinanciero.EjecutarProceso.
	''' </summary>
	Dim negFinanciero As NEGPrilaLin.Cobros

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub EA_FaVenta_T_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.tipoPantalla = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.enumTipoPantalla.Normal
        ControlAlmacen = False
        CmBtnEjecutarProceso.Items.Add("Generar Cobros")
        CmBtnEjecutarProceso.Items.Item(0).Name = "ActualizarDatos"
        ' Rows(0) throws if no CfgCampo row has this NombreInterno, which stops the load.
        idCfgCampoDest = CInt(negocioFichas.EjecutarSelect("SELECT idCfgCampo  FROM  CfgCampo  WHERE NombreInterno='opFaVenta_T_General'", tipoAcceso.S).Rows(0)(0))
        NombreProc = "EXEC PEA_" & Me.Name
        ' The grid is filled before DiseñoAdvancedGrid because that method hides columns by name,
        ' so they must already exist.
        RefrescarGrid()
        DiseñoAdvancedGrid()
    End Sub

    Public Overrides Sub EjecutarProceso(ByVal Caso As String)
        MyBase.EjecutarProceso(Caso)
        If dtFilasSeleccionadas.Rows.Count > 0 Then
            'Vamos a calcular los cobros
            negFinanciero = New NEGPrilaLin.Cobros("FaVenta", "GstCobro", dtFilasSeleccionadas, idCfgCampoDest)
            negFinanciero.EjecutarProceso()
            'Vamos a actualizar a estado 1 las cabeceras de las que se han generado cobros
            EstadoCabeceraFactura()
            Me.RefrescarDatos()
        Else
            MessageBox.Show("Debe seleccionar alguna línea", "Ejecutar Proceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub EstadoCabeceraFactura()
        Try
            ' An empty list means no headers got collections, so no UPDATE runs.
            If negFinanciero.cadenaidCabecerasInsertadas <> "" Then
                ' The list is placed inside IN(...), so it must be comma-separated ids: "12,15"
                ' gives WHERE (idFaVenta IN( 12,15 ) ).
                cadenaSQL = " UPDATE FaVenta " & _
                " SET idTipEstadoFaVenta = 1 " & _
                " WHERE (idFaVenta IN( " & _
                 negFinanciero.cadenaidCabecerasInsertadas & " ) )"
                negocioFichas.EjecutarSelect(cadenaSQL, tipoAcceso.Normal)
            End If

        Catch ex As Exception
            ' The error is only shown and not rethrown, so EjecutarProceso still calls
            ' RefrescarDatos afterwards.
            MessageBox.Show("LINEA NUMERO: " & vbNewLine & ex.Message, "EstadoLineasFactura", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub DiseñoAdvancedGrid()
        GV.Columns("idFaVenta").Visible = False
        GV.Columns("idCliente").Visible = False
        GV.Columns("idCfgContador").Visible = False
        GV.Columns("idTipEstadoFaVenta").Visible = False
        GV.Columns("idTipEstadoFaVentaLin").Visible = False
        GV.Columns("idTipFormaPago").Visible = False
        GV.Columns("idAlVentaLin").Visible = False
        GV.Columns("idCnPago").Visible = False
        GV.Columns("DescPor").Visible = False
        GV.Columns("DescEur").Visible = False
        GV.Columns("idTipIva").Visible = False
        GV.Columns("IvaEuros").Visible = False
        GV.Columns("RecargEquivPor").Visible = False
        GV.Columns("RecargEquivEur").Visible = False
        GV.Columns("RecargFinanPor").Visible = False
        GV.Columns("RecargFinanEur").Visible = False
        GV.Columns("idFaVentaLin").Visible = False
        GV.Columns("idFaVenta1").Visible = False
        GV.Columns("Orden").Visible = False
        GV.Columns("idMaterial").Visible = False
        GV.Columns("idCntFacturable").Visible = False
        GV.Columns("SubTotal1").Visible = False
        GV.Columns("DescPor1").Visible = False
        GV.Columns("DescEur1").Visible = False
        GV.Columns("idTipIva1").Visible = False
        GV.Columns("IVAEuros1").Visible = False
        GV.Columns("Total1").Visible = False

        ' Runs after the hiding so that only the visible columns are sized to their content.
        GV.BestFitColumns()
    End Sub


End Class
