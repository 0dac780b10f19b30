Imports NEGFichas

Partial Public Class frmTPVCobrar

    ''' <summary>
    ''' Busca el vale en las otras tiendas (CfgEmpSede que no es la local). Si está allí sin cobrar, sin caducar y
    ''' con importe pendiente suficiente, lo descuenta en esa tienda y deja en Tienda su nombre.
    ''' </summary>
    Private Function comprobarValeTiendas(ByVal pnumVale As String) As Boolean
        ' Reads every configured store that is not flagged as local; a null BBDDLocal is treated
        ' as 0, so that store is also searched.
        Dim tiendas As DataTable = ngFicha.EjecutarSelect("SELECT Nombre, IP, BBDDDatos, BBDDSeguridad FROM CfgEmpSede WHERE ISNULL(BBDDLocal, 0) = 0", Global.NEGGeneral.General.tipoAcceso.D)
        For Each sede As DataRow In tiendas.Rows
            ' ngRemoto is replaced on each pass, so after the loop it holds the connection of the
            ' last store tried.
            ngRemoto = New Remoto(sede("IP").ToString, sede("BBDDDatos").ToString, sede("BBDDSeguridad").ToString)
            Dim tabla As DataTable = ngRemoto.EjecutarSelect("SELECT AlVentaTPVVale.idAlVentaTPVVale, AlVentaTPVVale.idAlVentaTPV, AlVentaTPVVale.ImportePendiente, AlVentaTPVVale.FechaCaduca, AlVentaTPV.Cobrado " & _
                " FROM AlVentaTPVVale INNER JOIN AlVentaTPV ON AlVentaTPVVale.idAlVentaTPV = AlVentaTPV.idAlVentaTPV " & _
                " WHERE AlVentaTPVVale.NumOficial = '" & Replace(pnumVale, "'", "''") & "'")
            If tabla.Rows.Count > 0 Then
                Dim fila As DataRow = tabla.Rows(0)
                ' The first store that has the voucher decides the result. It is rejected if the
                ' voucher is expired, if its sale is already marked Cobrado, or if its pending
                ' amount is below the amount in txtDevolucion.
                If CType(fila("FechaCaduca"), Date) < Today Or CBool(fila("Cobrado")) Or CDbl(fila("ImportePendiente")) < CDbl(txtDevolucion.Text) Then
                    MessageBox.Show("El vale " & pnumVale & " de la tienda " & sede("Nombre").ToString & " está caducado, cobrado o no cubre el importe", "Gestión vale", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
                End If
                ' The sale is marked paid only when the voucher is used up exactly. For example,
                ' 20 pending and 20 used marks it paid, while 30 pending and 20 used leaves 10
                ' pending and the sale unpaid.
                descontarValeRemoto(fila("idAlVentaTPVVale"), CDbl(txtDevolucion.Text), CDbl(fila("ImportePendiente")) = CDbl(txtDevolucion.Text), fila("idAlVentaTPV"), ngRemoto)
                Tienda = sede("Nombre").ToString
                Return True
            End If
        Next
        ' Reached only when no remote store returns a row for this voucher number.
        MessageBox.Show("No existe el vale " & pnumVale, "Gestión vale", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Return False
    End Function

End Class
