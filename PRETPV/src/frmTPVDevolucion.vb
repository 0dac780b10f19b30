''' <summary>
''' Devolución de las líneas de la venta (BtnDevolucion): las muestra con su total y, al aceptar, devuelve las unidades
''' a su almacén (el predeterminado del artículo cuando la línea no trae ninguno) y a su stock (MatAnexo), y el importe en efectivo al cliente (salida de caja en TPVCaja y movimiento DEVOLUCION en TPVDIARIO).
''' </summary>
Public Class frmTPVDevolucion
    Inherits System.Windows.Forms.Form

    Friend WithEvents GC As DevExpress.XtraGrid.GridControl
    Friend WithEvents GV As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents btnAceptar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnCancelar As ComponentFactory.Krypton.Toolkit.KryptonButton

    ''' <summary>
    ''' Amount being returned. Devolver uses it three ways: it is written to the diary as negative
    ''' cash, it is taken off the last cash balance, and it is passed to ActualizarCaja as an
    ''' outgoing movement.
    ''' </summary>
    Private Total As Double
    Private idVendedor As Integer
    Private dtLineas As DataTable
    Private idCliente, idCfgContador As Integer

    ''' <summary>
    ''' The grid is bound to the same DataTable that Devolver walks through, so every line shown
    ''' here is a line that gets returned.
    ''' </summary>
    Public Sub New(ByVal pTotal As Double, ByVal pidVendedor As Integer, ByVal pLineas As DataTable, ByVal pidCliente As Integer, ByVal pidCfgContador As Integer)
        InitializeComponent()
        Total = pTotal
        idVendedor = pidVendedor
        dtLineas = pLineas
        idCliente = pidCliente
        idCfgContador = pidCfgContador
        GC.DataSource = dtLineas
        ' The amount is shown with two decimals and group separators, so 1234.5 appears as
        ' 1,234.50 in a culture that uses those separators.
        lblTotal.Text = "Total a devolver: " & Format(Total, "##,##0.00")
    End Sub

    Private Sub InitializeComponent()
        Me.GC = New DevExpress.XtraGrid.GridControl
        Me.GV = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.lblTotal = New System.Windows.Forms.Label
        Me.btnAceptar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnCancelar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.GC.MainView = Me.GV
        Me.GC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV})
        Me.GV.GridControl = Me.GC
        Me.GV.OptionsBehavior.Editable = False
        Me.GC.Location = New System.Drawing.Point(8, 8)
        Me.GC.Size = New System.Drawing.Size(584, 280)
        Me.lblTotal.Location = New System.Drawing.Point(8, 300)
        Me.lblTotal.Size = New System.Drawing.Size(300, 24)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Text = "Aceptar"
        Me.btnAceptar.Location = New System.Drawing.Point(384, 296)
        Me.btnAceptar.Size = New System.Drawing.Size(100, 32)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.Location = New System.Drawing.Point(490, 296)
        Me.btnCancelar.Size = New System.Drawing.Size(100, 32)
        Me.ClientSize = New System.Drawing.Size(600, 340)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GC, Me.lblTotal, Me.btnAceptar, Me.btnCancelar})
        Me.StartPosition = FormStartPosition.CenterParent
        Me.Name = "frmTPVDevolucion"
        Me.Text = "Devolución"
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAceptar.Click
        ' With no table or no rows, nothing is written and the form stays open.
        If dtLineas Is Nothing OrElse dtLineas.Rows.Count = 0 Then
            MessageBox.Show("No hay líneas que devolver.", "Devolución", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' If Devolver throws, the error is shown, DialogResult is not set and the form stays open.
        Try
            Devolver()
            MessageBox.Show("Devolución realizada: " & Format(Total, "##,##0.00"), "Devolución", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Devolución", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>Las unidades vuelven a su almacén y al stock del artículo; el importe sale de la caja y queda en el diario.</summary>
    Public Sub Devolver()
        Dim con As New DATConSQLServer.ConexionSQLSERVER
        Dim ngFicha As New NEGFichas.General
        For Each fila As DataRow In dtLineas.Rows
            con.AgregarParametro("Cantidad", fila("Cantidad"))
            con.AgregarParametro("idMaterial", fila("idMaterial"))
            con.AgregarParametro("idAlmacen", fila("idAlmacen"))
            ' An idAlmacen of 0 means the line has no warehouse, so the material's row marked
            ' Predeterminado = 1 receives the units instead. For example, Cantidad 3 on a Stock of
            ' 10 leaves 13, and a null Stock becomes 3.
            con.EjecutarSQL("UPDATE MatAlmacen SET Stock = ISNULL(Stock, 0) + @Cantidad WHERE idMaterial = @idMaterial AND (idAlmacen = @idAlmacen OR (@idAlmacen = 0 AND Predeterminado = 1))")
            ' Como en la venta (actualizarMatAnexo), el stock del artículo es la suma de sus almacenes.
            con.EjecutarSQL("UPDATE MatAnexo SET StockActual = (SELECT SUM(ISNULL(Stock, 0)) FROM MatAlmacen WHERE idMaterial = @idMaterial) WHERE idMaterial = @idMaterial AND EXISTS (SELECT * FROM MatAlmacen WHERE idMaterial = @idMaterial)")
        Next
        ' The newest TPVDIARIO row holds the running cash balance. The new row takes that balance
        ' minus Total: 500 - 35.20 gives 464.80. With no rows it starts from 0 and gives -35.20.
        Dim dtUltimo As DataTable = ngFicha.EjecutarSelect("SELECT TOP 1 CantidadCaja FROM TPVDIARIO ORDER BY IDTPVDIARIO DESC", Global.NEGGeneral.General.tipoAcceso.D)
        ' The open shift is the TPVApeCie row with ApeCie = 1. When there is none, -1 is stored.
        Dim dtTurno As DataTable = ngFicha.EjecutarSelect("SELECT idTPVApeCie FROM TPVApeCie WHERE ApeCie = 1", Global.NEGGeneral.General.tipoAcceso.D)
        ' The stock parameters are cleared so that only the diary parameters reach the INSERT.
        con.Parametros.Clear()
        con.AgregarParametro("id", ngFicha.CalcularIdMaximo("TPVDiario", Global.NEGGeneral.General.tipoAcceso.D))
        con.AgregarParametro("Fecha", Today)
        con.AgregarParametro("Hora", Format(Now, "HH:mm"))
        con.AgregarParametro("idVendedor", idVendedor)
        con.AgregarParametro("Efectivo", -Total)
        con.AgregarParametro("CantidadCaja", If(dtUltimo.Rows.Count > 0, CDbl(dtUltimo.Rows(0)(0)), 0) - Total)
        con.AgregarParametro("idTPVApeCie", If(dtTurno.Rows.Count > 0, dtTurno.Rows(0)(0), -1))
        ' Only EFECTIVO carries the amount, as a negative value. Every other payment column is 0,
        ' and IDALVENTA -1 links the row to no sale.
        con.EjecutarSQL("INSERT INTO TPVDIARIO (IDTPVDIARIO, FECHA, HORA, IDVENDEDOR, CREDITO, CHEQUE, EFECTIVO, CAMBIO, TARJETA, VALE, VALEDEVOLUCION, MOTIVO, CANTIDADCAJA, IDALVENTA, ESTADOTURNO, idTPVApeCie) " & _
                        "VALUES (@id, @Fecha, @Hora, @idVendedor, 0, 0, @Efectivo, 0, 0, 0, 0, 'DEVOLUCION', @CantidadCaja, -1, 1, @idTPVApeCie)")
        con.Parametros.Clear()
        Dim ngTPV As New NEGTPV.General
        ngTPV.ActualizarCaja(Total, NEGTPV.General.tipMovimiento.Salida, 2, Total)
    End Sub

    ''' <summary>
    ''' Closing without setting DialogResult makes a ShowDialog caller receive Cancel.
    ''' </summary>
    Private Sub btnCancelar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

End Class
