''' <summary>
''' Window that lists the serial numbers tied to one document line. For each serial number it shows
''' the sale order, work order, delivery note, purchase order and purchase delivery note it passed
''' through, and its state.
''' </summary>
Public Class FrmNSerieTrazabilidad
    ''' <summary>
    ''' Name of the table the line comes from. It is upper-cased in cargarGrid to pick the filter
    ''' column, so the caller's casing does not matter.
    ''' </summary>
    Private Ori As String
    ''' <summary>
    ''' Line description, shown unchanged in TxtMaterial when the form loads.
    ''' </summary>
    Private Mat As String
    ''' <summary>
    ''' Key of the line; it becomes the value the chosen filter column must equal.
    ''' </summary>
    Private idLin As Integer
    Private negficha As New NEGFichas.General
    Public Sub New(ByVal TablaRel As String, ByVal idLinea As Integer, ByVal DesLinea As String)

        ' Llamada necesaria para el diseñador. 
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Ori = TablaRel
        ' The constructor only stores the arguments and queries nothing, so the fields are already
        ' set when the Load handler reads them.
        idLin = idLinea
        Mat = DesLinea
    End Sub
    
    Private Sub FrmNSerieTrazabilidad_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The text box is filled before the query runs, so the description still shows if the
        ' query fails.
        TxtMaterial.Text = Mat
        cargarGrid()
    End Sub

    Private Sub cargarGrid()
        Dim Dt As New DataTable
        Dim campoSql As String
        Try
            ' Maps the origin table to the start of the WHERE clause. For the three sale-side
            ' origins and for purchase order lines, only serial links with CANTIDAD=1 count. For
            ' example, "alventalin" with idLin 57 gives "AlVentaLinNSerie.CANTIDAD=1 AND
            ' AlVentaLinNSerie.idAlVentaLin=57".
            Select Case Ori.ToUpper
                Case "PEDVENTALINEA"
                    campoSql = "AlVentaLinNSerie.CANTIDAD=1 AND AlVentaLinNSerie.idPedVentaLin"
                Case "ALVENTALIN"
                    campoSql = "AlVentaLinNSerie.CANTIDAD=1 AND AlVentaLinNSerie.idAlVentaLin"
                Case "ORDENTRABAJOLIN"
                    campoSql = "AlVentaLinNSerie.CANTIDAD=1 AND AlVentaLinNSerie.idOrdenTrabajoLin"
                Case "PEDCOMPRALINEA"
                    campoSql = "AlCompraLinNSerie.CANTIDAD=1 AND AlCompraLinNSerie.idPedCompraLin"
                Case "ALCOMPRALIN"
                    ' Purchase delivery note lines are filtered by line key alone, with no
                    ' quantity condition.
                    campoSql = "AlCompraLinNSerie.idAlCompraLin"
                Case Else
                    ' Any other origin leaves the filter empty, and the check below then shows a
                    ' message instead of running a query.
                    campoSql = ""
            End Select
            If campoSql <> "" Then

                ' The outer joins keep every serial number that matches the filter even when it
                ' has no purchase, sale, work order or state record; those columns then come back
                ' empty. DISTINCT drops rows that repeat the same serial and document numbers.
                Dt = negficha.EjecutarSelect("SELECT DISTINCT 	MatNSerie.NSerie, PedVenta.NumOficial AS PedVenta, OrdenTrabajo.NumOficial AS OrdenTrabajo, AlVenta.NumOficial AS AlVenta, " & _
                                             "       PedCompra.NumOficial AS PedCompra, AlCompraCab.NumOficial AS AlCompra, TipEstadoNSerie.desTipEstadoNSerie AS Estado " & _
                                             "FROM  	TipEstadoNSerie RIGHT OUTER JOIN " & _
                                             "       MatNSerie ON TipEstadoNSerie.idTipEstadoNSerie = MatNSerie.idTipEstadoNSerie LEFT OUTER JOIN " & _
                                             "       PedCompra INNER JOIN " & _
                                             "       PedCompraLinea ON PedCompra.idPedCompra = PedCompraLinea.idPedCompra RIGHT OUTER JOIN " & _
                                             "       AlCompraLin INNER JOIN " & _
                                             "	AlCompraCab ON AlCompraLin.idAlCompraCab = AlCompraCab.idAlCompraCab RIGHT OUTER JOIN " & _
                                             "       AlCompraLinNSerie ON AlCompraLin.idAlCompraLin = AlCompraLinNSerie.idAlCompraLin ON " & _
                                             "        PedCompraLinea.idPedCompraLinea = AlCompraLinNSerie.idPedCompraLin ON " & _
                                             "        MatNSerie.idMatNSerie = AlCompraLinNSerie.idMatNserie LEFT OUTER JOIN " & _
                                             "       AlVentaLinNSerie ON MatNSerie.idMatNSerie = AlVentaLinNSerie.idMatNSerie LEFT OUTER JOIN " & _
                                             "       OrdenTrabajo INNER JOIN " & _
                                             "       OrdenTrabajoLin ON OrdenTrabajo.idOrdenTrabajo = OrdenTrabajoLin.idOrdenTrabajo ON " & _
                                             "        AlVentaLinNSerie.idOrdenTrabajoLin = OrdenTrabajoLin.idOrdenTrabajoLin LEFT OUTER JOIN " & _
                                             "       AlVentaLin INNER JOIN " & _
                                             "       AlVenta ON AlVentaLin.idAlVenta = AlVenta.idAlVenta ON AlVentaLinNSerie.idAlVentaLin = AlVentaLin.idAlVentaLin LEFT OUTER JOIN " & _
                                             "       PedVenta INNER JOIN " & _
                                             "	PedVentaLinea ON PedVenta.idPedVenta = PedVentaLinea.idPedVenta ON AlVentaLinNSerie.idPedVentaLin = PedVentaLinea.idPedVentaLinea " & _
                                             "WHERE " & campoSql & "=" & idLin & " ORDER BY MatNSerie.NSerie ", NEGGeneral.General.tipoAcceso.SQLServer)

                GC.DataSource = Dt
                GV.BestFitColumns()
            Else
                MessageBox.Show("Estadio línea no registrado. ", "Operación cancelada", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
        Catch ex As Exception
            ' Errors from the query or the binding are only shown to the user; the form stays
            ' open.
            MessageBox.Show(ex.Message, "cargarGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    
    Private Sub TBtnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click
        ' Closing is the only action; nothing is saved.
        Me.Close()
    End Sub

End Class
