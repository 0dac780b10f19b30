Imports PRECobrar.Cobrar3
Imports NEGTPV.Tablas
Imports NEGFichas
Imports NEGGeneral.General
Imports System.Data.OleDb
Imports NEGFinanciero
Imports NEGPrilaLin

''' <summary>
''' Clase PRETPV.frmTPVCobrar
''' </summary>
''' <remarks></remarks>
Partial Class frmTPVCobrar
    Private ngFicha As New NEGFichas.General
    Private ngTPV As New NEGTPV.General
    Private emitirVale As Boolean = False
    Private Origen As String = "COBRAR"
    Private Cambio As Double = 0
    '#CliWeb
    Private Tienda As String = "LOCAL"

    Private Property _Total() As Double
        Get
            Return Total
        End Get
        Set(ByVal value As Double)
            Total = value
        End Set
    End Property

#Region "Destructor y Constructor"
    Public Sub New(ByVal pTotal As Double, ByVal pfrmAlventaTPV As AlVenta_F_TPV _
                   , ByVal idvendedor As Integer, ByVal impdevolucion As Double _
                   , ByVal pidAlVenta As Integer)
        Try
            InitializeComponent()
            Me.Total = pTotal
            txtTotal.Text = String.Format("{0:F2}", Total)
            frmAlventaTPV = pfrmAlventaTPV

            ' Cash starts as the full total, so an exact cash sale needs no typing. It is written as
            ' CajasTexto_Enter looks for it to move it: 1345.64 shows as "1.345,64" in Spanish.
            Me.txtEfectivo.Text = Total.ToString("##,##0.00")
            Me.emitirVale = False
            Me.Origen = "COBRAR"
            Me.txt_idVendedor.Text = idvendedor
            'Cargar Nombre Vendedor
            Dim sNomPer As String
            Dim dtlPer As DataTable

            dtlPer = ngFicha.EjecutarSelect("SELECT * FROM PERSONAL WHERE IDPERSONAL=" & idvendedor, tipoAcceso.D)
            ' Rows(0) needs at least one PERSONAL row for this id. Any failure here jumps to the
            ' Catch, so the refund, gift box and idAV are never set.
            sNomPer = dtlPer.Rows(0)("Nombre") & " " & dtlPer.Rows(0)("Apellido1") & " " & dtlPer.Rows(0)("Apellido2")

            Me.txt_desVendedor.Text = sNomPer

            ' A zero refund leaves the field at its designer value.
            If impdevolucion <> 0 Then
                Me.txtDevolucion.Text = impdevolucion
            End If
            Me.ChkRegalo.Visible = True

            'Mismo acceso que el Alventa
            Me.idAV = pidAlVenta

        Catch ex As Exception
            ' The error goes on to the caller, so no payment is taken on a half-built form.
            MessageBox.Show(ex.Message, "CONSTRUCTOR 1", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Throw
        End Try
    End Sub

#End Region
End Class
