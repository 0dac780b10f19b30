' Edits the NIF held in CliVariosNIF for one budget and carries a changed NIF down the sales
' chain. On load the form shows the budget's current NIF. On accept it inserts or updates the
' budget's row. After each update it walks budget lines to sales orders, then orders to delivery
' notes, then delivery notes to invoices, and upserts a CliVariosNIF row keyed by each document's
' id. The order and delivery-note passes hand their results to the next pass through two
' form-level DataTables, so the three passes must run in that order.
Imports NEGFichas
Imports NEGGeneral
Imports CLPTextBox.TextBoxEx

Namespace PREPresupuesto
Public Class frmNIFCliVarios

#Region "Declaraciones"
    ''' <summary>
    ''' Primary key of the budget the form works on, set once by the constructor and used in every
    ''' budget-level query.
    ''' </summary>
    Private idPresupuesto As Integer
    Private negficha As New NEGFichas.General
    Private dtFVUtilizados As New DataTable
    ''' <summary>
    ''' Ids of delivery notes whose NIF row was written in the current propagation pass; filled by
    ''' actualizarAlVenta, read by actualizarFaVenta, then emptied by actualizarTrazabilidad.
    ''' </summary>
    Private dtAVUtilizados As New DataTable
    ''' <summary>
    ''' Ids of sales orders written in the current pass; filled by actualizarPedVenta and read by
    ''' actualizarAlVenta, which follows only the orders listed here.
    ''' </summary>
    Private dtPVUtilizados As New DataTable
#End Region

#Region "Inicialización general"
    ''' <summary>
    ''' Only stores the key; nothing is read until Load. A failure in InitializeComponent is shown
    ''' in a message box instead of being thrown, so construction still completes.
    ''' </summary>
    Public Sub New(ByVal pidTabla As Integer) 'parámetro de entrada pk de la ficha

        Try
            InitializeComponent()

            idPresupuesto = pidTabla

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CONSTRUCTOR", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub frmNIFCliVarios_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        comprobarNIF()
    End Sub
#End Region

#Region "Generales"

    ''' <summary>
    ''' Doubles single quotes so the text can sit inside a quoted SQL literal, e.g. A'B becomes
    ''' A''B, which the database stores back as A'B; callers add the surrounding quotes themselves.
    ''' </summary>
    Private Function nifSQL() As String
        Return txtNIFCliVarios.Text.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Shows the NIF of the first CliVariosNIF row linked to the budget; with no row the text box
    ''' keeps its designer value.
    ''' </summary>
    Private Sub comprobarNIF()
        Dim dt As New DataTable
        Try
            dt = negficha.EjecutarSelect("SELECT * FROM CliVariosNIF WHERE idPresupuesto=" & idPresupuesto, NEGGeneral.General.tipoAcceso.Normal)
            If dt.Rows.Count > 0 Then
                txtNIFCliVarios.Text = dt.Rows(0).Item("NIF").ToString
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarNIF", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub TBtnAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click
        guardarNIF()
    End Sub

    Private Sub TBtnCerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes the typed NIF for the budget. If a row with exactly this NIF already exists for the
    ''' budget, nothing is written. Otherwise every existing row with a different NIF is updated and
    ''' the change propagated. When the budget has no row yet, one is inserted instead. Only the
    ''' update path calls actualizarTrazabilidad.
    ''' </summary>
    Private Sub guardarNIF()
        Dim dt As New DataTable
        Dim dt2 As New DataTable
        Dim i As Integer
        Dim idMax As Integer
        Try
            dt = negficha.EjecutarSelect("SELECT * FROM CliVariosNIF WHERE NIF='" & nifSQL() & "' AND idPresupuesto=" & idPresupuesto, NEGGeneral.General.tipoAcceso.Normal)
            If dt.Rows.Count <= 0 Then 'Si no existe ese NIF->lo guardamos o actualizamos ya que no hay duplicidades
                dt2 = negficha.EjecutarSelect("SELECT * FROM CliVariosNIF WHERE idPresupuesto=" & idPresupuesto, NEGGeneral.General.tipoAcceso.Normal)
                If dt2.Rows.Count > 0 Then 'El presupuesto ya tiene NIF de clientes varios, lo actualizamos
                    For i = 0 To dt2.Rows.Count - 1
                        ' The trace runs once for each row updated, which is why
                        ' actualizarTrazabilidad empties its lists after every run.
                        If Not dt2.Rows(i).Item("NIF").ToString = txtNIFCliVarios.Text Then
                            negficha.EjecutarSQL("UPDATE CliVariosNIF SET NIF='" & nifSQL() & "' WHERE idCliVariosNIF=" & dt2.Rows(i).Item("idCliVariosNIF"), NEGGeneral.General.tipoAcceso.Normal)
                            'actualizamos la trazabilidad 
                            actualizarTrazabilidad()
                        End If
                    Next
                Else 'No existe NIF, lo añadimos
                    ' The key is supplied explicitly in the INSERT, taken from CalcularIdMaximo
                    ' for the table.
                    idMax = negficha.CalcularIdMaximo("CliVariosNIF", NEGGeneral.General.tipoAcceso.Normal)
                    negficha.EjecutarSQL("INSERT INTO CliVariosNIF (idCliVariosNIF, NIF, idPresupuesto) VALUES(" & idMax & ", '" & nifSQL() & "', " & idPresupuesto & ") ", NEGGeneral.General.tipoAcceso.Normal)
                End If
            End If
            ' Close sits inside the Try, so on any error the message is shown and the form stays
            ' open with the typed value.
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "guardarNIF", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#Region "Actualizar Trazabilidad tras modificar NIF"
    ''' <summary>
    ''' Order matters: the order pass fills dtPVUtilizados, which the delivery-note pass reads, and
    ''' that pass fills dtAVUtilizados, which the invoice pass reads. Each pass catches its own
    ''' errors, so a failure in one still lets the later passes run on whatever ids were recorded.
    ''' </summary>
    Private Sub actualizarTrazabilidad()
        Try
            actualizarPedVenta()
            actualizarAlVenta()
            actualizarFaVenta()


            ' Rows are cleared but columns stay, which is why the passes check Columns.Contains
            ' before adding their column; without clearing, a second call from guardarNIF would
            ' revisit documents from the previous run.
            dtAVUtilizados.Clear()
            dtPVUtilizados.Clear()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "actualizarTrazabilidad", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub actualizarPedVenta()
        Dim dtLineaPresupuesto As New DataTable
        Dim dtLineaPedido As New DataTable
        Dim idPreLinea As Integer
        Dim j As Integer
        Dim i As Integer
        Dim idPedVenta As Integer
        Dim idCliVarioNIF As New DataTable
        Dim nidMax As Integer
        Try

            dtLineaPresupuesto = negficha.EjecutarSelect("SELECT * FROM PreLinea WHERE idPresupuesto=" & idPresupuesto, NEGGeneral.General.tipoAcceso.Normal)
            ' Added without a type, so the column is String; ids are stored as text and converted
            ' back to Integer when read.
            If Not dtPVUtilizados.Columns.Contains("idPVUti") Then
                dtPVUtilizados.Columns.Add("idPVUti")
            End If

            If dtLineaPresupuesto.Rows.Count > 0 Then
                For j = 0 To dtLineaPresupuesto.Rows.Count - 1
                    idPreLinea = dtLineaPresupuesto.Rows(j).Item("idPreLinea")
                    dtLineaPedido = New DataTable
                    dtLineaPedido = negficha.EjecutarSelect("SELECT * FROM PedVentaLinea WHERE idPreLinea=" & idPreLinea, NEGGeneral.General.tipoAcceso.Normal)
                    If dtLineaPedido.Rows.Count > 0 Then
                        '''' ACTUALIZAR EL PEDIDO DE VENTA
                        idPedVenta = dtLineaPedido.Rows(0).Item("idPedVenta")
                        idCliVarioNIF = New DataTable
                        idCliVarioNIF = negficha.EjecutarSelect("SELECT * FROM CliVariosNIF WHERE idPedVenta=" & idPedVenta, NEGGeneral.General.tipoAcceso.Normal)
                        ' An order whose NIF already matches is not listed, so its delivery notes
                        ' and invoices are not visited in this pass.
                        If idCliVarioNIF.Rows.Count > 0 Then
                            If Not idCliVarioNIF.Rows(0).Item("NIF").ToString = txtNIFCliVarios.Text Then
                                negficha.EjecutarSQL("UPDATE CliVariosNIF SET NIF='" & nifSQL() & "' WHERE idPedVenta=" & idPedVenta, NEGGeneral.General.tipoAcceso.Normal)
                                dtPVUtilizados.Rows.Add(idPedVenta)
                            End If
                        Else
                            nidMax = negficha.CalcularIdMaximo("CliVariosNIF", NEGGeneral.General.tipoAcceso.Normal)
                            negficha.EjecutarSQL("INSERT INTO CliVariosNIF (idCliVariosNIF, NIF, idPedVenta) VALUES(" & nidMax & ", '" & nifSQL() & "', " & idPedVenta & ") ", NEGGeneral.General.tipoAcceso.Normal)
                            dtPVUtilizados.Rows.Add(idPedVenta)
                        End If
                    End If
                Next
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "actualizarPedVenta", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Second level: for every listed order, reads all its PedVentaLinea rows. Through
    ''' AlVentaLin.idPedVentaLinea it takes the delivery note of the first matching delivery line.
    ''' It then upserts that delivery note's CliVariosNIF row the same way actualizarPedVenta does
    ''' for orders.
    ''' </summary>
    Private Sub actualizarAlVenta()
        Dim dtLineaPedido As New DataTable
        Dim dtLineaAlbaran As New DataTable
        Dim idPedVenta As Integer
        Dim idPedVentaLinea As Integer
        Dim j As Integer
        Dim i As Integer
        Dim idAlVenta As Integer
        Dim idCliVarioNIF As New DataTable
        Dim nidMax As Integer
        Try

            If dtPVUtilizados.Rows.Count > 0 Then
                For j = 0 To dtPVUtilizados.Rows.Count - 1
                    idPedVenta = dtPVUtilizados.Rows(j).Item("idPVUti")
                    dtLineaPedido = negficha.EjecutarSelect("SELECT * FROM PedVentaLinea WHERE idPedVenta=" & idPedVenta, NEGGeneral.General.tipoAcceso.Normal)

                    ' Created only when at least one order is listed; with none, dtAVUtilizados
                    ' gets no rows and actualizarFaVenta does nothing.
                    If Not dtAVUtilizados.Columns.Contains("idAVUti") Then
                        dtAVUtilizados.Columns.Add("idAVUti")
                    End If
                    If dtLineaPedido.Rows.Count > 0 Then
                        For i = 0 To dtLineaPedido.Rows.Count - 1
                            idPedVentaLinea = dtLineaPedido.Rows(i).Item("idPedVentaLinea")
                            dtLineaAlbaran = New DataTable
                            dtLineaAlbaran = negficha.EjecutarSelect("SELECT * FROM AlVentaLin WHERE idPedVentaLinea=" & idPedVentaLinea, NEGGeneral.General.tipoAcceso.Normal)
                            If dtLineaAlbaran.Rows.Count > 0 Then
                                '''' ACTUALIZAR EL ALBARÁN DE VENTA 
                                idAlVenta = dtLineaAlbaran.Rows(0).Item("idAlVenta")
                                idCliVarioNIF = New DataTable
                                idCliVarioNIF = negficha.EjecutarSelect("SELECT * FROM CliVariosNIF WHERE idAlVenta=" & idAlVenta, NEGGeneral.General.tipoAcceso.Normal)
                                If idCliVarioNIF.Rows.Count > 0 Then
                                    If Not idCliVarioNIF.Rows(0).Item("NIF").ToString = txtNIFCliVarios.Text Then
                                        negficha.EjecutarSQL("UPDATE CliVariosNIF SET NIF='" & nifSQL() & "' WHERE idAlVenta=" & idAlVenta, NEGGeneral.General.tipoAcceso.Normal)
                                        dtAVUtilizados.Rows.Add(idAlVenta)
                                    End If
                                Else
                                    nidMax = negficha.CalcularIdMaximo("CliVariosNIF", NEGGeneral.General.tipoAcceso.Normal)
                                    negficha.EjecutarSQL("INSERT INTO CliVariosNIF (idCliVariosNIF, NIF, idAlVenta) VALUES(" & nidMax & ", '" & nifSQL() & "', " & idAlVenta & ") ", NEGGeneral.General.tipoAcceso.Normal)
                                    dtAVUtilizados.Rows.Add(idAlVenta)
                                End If
                            End If
                        Next
                    End If
                Next
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "actualizarAlVenta", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Last level: for every listed delivery note, reads its AlVentaLin rows and finds the invoice
    ''' through FaVentaLin.idAlVentaLin. Here dtLineaPedido holds delivery-note lines,
    ''' idPedVentaLinea a delivery-note line id and idAlVenta an invoice id. Invoices are not
    ''' recorded because no further level follows.
    ''' </summary>
    Private Sub actualizarFaVenta()
        Dim dtLineaPedido As New DataTable
        Dim dtLineaAlbaran As New DataTable
        Dim idAlVentaUti As Integer
        Dim idPedVentaLinea As Integer
        Dim j As Integer
        Dim i As Integer
        Dim idAlVenta As Integer
        Dim idCliVarioNIF As New DataTable
        Dim nidMax As Integer
        Try

            If dtAVUtilizados.Rows.Count > 0 Then
                For j = 0 To dtAVUtilizados.Rows.Count - 1
                    idAlVentaUti = dtAVUtilizados.Rows(j).Item("idAVUti")
                    dtLineaPedido = negficha.EjecutarSelect("SELECT * FROM AlVentaLin WHERE idAlVenta=" & idAlVentaUti, NEGGeneral.General.tipoAcceso.Normal)

                    If dtLineaPedido.Rows.Count > 0 Then
                        For i = 0 To dtLineaPedido.Rows.Count - 1
                            idPedVentaLinea = dtLineaPedido.Rows(i).Item("idAlVentaLin")
                            dtLineaAlbaran = New DataTable
                            dtLineaAlbaran = negficha.EjecutarSelect("SELECT * FROM FaVentaLin WHERE idAlVentaLin=" & idPedVentaLinea, NEGGeneral.General.tipoAcceso.Normal)
                            If dtLineaAlbaran.Rows.Count > 0 Then

                                '''' ACTUALIZAR LA FACTURA DE VENTA 
                                idAlVenta = dtLineaAlbaran.Rows(0).Item("idFaVenta")
                                idCliVarioNIF = New DataTable
                                idCliVarioNIF = negficha.EjecutarSelect("SELECT * FROM CliVariosNIF WHERE idFaVenta=" & idAlVenta, NEGGeneral.General.tipoAcceso.Normal)
                                ' Same upsert as the other levels: update by idFaVenta when a row
                                ' exists with another NIF, otherwise insert with a new id from
                                ' CalcularIdMaximo.
                                If idCliVarioNIF.Rows.Count > 0 Then
                                    If Not idCliVarioNIF.Rows(0).Item("NIF").ToString = txtNIFCliVarios.Text Then
                                        negficha.EjecutarSQL("UPDATE CliVariosNIF SET NIF='" & nifSQL() & "' WHERE idFaVenta=" & idAlVenta, NEGGeneral.General.tipoAcceso.Normal)
                                    End If
                                Else
                                    nidMax = negficha.CalcularIdMaximo("CliVariosNIF", NEGGeneral.General.tipoAcceso.Normal)
                                    negficha.EjecutarSQL("INSERT INTO CliVariosNIF (idCliVariosNIF, NIF, idFaVenta) VALUES(" & nidMax & ", '" & nifSQL() & "', " & idAlVenta & ") ", NEGGeneral.General.tipoAcceso.Normal)
                                End If
                            End If
                        Next
                    End If
                Next
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "actualizarFaVenta", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region
End Class
End Namespace
