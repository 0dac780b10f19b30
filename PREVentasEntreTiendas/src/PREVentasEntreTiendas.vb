' Gathers the sales lines of every configured store for the chosen date range into one grid. Store
' connections come from a central table, and each store's remote database is queried in turn, with
' rows merged into a single table. The grid loads when the form opens and again on the load
' button. F1 opens help, and another button opens DiarioCajaTPV as a modal dialog.
Imports NEGFichas
Public Class PREVentasEntreTiendas

    Dim ngsql As New General
    ''' <summary>
    ''' Replaced with a new connection for each store inside cargarGrid.
    ''' </summary>
    Dim NGRemoto As Remoto
    Private Sub PREVentasEntreTiendas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        CmBtnEjecutarProceso.Items.Add("Envio Interno ventas")
        ' Index 0 is the item just added, assuming the list starts empty.
        CmBtnEjecutarProceso.Items(0).Name = "EnvioInternoVentas"
        Call cargarGrid()
    End Sub

    Private Sub cargarGrid()
        Dim BaseDatos As String
        Dim BaseDatosSeguridad As String
        Dim Tabla, TablaLinea As DataTable
        Dim strFechaIni, strFechaFin As String
        Dim dtsTodositemsTPV As New DataSet
        Dim IP As String
        Dim Tienda As String
        ' Writes the date alone as yyyyMMdd, dropping the time, so BETWEEN
        ' compares whole days.
        strFechaIni = CDate(FechaIni.Value).ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture)
        strFechaFin = CDate(FechaFin.Value).ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture)
        Dim dtAgrupado = New DataTable
        ' Each row describes one store, and its columns are read by position: IP, data database,
        ' security database, name.
        Tabla = ngsql.EjecutarSelect("SELECT IP, BBDDDatos, BBDDSeguridad, Nombre FROM cfgEmpSede", NEGGeneral.General.tipoAcceso.Normal)
        For i = 0 To Tabla.Rows.Count - 1
            IP = Tabla.Rows(i).Item(0)
            BaseDatos = Tabla.Rows(i).Item(1)
            BaseDatosSeguridad = Tabla.Rows(i).Item(2)
            Tienda = Tabla.Rows(i).Item(3)
            NGRemoto = New Remoto(IP, BaseDatos, BaseDatosSeguridad)
            ' Quotes in the store name are doubled before it is embedded. The left outer join
            ' gives a sale with no lines one row with null line fields.
            TablaLinea = NGRemoto.EjecutarSelect("SELECT CAST (0 As bit) as Seleccion, '' as CantidadEnvio,  '" & Replace(Tienda, "'", "''") & "'AS TIENDA, AlVenta.NumOficial, AlVenta.Fecha, AlVenta.RazonSocial, AlVentaLin.DesLinea, AlVentaLin.Cantidad, AlVentaLin.Total, AlVenta.Hora FROM AlVenta LEFT OUTER JOIN AlVentaLin ON AlVenta.idAlVenta = AlVentaLin.idAlVenta WHERE AlVenta.Fecha BETWEEN '" & strFechaIni & "' AND '" & strFechaFin & "'", NEGGeneral.General.tipoAcceso.Normal)
            ' The first store's result fixes the columns. Later rows are imported by column name,
            ' so three stores with 5, 0 and 2 rows give 7 rows.
            If i = 0 Then
                dtAgrupado = TablaLinea.Clone
            End If
            For Each Relacionar As DataRow In TablaLinea.Rows
                dtAgrupado.ImportRow(Relacionar)
            Next
        Next
        ' Safe after the loop because ImportRow has already copied the values.
        If TablaLinea IsNot Nothing Then TablaLinea.Columns.Clear()
        GC.DataSource = dtAgrupado
    End Sub

    Private Sub BtnCargarDatos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCargarDatos.Click
        Call cargarGrid()
    End Sub

    Private Sub PREVentasEntreTiendas_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            System.Windows.Forms.Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "1921")
        End If
    End Sub

    Private Sub BtnCajaTiendas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCajaTiendas.Click
        Dim dc As New DiarioCajaTPV
        dc.WindowState = FormWindowState.Normal
        dc.StartPosition = FormStartPosition.CenterScreen
        ' ShowDialog blocks this form until the dialog closes.
        dc.ShowDialog()
    End Sub
End Class
