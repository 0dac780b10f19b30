Imports NEGGeneral
Imports NEGFichas

Partial Public Class frmTPVCobrar
    Inherits System.Windows.Forms.Form

#Region "Declaraciones"

    'Variables necesarias

#End Region

#Region "Funciones"
    ''' <summary>
    ''' Issues a voucher tied to the most recent sale, for the amount in txtCambio. On error it
    ''' shows a message and returns without passing the error on.
    ''' </summary>
    Private Sub CrearAlVentaTPVValeDependiente()
        'Para crear un vale

        Dim dt As New DataTable
        Dim idAlventaTPV As Integer
        Dim numVale As String = "-1"
        Dim idCampo As Integer = 0
        Dim tablatemp As DataTable = New DataTable
        'Llamada solo para actualizar el numVale con el que se ha introducido
        'dependiendo de la tienda y de su configuracion de contadores
        Try
            ' Only the first counter row whose type is described as 'VALE' is used.
            cadenaSQL = " SELECT TipContador.idTipContador " & _
           " FROM CfgContador INNER JOIN  TipContador ON CfgContador.idTipContador = TipContador.idTipContador " & _
           " WHERE TipContador.DesTipContador = 'VALE'"
            tablatemp = ngFicha.EjecutarSelect(cadenaSQL)
            Dim idcontadorVale As Integer
            If tablatemp.Rows.Count > 0 Then
                idcontadorVale = tablatemp.Rows(0).Item(0)
            Else
                ' Without a voucher counter nothing is written. The caller still goes on to print.
                MessageBox.Show("No existe ningun contador creado para los vales", "Contador", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            ' The sale with the highest id is the one just created, so the voucher links to it. An
            ' empty table gives 0.
            dt = ngFicha.EjecutarSelect("SELECT idAlVentaTPV FROM AlVentaTPV ORDER BY idAlVentaTPV DESC")
            If dt.Rows.Count > 0 Then idAlventaTPV = dt.Rows(0).Item("idAlVentaTPV") Else idAlventaTPV = 0
            ' Stores the amount from txtVale on that sale before the voucher row is created.
            cadenaSQL = "UPDATE AlventaTPV SET Vale=" & ngFicha.FormatoSql(txtVale.Text) & " WHERE idAlventaTPV=" & idAlventaTPV
            ngFicha.EjecutarSelect(cadenaSQL)
            'Para crear un vale
            idCfgContador = ngFicha.ContadorPorTipo(idcontadorVale, Me.frmAlventaTPV.idCfgCampo)
            ' The voucher number comes from the counter chosen for the parent form's idCfgCampo.
            numVale = ngFicha.Contador(idCfgContador, "AlVentaTPVVale")
            ' Dependencia=True makes crearVale write txtCambio.Text itself as the daily-entry
            ' voucher amount.
            crearVale(numVale, idAlventaTPV, txtCambio.Text, True)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CrearAlVentaTPV", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Creates a new sale row carrying the voucher amount, then a voucher for txtVale. It returns
    ''' False if no voucher counter exists or the sale insert fails.
    ''' </summary>
    Private Function CrearAlVentaTPVVale() As Boolean
        'Para crear un vale
        Dim retorno As Boolean
        Dim dt As New DataTable
        Dim idAlventaTPV As Integer
        Dim numVale As String = "-1"
        Dim idCampo As Integer = 0
        Dim tablatemp As DataTable = New DataTable

        ' crearVale catches its own errors, so True only shows that the sale insert and the
        ' counter calls succeeded.
        Try
            cadenaSQL = " SELECT TipContador.idTipContador " & _
                       " FROM CfgContador INNER JOIN  TipContador ON CfgContador.idTipContador = TipContador.idTipContador " & _
                       " WHERE TipContador.DesTipContador = 'VALE'"
            tablatemp = ngFicha.EjecutarSelect(cadenaSQL)
            Dim idcontadorVale As Integer
            If tablatemp.Rows.Count > 0 Then
                idcontadorVale = tablatemp.Rows(0).Item(0)
            Else
                MessageBox.Show("No existe ningun contador creado para los vales", "Contador", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return retorno
            End If

            ' The new sale id is used both in the INSERT and as the voucher's link to its sale.
            idAlventaTPV = ngFicha.CalcularIdMaximo("AlVentaTPV")
            ' An empty seller becomes 0, so CInt in the insert does not throw.
            If txt_idVendedor.Text = "" Then
                txt_idVendedor.Text = 0
            End If

            ' Values are given by column position: id, -1, today as yyyyMMdd with the invariant
            ' culture, Total, five zeros, the voucher amount, 0, idCampo (always 0 here) and the
            ' seller.
            cadenaSQL = "INSERT INTO AlventaTPV VALUES(  " & idAlventaTPV & ", -1, " & _
                        " '" & Today.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', " & " " & ngFicha.FormatoSql(Total) & ", " & _
                        " 0 , " & _
                        " 0, " & _
                        " 0, " & _
                        " 0, " & _
                        " 0, " & _
                        " " & ngFicha.FormatoSql(txtVale.Text) & ", " & _
                        " 0, " & _
                        " " & idCampo & ", " & _
                        " " & CInt(txt_idVendedor.Text) & " )"
            ngFicha.EjecutarSelect(cadenaSQL)

            'Para crear un vale
            idCfgContador = ngFicha.ContadorPorTipo(idcontadorVale, Me.frmAlventaTPV.idCfgCampo)
            numVale = ngFicha.Contador(idCfgContador, "AlVentaTPVVale")
            ' The new voucher is worth txtVale, not the change, unlike the dependent voucher.
            crearVale(numVale, idAlventaTPV, txtVale.Text)
            retorno = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CrearAlVentaTPV", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return retorno
    End Function
    ''' <summary>
    ''' Returns True only when a voucher was found and its amount discounted, either locally or in
    ''' another store. It returns False on any error, because retorno becomes True only after the
    ''' last step that can throw.
    ''' </summary>
    Private Function comprobarVale(ByVal pnumVale As String) As Boolean
        Dim retorno As Boolean
        Dim tabla As New DataTable

        Try
            ' An empty number is not looked up and gives False.
            If pnumVale = "" Then
                'No introduce un vale
                retorno = False
                Exit Try
            End If

            ' Always true here, because the empty case has already left the Try.
            If pnumVale <> "" Then
                cadenaSQL = " SELECT *  " & _
                 " FROM AlVentaTPVVale INNER JOIN   " & _
                 " AlVentaTPV ON AlVentaTPVVale.idAlVentaTPV = AlVentaTPV.idAlVentaTPV " & _
                 " WHERE (AlVentaTPVVale.NumOficial = '" & Replace(pnumVale, "'", "''") & "')"
                tabla = ngFicha.EjecutarSelect(cadenaSQL)
                ' Other stores are searched only when the voucher is missing from the local
                ' tables.
                If tabla.Rows.Count > 0 Then
                    'Se busca en Vale Devoluciones
                    'Si existe el vale

                    'No caduco el vale
                    If CType(tabla.Rows(0).Item("FechaCaduca"), Date) < Today Then
                        ' The checks run in this order: expiry, then already paid, then zero
                        ' balance, then whether the balance covers the amount.
                        MessageBox.Show("El vale existe pero ha caducado el día: " & "" & tabla.Rows(0).Item("FechaCaduca") & " ", "Gestión vale", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        retorno = False

                    Else
                        If CBool(tabla.Rows(0).Item("Cobrado")) = True Then
                            MessageBox.Show("El vale existe pero ya ha sido cobrado", "Gestión vale", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            retorno = False

                        Else
                            'Si no esta cobrado...
                            'Miramos el importe 
                            If CDbl(tabla.Rows(0).Item("ImportePendiente")) = 0 Then
                                'Importe a 0
                                MessageBox.Show("La cantidad del vale " & pnumVale & " es 0", "Gestión vale", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                retorno = False
                            Else
                                ' Compares the pending amount with the amount in txtDevolucion.
                                ' Pending 50 and 30 used discounts 30 and leaves 20. Pending 30
                                ' and 30 used also marks the sale paid. Pending 20 and 30 used is
                                ' rejected.
                                If CDbl(tabla.Rows(0).Item("ImportePendiente")) > CDbl(txtDevolucion.Text) Then
                                    'Descontamos la cantidad en el vale
                                    descontarVale(tabla.Rows(0).Item("idAlVentaTPVVale"), CDbl(txtDevolucion.Text) _
                                    , False, tabla.Rows(0).Item("idAlVentaTPV"))
                                    'Se cambia el importe pendiente
                                ElseIf CDbl(tabla.Rows(0).Item("ImportePendiente")) = CDbl(txtDevolucion.Text) Then
                                    descontarVale(tabla.Rows(0).Item("idAlVentaTPVVale"), CDbl(txtDevolucion.Text) _
                                    , True, tabla.Rows(0).Item("idAlVentaTPV"))
                                Else
                                    MessageBox.Show("La cantidad del vale: " & CDbl(tabla.Rows(0).Item("ImportePendiente")) & " es menor que el importe de la compra", "Gestión vale", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                    retorno = False
                                    Exit Try
                                End If

                                retorno = True
                            End If
                        End If
                    End If
                Else
                    'Si no existe el vale en la tabla AlventaVale buscar en la tablas remotas
                    If comprobarValeTiendas(pnumVale) = True Then
                        'Esta creado en otras tiendas peroDE MOMENTO sólo se puede usar en la tienda donde se creo
                        retorno = True
                    Else

                        retorno = False
                    End If

                End If


            End If


        Catch ex As Exception
            ' This also catches errors passed on from descontarVale and a non-numeric
            ' txtDevolucion.
            MessageBox.Show(ex.Message, "descontarVale", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return retorno
    End Function

    ''' <summary>
    ''' Marks the voucher's sale as paid or not, then lowers the voucher's pending amount. The
    ''' voucher id is kept for ImprimirVale. Errors go to the caller.
    ''' </summary>
    Private Sub descontarVale(ByVal pidAlVentaTPVVale As Integer, ByVal pCantidad As Double, ByVal pCobrado As Boolean, ByVal pidAlVentaTPV As Integer)
        Try
            'Descontar el vale
            cadenaSQL = " UPDATE ALVENTATPV SET  Cobrado=" & CInt(pCobrado) & " WHERE IDALVENTATPV=" & pidAlVentaTPV & " "
            'Descontar el importe del vale
            ngFicha.EjecutarSQL(cadenaSQL)
            ' The database subtracts from the stored balance, so the new amount is never computed
            ' on the client.
            cadenaSQL = " UPDATE ALVENTATPVVALE SET  ImportePendiente=ImportePendiente- " & ngFicha.FormatoSql(pCantidad) & "  WHERE idALVENTATPVVALE=" & pidAlVentaTPVVale & ""
            ngFicha.EjecutarSQL(cadenaSQL)
            ' ImprimirVale reads this id to choose which voucher to print.
            idAlventaTPVValeZ = pidAlVentaTPVVale
        Catch ex As Exception
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Runs the same two updates as descontarVale, but on the given store's connection. The amount
    ''' is still formatted by the local ngFicha.
    ''' </summary>
    Private Sub descontarValeRemoto(ByVal pidAlVentaTPVVale As Integer, ByVal pCantidad As Double, ByVal pCobrado As Boolean, ByVal pidAlVentaTPV As Integer, ByVal pngRemoto As Remoto)
        Try
            'Descontar el vale
            cadenaSQL = " UPDATE ALVENTATPV SET  Cobrado=" & CInt(pCobrado) & " WHERE IDALVENTATPV=" & pidAlVentaTPV & " "
            'Descontar el importe del vale
            pngRemoto.EjecutarSQL(cadenaSQL)
            cadenaSQL = " UPDATE ALVENTATPVVALE SET  ImportePendiente=ImportePendiente- " & ngFicha.FormatoSql(pCantidad) & "  WHERE idALVENTATPVVALE=" & pidAlVentaTPVVale & ""
            pngRemoto.EjecutarSQL(cadenaSQL)
            ' Keeps the remote voucher id, so a later ImprimirVale queries that id through the
            ' local ngFicha.
            idAlventaTPVValeZ = pidAlVentaTPVVale
        Catch ex As Exception
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Inserts the voucher with its expiry date, and when a till is open also writes a TPVDiario
    ''' entry and tags the AlVenta row. Errors are shown, not passed on.
    ''' </summary>
    Private Sub crearVale(ByVal pnumVale As String, ByVal pidAlventaTPV As Integer, _
                        ByVal pCantidad As Double, Optional ByVal Dependencia As Boolean = False)
        ' The id is assigned before the Try, so it is set even when nothing is inserted.
        ' ImprimirVale prints by this id.
        idAlventaTPVValeZ = ngFicha.CalcularIdMaximo("AlventaTPVVale")
        'Aqui hay que introducir un 1 en cobrado
        Dim tabla As New DataTable
        Try
            'buscar el dia de caducidad del vale
            cadenaSQL = "SELECT CaducidadVale FROM CFGTPV"
            'cogemos los datos de la forma de la tabla CfgTPV
            tabla = ngFicha.EjecutarSelect(cadenaSQL)
            ' Without a CfgTPV row, nothing is inserted.
            If tabla.Rows.Count > 0 Then
                Dim fechaCaduca As Date
                ' Expiry is today plus CaducidadVale days. For example, 30 gives a date 30 days
                ' from today.
                fechaCaduca = Today.AddDays(tabla.Rows(0).Item(0))
                Dim tabla_limpia As DataTable

                ' When customer name or ID is missing and a returned voucher number is present,
                ' the customer is copied from that voucher and the amount is txtCambio. Otherwise
                ' the amount is pCantidad.
                Dim cambio As Double
                'Si la venta no se realizo a un cliente con procedimiento de credito no puede ser importes 
                'negativos y por lo tanto no se puede crear un vale 
                'Si la venta es una devolucion , importe positivo por lo tanto puedo crear vale
                If cliente = "" Or dni = "" Then
                    'Minto probar con txtCambio
                    If txtNumVale.Text <> "" Then
                        tabla_limpia = ngFicha.EjecutarSelect("SELECT * FROM AlventaTPVVale WHERE NumOficial='" & Replace(txtNumVale.Text, "'", "''") & "'")
                        ' If the returned voucher is not found, the customer fields stay empty but
                        ' txtCambio is still used.
                        If tabla_limpia.Rows.Count > 0 Then
                            cliente = tabla_limpia.Rows(0).Item("cliente")
                            dni = tabla_limpia.Rows(0).Item("dni")
                        End If
                        cambio = CDbl(txtCambio.Text)
                    Else
                        cambio = pCantidad
                    End If
                Else
                    cambio = pCantidad
                End If
                'Aqui hay que añadir devolucion de efectivo a cantidad de caja
                'Aqui hay que introducir un 1 en cobrado
                cadenaSQL = "INSERT INTO AlventaTPVVale VALUES(  " & idAlventaTPVValeZ _
                & ", " & pidAlventaTPV _
                & ",  '" & pnumVale _
                & "',  '" & Today.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) _
                & "',  '" & fechaCaduca.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "',  " _
                & ngFicha.FormatoSql(cambio) & ",  " _
                & "" & ngFicha.FormatoSql(cambio) & ",  " _
                & "" & idCfgContador & ",  " _
                & "0,  '" & Replace(cliente, "'", "''") & "', '" & Replace(dni, "'", "''") & "')"
                ' The amount is written twice, as the initial value and as the pending balance.
                ' Customer name and ID have their apostrophes doubled.
                ngFicha.EjecutarSQL(cadenaSQL)

                Dim efect As Double ' efectivo de la devolucion
                Dim dif As Double 'diferencia entre efectivo txtEfectivo(Arg1) y el cambio, lo que se devuelve menos el vale deducido

                idAlventaTPVZ = pidAlventaTPV
                Dim tablaAperturaCierre As DataTable
                Dim dt As DataTable
                'Cargar caja
                Dim cantCaja As Double
                ' The newest TPVDiario row gives the next id (its id + 1) and the current till
                ' amount. An empty table starts at id 1 with a till amount of 0.
                dt = ngFicha.EjecutarSelect("SELECT * FROM TPVDiario ORDER BY idTPVDiario DESC")
                Dim idTPVDiario As Integer = 1
                If dt.Rows.Count > 0 Then
                    idTPVDiario = dt.Rows(0).Item("idTPVDiario") + 1
                    cantCaja = dt.Rows(0).Item("CantidadCaja")
                End If

                If IsDBNull(ngFicha.FormatoSql(txtEfectivo.Text)) Then efect = 0 Else efect = txtEfectivo.Text

                ' dif is 0 when txtVale and txtCambio hold the same text, for example "20" and
                ' "20". With a 50 voucher and 15 change it is 15.
                If IsDBNull(ngFicha.FormatoSql(txtCambio.Text)) Then
                    dif = 0
                Else
                    If txtVale.Text = txtCambio.Text Then
                        dif = 0
                    Else


                        dif = CDbl(txtCambio.Text)

                    End If
                End If

                ' Daily entries are written only while a till is open (ApeCie=1). Otherwise the
                ' voucher row stays without an entry.
                tablaAperturaCierre = ngFicha.EjecutarSelect("SELECT idTPVApeCie FROM TPVApeCie WHERE ApeCie=1")
                If tablaAperturaCierre.Rows.Count > 0 Then
                    Dim idtpvapecie As Integer = tablaAperturaCierre.Rows(0).Item("idTPVApeCie")

                    If IsDBNull(idAlventaTPVZ) Then idAlventaTPVZ = -1
                    If IsDBNull(idAlventaTPVValeZ) Then idAlventaTPVValeZ = -1
                    If idAV.ToString = "" Then idAV = -1
                    ' Both inserts use MOTIVO 'CREACION VALE DEVOLUCION' and ESTADOTURNO 1. Only
                    ' the VALE amount differs: dif here, txtCambio.Text for a dependent voucher.
                    If Not Dependencia Then
                        ngFicha.EjecutarSQL("INSERT INTO TPVDiario (IDTPVDIARIO, FECHA, HORA, IDVENDEDOR, CREDITO, CHEQUE, EFECTIVO, CAMBIO, TARJETA, VALE, VALEDEVOLUCION, MOTIVO, CANTIDADCAJA, IDALVENTA, ESTADOTURNO, idTPVApeCie, idAlventaTPV, idAlventaTPVVale) VALUES(" _
                                   & idTPVDiario & ", '" & Today.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', '" & Now.ToShortTimeString & "', " _
                                   & "" & CInt(txt_idVendedor.Text) & ", 0, 0, 0, 0, 0, " _
                                   & ngFicha.FormatoSql(CStr(dif)) & ", 0, " _
                                   & "'CREACION VALE DEVOLUCION', " _
                                   & ngFicha.FormatoSql(CStr(cantCaja)) & ", " _
                                   & idAV & ", 1, " & idtpvapecie & ", " & Me.idAlventaTPVZ & ", " & idAlventaTPVValeZ & ")")
                    Else
                        ngFicha.EjecutarSQL("INSERT INTO TPVDiario (IDTPVDIARIO, FECHA, HORA, IDVENDEDOR, CREDITO, CHEQUE, EFECTIVO, CAMBIO, TARJETA, VALE, VALEDEVOLUCION, MOTIVO, CANTIDADCAJA, IDALVENTA, ESTADOTURNO, idTPVApeCie, idAlventaTPV, idAlventaTPVVale) VALUES(" _
                                   & idTPVDiario & ", '" & Today.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', '" & Now.ToShortTimeString & "', " _
                                   & "" & CInt(txt_idVendedor.Text) & ", 0, 0, 0, 0, 0, " _
                                   & ngFicha.FormatoSql(txtCambio.Text) & ", 0, " _
                                   & "'CREACION VALE DEVOLUCION', " _
                                   & ngFicha.FormatoSql(CStr(cantCaja)) & ", " _
                                   & idAV & ", 1, " & idtpvapecie & ", " & Me.idAlventaTPVZ & ", " & idAlventaTPVValeZ & ")")
                    End If
                    ' Tags the delivery note passed to the constructor as a voucher refund.
                    ngFicha.EjecutarSQL("UPDATE AlVenta SET Observaciones='DEVOLUCIÓN VALE' WHERE idAlVenta=" & idAV)
                Else
                    MessageBox.Show("No se guardara ya que no hay una caja abierta.", "NO HAY UNA CAJA ABIERTA", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "crearVale", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Prints one copy of the ticket for the parent form's sale. formapago and FormaDevolucion, as
    ''' left by btnAceptar_Click, are passed to PTICKET_RPT.
    ''' </summary>
    Private Sub ImprimirTicket()
        Dim report As New PREFormTablaAdvGrid.frmReport("cob")
        Dim tablatemp As New DataTable
        Dim nombreReport As String
        Dim cadenaSQL As String
        Dim rutaReport As String


        Try
            ' A checked gift box swaps in the gift ticket layout.
            If ChkRegalo.Checked = False Then
                nombreReport = "Ticket_TPV.rpt"
            Else
                nombreReport = "Ticket_R_TPV.rpt"
            End If

            rutaReport = "\RECURSOS\RPT\"
            report.CrystalReportViewer1.Dock = DockStyle.Fill
            cadenaSQL = "Exec PTICKET_RPT '" & frmAlventaTPV.idAlventa & "', '" & formapago & "', '" & FormaDevolucion & "' "
            'Hacemos la llamada a la base de datos y cargamos la tabla de Ambito
            tablatemp = ngFicha.EjecutarSelect(cadenaSQL)
            ' rutaReport is fixed and starts with a single backslash, so the report is always
            ' loaded from under the application folder.
            If Strings.Left(rutaReport, 2) = "\\" Then
                report.reportDocument1.FileName = rutaReport & nombreReport
            Else
                report.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString & rutaReport & nombreReport
            End If

            report.reportDocument1.SetDataSource(tablatemp)
            report.CrystalReportViewer1.ReportSource = report.reportDocument1
            ' The viewer is hidden and the report form is never shown. The report goes straight to
            ' the printer.
            report.CrystalReportViewer1.Visible = False
            report.MdiParent = Me.MdiParent
            report.Dock = DockStyle.Fill
            ' Prints one uncollated copy, with the page range set to 0 to 1.
            report.reportDocument1.PrintToPrinter(1, False, 0, 1)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ImprimirTicket", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            ' The report and its form are released even when loading or printing fails.
            report.reportDocument1.Close()
            report.reportDocument1.Dispose()
            report.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Prints the voucher whose id is in idAlventaTPVValeZ, so crearVale or a discount must have
    ''' run first.
    ''' </summary>
    Private Sub ImprimirVale()
        Dim report As New PREFormTablaAdvGrid.frmReport("cob")
        Dim tablatemp As New DataTable
        Try
            Dim nombreReport As String = "Vale_TPV.rpt"
            Dim cadenaSQL As String
            Dim rutaReport As String = "\RECURSOS\RPT\"
            report.CrystalReportViewer1.Dock = DockStyle.Fill
            ' The id is passed as a quoted literal to PVALE_RPT.
            cadenaSQL = "Exec PVALE_RPT '" & idAlventaTPVValeZ & "' "
            'Hacemos la llamada a la base de datos y cargamos la tabla de Ambito
            tablatemp = ngFicha.EjecutarSelect(cadenaSQL)
            If Strings.Left(rutaReport, 2) = "\\" Then
                report.reportDocument1.FileName = rutaReport & nombreReport
            Else
                report.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString & rutaReport & nombreReport
            End If
            report.reportDocument1.SetDataSource(tablatemp)
            report.CrystalReportViewer1.ReportSource = report.reportDocument1
            report.MdiParent = Me.MdiParent
            report.Dock = DockStyle.Fill
            report.reportDocument1.PrintToPrinter(1, False, 0, 1)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ImprimirVale", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            report.reportDocument1.Close()
            report.reportDocument1.Dispose()
            report.Dispose()
        End Try
    End Sub


#End Region

End Class
