' Records which warehouse staff member prepared a sales order and where the order is placed, for
' the order id given to the constructor. The staff member is picked through a search dialog that
' fills the id and description boxes. On accept, the form updates the order's PedVentaAnexo row,
' or inserts one if none exists, and then closes.
Imports NEGGeneralAdvGrid.Grid

Imports PREHerramientaBuscarAG
Imports NEGFichas

Public Class frmUbicacionPedido

    Dim idPedVenta As Integer
    Dim ngsql As New NEGGeneralAdvGrid.SQL
    Dim NegFicha As New NEGFichas.General

    Public Sub New(ByVal pidPedVenta As Integer)
        Try
            InitializeComponent()
            idPedVenta = pidPedVenta
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Constructor FrmUbicacionPedido", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' With this constructor idPedVenta keeps its default of 0.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub TBtnCerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnCerrar.Click
        Me.Close()
    End Sub

    Private Sub TBtnAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click
        Dim dtPedVentaAnexo As New DataTable
        Dim idPedVentaAnexo As Integer

        Try
            ' Only an empty box is rejected here. A non-numeric id makes CInt throw below; the
            ' catch shows the message and the form stays open.
            If txtIdAlamcenero.Text = "" Then
                MessageBox.Show("El personal de almacén que ha preparado el pedido es un dato obligatorio.", "Personal no definido", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            dtPedVentaAnexo = ngsql.EjecutarSelect("SELECT * FROM PedVentaAnexo WHERE idPedVenta=" & idPedVenta, tipoAcceso.Grabacion)
            If dtPedVentaAnexo.Rows.Count > 0 Then 'Existe PedVentaAnexo y se actualiza la ubicación
                ' Single quotes are doubled so the location stays inside the SQL string literal,
                ' e.g. O'Neil becomes O''Neil.
                ngsql.EjecutarSQL("UPDATE PedVentaAnexo SET idPersonalAlmacen=" & CInt(txtIdAlamcenero.Text) & ", UbicacionPedido='" & txtUbicacionPedido.Text.Replace("'", "''") & "' WHERE idPedVenta=" & idPedVenta, tipoAcceso.Grabacion)
            Else 'No existe PedVentaAnexo y se crea con la ubicación del pedido
                ' The new row's key comes from CalcularIdMaximo on the same table and access type
                ' as the insert.
                idPedVentaAnexo = NegFicha.CalcularIdMaximo("PedVentaAnexo", tipoAcceso.Grabacion)
                ngsql.EjecutarSQL("INSERT INTO PedVentaAnexo (idPedVentaAnexo, idPedVenta, UbicacionPedido, idPersonalAlmacen) VALUES (" & idPedVentaAnexo & ", " & idPedVenta & ", '" & txtUbicacionPedido.Text.Replace("'", "''") & "', " & CInt(txtIdAlamcenero.Text) & ")", tipoAcceso.Grabacion)
            End If
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnAceptar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnPersonalAlmacen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPersonalAlmacen.Click
        Dim mybtn As ComponentFactory.Krypton.Toolkit.KryptonButton
        mybtn = sender
        Dim mycontrol As String
        ' The button's Tag is passed to frmBuscar as its second argument.
        mycontrol = mybtn.Tag.ToString
        Dim etiqueta As String
        etiqueta = "Buscar Personal"

        Dim ourfrmBuscar As New frmBuscar(frmBuscar.TipoCarga.LibreConWhere, mycontrol, etiqueta, "PedVenta")
        ourfrmBuscar.ShowDialog(Me)
        ' If FilaADevolver is Nothing, both boxes keep their text. Otherwise columns 0 and 1 fill
        ' the id and the description.
        If Not IsNothing(ourfrmBuscar.FilaADevolver) Then
            txtIdAlamcenero.Text = ourfrmBuscar.FilaADevolver(0).ToString
            TxtDesAlmacenero.Text = ourfrmBuscar.FilaADevolver(1).ToString
        End If
    End Sub
End Class
