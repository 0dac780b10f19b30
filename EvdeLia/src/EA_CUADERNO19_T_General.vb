Imports NEGGeneral.General
Imports System.IO
Imports System.Drawing.Printing
Public Class EA_CUADERNO19_T_General
    Dim confirmacion As Boolean = False
    Dim imptot As Decimal
    Private negFicha As New NEGFichas.General
    Private Sub EA_CUADERNO19_T_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'ponemos el proceso a ejecutar en el combo
        CmBtnEjecutarProceso.Items.Add("Generar Cuaderno 19")
        ' aqui le meto el nombre, pues mas tarde el nombre del elemento del combo, me sirve para llamar a la funcion pertinente
        CmBtnEjecutarProceso.Items.Item(0).Name = "GenerarCuaderno19"
        cargarGrid()
    End Sub
    ''' <summary>
    ''' The selection is cleared first, so rows picked before a reload never reach the file.
    ''' </summary>
    Private Sub cargarGrid()
        Try
            'Cargamos los datos en el grid
            dtFilasSeleccionadas.Clear()
            Me.TDBGrid.ClearFields()
            ' On load, today's date is sent for both dates, with option 'ZZ'. The refresh button
            ' sends the picked dates with option 'FV'.
            Me.NombreProc = "PEA_" & Me.Name & " '" & Date.Today.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', '" & Date.Today.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "','ZZ'"
            RefrescarGrid()
            OcultarColumnasGrid()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Each named column must exist in the procedure's result, or the lookup throws inside the
    ''' caller's Try. Hidden columns are still read when the records are built.
    ''' </summary>
    Private Sub OcultarColumnasGrid()
        TDBGrid.Splits(0).DisplayColumns("Predeterminado").Visible = False
        TDBGrid.Splits(0).DisplayColumns("RazonSocial").Visible = False
        TDBGrid.Splits(0).DisplayColumns("CIF").Visible = False
        TDBGrid.Splits(0).DisplayColumns("Entidad_propia").Visible = False
        TDBGrid.Splits(0).DisplayColumns("Sucursal_Propia").Visible = False
        TDBGrid.Splits(0).DisplayColumns("DC_Propia").Visible = False
        TDBGrid.Splits(0).DisplayColumns("Cuenta_Propia").Visible = False
        TDBGrid.Splits(0).DisplayColumns("SufijoRemesas").Visible = False
        TDBGrid.Splits(0).DisplayColumns("idTipFormaPago").Visible = False
        TDBGrid.Splits(0).DisplayColumns("idFaVenta").Visible = False
        TDBGrid.Splits(0).DisplayColumns("NumOficial1").Visible = False
        TDBGrid.Splits(0).DisplayColumns("DesTipBanco").Visible = False
        TDBGrid.Splits(0).DisplayColumns("idTipSituacionCobro").Visible = False
    End Sub
    Public Overrides Sub EjecutarProceso(ByVal Caso As String)
        MyBase.EjecutarProceso(Caso)
        Try
            'comprobamos que se ha nandado que genere el cuadernillo 19 pinchando en refrescar
            Dim RegObligatorios, CabeceraOrdenante, CabeceraPresentador, InforCabecera, InforPie, TotalOrdena, TotalGene, Opcionales, InforLinea As String
            Dim cont As Integer
            ' confirmacion only becomes True in Btn_0_Click and is never reset. So the process
            ' needs Refrescar to have been pressed at least once, even if that refresh then
            ' failed.
            If confirmacion = True Then
                If dtFilasSeleccionadas.Rows.Count > 0 Then
                    ' imptot is reset once per run and then grows inside
                    ' CargarIndividualObligatorio. TotalOrdenante, TotalGeneral and InformePie
                    ' read it, so they must run after the loop.
                    imptot = 0
                    'si se ha seleccionado al menos una factura, se captura la Cabecera para los Presentadores del cuadernillo 19
                    CabeceraPresentador = CargarCabeceraPresentador(dtFilasSeleccionadas, cont)
                    'si se ha seleccionado al menos una factura, se captura la Cabecera para los Ordenantes del cuadernillo 19
                    CabeceraOrdenante = CargarCabeceraOrdenante(dtFilasSeleccionadas, cont)
                    ' Each run starts both files afresh, so they hold this batch alone. The write
                    ' order fixes the record order: 51, 53, then 56/80 and 56/86 per invoice, then
                    ' 58 and 59.
                    File.WriteAllText("C:\Cuaderno19.txt", "")
                    File.WriteAllText("C:\Cuaderno19Adjunto.txt", "")
                    EscribirEnFichero("C:\Cuaderno19.txt", CabeceraPresentador)
                    EscribirEnFichero("C:\Cuaderno19.txt", CabeceraOrdenante)
                    'introducimos los datos en el informe por el mismo motivo que en el cuaderno 19 escribimos (inserto) la cabecera y el pie del informe fuera del FOR
                    InforCabecera = InformeCabecera(dtFilasSeleccionadas, cont)
                    EscribirEnFichero("C:\Cuaderno19Adjunto.txt", InforCabecera)
                    'recorremos los datos de los resultados de la consulta
                    'El campo Numero Oficial de 26 del cuaderno19 es el campo Número OFICIAL de la tabla de facturas
                    Dim totFil As Integer = dtFilasSeleccionadas.Rows.Count
                    For cont = 0 To dtFilasSeleccionadas.Rows.Count - 1
                        'para imprimir los datos de registros obligatorios y opcionales, cargamos esa estructura en una cadena
                        'primero vamos con los datos de registro obligatorios
                        RegObligatorios = CargarIndividualObligatorio(dtFilasSeleccionadas, cont)
                        'En el caso de devolver cobros que sean devueltos por el banco (por impago, por falta de fondos, o por otra causa), hay  que actualizar
                        'en el módulo de financiero la situación del exportador, para dejarla como "Aceptada"
                        negFicha.EjecutarSelect("update GstCobro set idTipSituacionCobro=" & 1 & " where idFaVenta='" & Replace(dtFilasSeleccionadas.Rows(cont).Item("idFaVenta") & "", "'", "''") & "' and " & "FechaVencimiento='" & TxtEA_Cuaderno19_0.Value.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "'", tipoAcceso.Normal)
                        'ahora le toca el campo recorredor por el campo Optional de los registros tipo 56
                        Opcionales = CargarOpcional(dtFilasSeleccionadas, cont)
                        InforLinea = InformeLinea(dtFilasSeleccionadas, cont)
                        'Comprobamos como se escribe en el fichero
                        'cargamos los registros tipo 56 (Individuales obligatorios) después de la información del presentador y el ordenante
                        EscribirEnFichero("C:\Cuaderno19.txt", RegObligatorios)
                        'después de escribir los 56, le toca el campo recorredor por el campo Optional de los registros tipo 56
                        EscribirEnFichero("C:\Cuaderno19.txt", Opcionales)
                        'introducimos los datos en el informe por el mismo motivo que en el cuaderno 19
                        EscribirEnFichero("C:\Cuaderno19Adjunto.txt", InforLinea)
                    Next
                    ' En el caso del Registro 58 que equivale al total de los Ordenantes lo incorporaremos para que entren los datos
                    TotalOrdena = TotalOrdenante(dtFilasSeleccionadas, cont, totFil)
                    TotalGene = TotalGeneral(dtFilasSeleccionadas, cont, totFil)
                    'introducimos los datos en el informe por el mismo motivo que en el cuaderno 19 escribimos (inserto) la cabecera y el pie del informe fuera del FOR
                    InforPie = InformePie()
                    'Comprobamos como se escribe en el fichero
                    EscribirEnFichero("C:\Cuaderno19.txt", TotalOrdena)
                    'a continuación el registro tipo 59
                    EscribirEnFichero("C:\Cuaderno19.txt", TotalGene)
                    'introducimos los datos en el informe por el mismo motivo que en el cuaderno 19
                    EscribirEnFichero("C:\Cuaderno19Adjunto.txt", InforPie)
                    MsgBox("El cuadernillo 19 ha sido generado con éxito", MsgBoxStyle.Information, "Informacion Cuadernillo 19")
                Else
                    MsgBox("Para poder enviar el cuadernillo 19 ha de seleccionar alguna factura.", MsgBoxStyle.Information, "Información de uso")
                End If
            Else
                MsgBox("La informacion que ve, son todas sus facturas remesables." & vbNewLine & "Para poder enviarlo al cuadernillo 19 ha de seleccionar" & vbNewLine _
                       & "las fechas de emision y de vencimiento y hacer click en" & vbNewLine _
                       & "el botón refrescar. Despues ejecutelo.", MsgBoxStyle.Information, "Información de uso")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EjecutarProceso", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
    ''' <summary>
    ''' With no As clause, the function and strRetorno are Object. If an exception occurs, such as a
    ''' null field the record needs, the message is shown and the error goes on to EjecutarProceso,
    ''' which stops the run before the success message. CargarCabeceraOrdenante,
    ''' CargarIndividualObligatorio, CargarOpcional, InformeCabecera and InformeLinea do the same.
    ''' TotalOrdenante and TotalGeneral read only fields that the headers have read already.
    ''' </summary>
    Private Function CargarCabeceraPresentador(ByVal dt As DataTable, ByVal nFila As Integer)
        'declaramos el tipo que tomará, y su variable de retorno
        Dim estructura As New EstructuraCuadernillo19.tpCabeceraPresentador, strRetorno
        'entramos en la función TryCatch
        Try
            'inicializamos la cadena de retorno
            strRetorno = ""
            With estructura
                'inicalizamos el registro Informativo
                .CODREG.Value = "51"
                .CODDATO.Value = "80"
                .NIF.Value = dt.Rows(nFila).Item("CIF")
                .SUFIJO.Value = dt.Rows(nFila).Item("SufijoRemesas")
                ' ddMMyy gives six digits: day, month and two-digit year.
                .FEMISION.Value = Format(TxtEA_Cuaderno19_0.Value, "ddMMyy")
                .LIBRE1.Value = ""
                ' Concatenating String.Empty turns a DBNull company name into an empty string
                ' instead of failing the assignment.
                .RAZONSOCIAL.Value = dt.Rows(nFila).Item("RazonSocial") & String.Empty
                .LIBRE2.Value = ""
                .NBANCO.Value = dt.Rows(nFila).Item("Entidad_Propia")
                .SUCURSAL.Value = dt.Rows(nFila).Item("Sucursal_Propia")
                .LIBRE3.Value = ""
                .LIBRE4.Value = ""
                .LIBRE5.Value = ""
                ' The order of concatenation is the field order of the line. Moving a term shifts
                ' every later field.
                strRetorno = .CODREG.Value & .CODDATO.Value & .NIF.Value & .SUFIJO.Value & .FEMISION.Value & .LIBRE1.Value & .RAZONSOCIAL.Value & .LIBRE2.Value & .NBANCO.Value & .SUCURSAL.Value & .LIBRE3.Value & .LIBRE4.Value & .LIBRE5.Value
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarCabeceraPresentador", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Throw
        End Try
        'retornamos el valor de la cadena
        Return strRetorno
    End Function
    Private Function CargarCabeceraOrdenante(ByVal dt As DataTable, ByVal nFila As Integer)
        'declaramos el tipo que tomará
        Dim estructura As New EstructuraCuadernillo19.tpCabeceraOrdenante, strRetorno
        Try
            strRetorno = ""
            With estructura
                'inicalizamos el registro de cabecera del ordenante
                .CODREG.Value = "53"
                .CODDATO.Value = "80"
                .NIF.Value = dt.Rows(nFila).Item("CIF")
                .SUFIJO.Value = dt.Rows(nFila).Item("SufijoRemesas")
                .FEMISION.Value = Format(TxtEA_Cuaderno19_0.Value, "ddMMyy")
                ' The charge date comes from the second picker. The issue date always comes from
                ' the first one.
                .FCARGO.Value = Format(TxtEA_Cuaderno19_1.Value, "ddMMyy")
                .RAZONSOCIAL.Value = dt.Rows(nFila).Item("RazonSocial") & String.Empty
                .NBANCO.Value = dt.Rows(nFila).Item("Entidad_Propia")
                .SUCURSAL.Value = dt.Rows(nFila).Item("Sucursal_Propia")
                .DC.Value = dt.Rows(nFila).Item("DC_Propia")
                .NCUENTA.Value = dt.Rows(nFila).Item("Cuenta_Propia")
                .LIBRE1.Value = ""
                .PROCEDIMIENTO.Value = "01"
                .LIBRE2.Value = ""
                .LIBRE3.Value = ""
                .LIBRE4.Value = ""
                strRetorno = .CODREG.Value & .CODDATO.Value & .NIF.Value & .SUFIJO.Value & .FEMISION.Value & .FCARGO.Value & .RAZONSOCIAL.Value & .NBANCO.Value & .SUCURSAL.Value & .DC.Value & .NCUENTA.Value & .LIBRE1.Value & .PROCEDIMIENTO.Value & .LIBRE2.Value & .LIBRE3.Value & .LIBRE4.Value
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarCabeceraOrdenante", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Throw
        End Try
        Return strRetorno
    End Function
    Private Function CargarIndividualObligatorio(ByVal dt As DataTable, ByVal nFila As Integer)
        'declaramos el tipo que tomará
        Dim estructura As New EstructuraCuadernillo19.tpIndividualObliatorio, strRetorno
        Try
            strRetorno = ""
            With estructura
                'inicalizamos el registro individual obligatorio
                .CODREG.Value = "56"
                .CODDATO.Value = "80"
                .NIF.Value = dt.Rows(nFila).Item("CIF")
                .SUFIJO.Value = dt.Rows(nFila).Item("SufijoRemesas")
                .CODREF.Value = dt.Rows(nFila).Item("idCliente")
                .RAZONSOCIAL_CLI.Value = dt.Rows(nFila).Item("RS_Cliente")
                .NBANCO_CLI.Value = dt.Rows(nFila).Item("Entidad_Cliente")
                .SUCURSAL_CLI.Value = dt.Rows(nFila).Item("Sucursal_Cliente")
                .DC_CLI.Value = dt.Rows(nFila).Item("DC_Cliente")
                .NCUENTA_CLI.Value = dt.Rows(nFila).Item("Cuenta_Cliente")
                .IMPORTE.Value = dt.Rows(nFila).Item("total")
                'Inicalizamos el valor de los importes para el registro TOTALORDENANTE.Value
                imptot = imptot + .IMPORTE.Value
                .LIBRE1.Value = ""
                ' NumOficial is read from the row, so the procedure's result must include that
                ' column.
                .CAMPOCONCEPTO.Value = "Factura: " & dt.Rows(nFila).Item("NumOficial")
                .LIBRE2.Value = ""
                strRetorno = .CODREG.Value & .CODDATO.Value & .NIF.Value & .SUFIJO.Value & .CODREF.Value & .RAZONSOCIAL_CLI.Value & .NBANCO_CLI.Value & .SUCURSAL_CLI.Value & .DC_CLI.Value & .NCUENTA_CLI.Value & .IMPORTE.Value & .LIBRE1.Value & .CAMPOCONCEPTO.Value & .LIBRE2.Value
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarIndividualObligatorio", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Throw
        End Try
        Return strRetorno
    End Function
    Private Function CargarOpcional(ByVal dt As DataTable, ByVal nFila As Integer)
        'declaramos el tipo que tomará
        Dim estructura As New EstructuraCuadernillo19.tpOpcional, strRetorno
        Try
            strRetorno = ""
            With estructura
                'inicalizamos el registro opcional del domicilio del cliente
                .CODREG.Value = "56"
                .CODDATO.Value = "86"
                .NIF.Value = dt.Rows(nFila).Item("CIF")
                .SUFIJO.Value = dt.Rows(nFila).Item("SufijoRemesas")
                .CODREF.Value = dt.Rows(nFila).Item("idCliente")
                .RAZONSOCIAL_CLI.Value = dt.Rows(nFila).Item("RS_Cliente")
                ' A customer with no default billing address gets a blank one.
                .DIRECCION.Value = dt.Rows(nFila).Item("Direccion") & String.Empty
                .CIUDAD.Value = dt.Rows(nFila).Item("Poblacion") & String.Empty
                .CP.Value = dt.Rows(nFila).Item("CP") & String.Empty
                .Libre.Value = ""
                strRetorno = .CODREG.Value & .CODDATO.Value & .NIF.Value & .SUFIJO.Value & .CODREF.Value & .RAZONSOCIAL_CLI.Value & .DIRECCION.Value & .CIUDAD.Value & .CP.Value & .Libre.Value
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarOpcional", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Throw
        End Try
        Return strRetorno
    End Function
    Private Function TotalOrdenante(ByVal dt As DataTable, ByVal nFila As Integer, ByVal totFil As Integer)
        'nueva estructura para el total de ordenantes
        Dim estructura As New EstructuraCuadernillo19.tpTotalOrdenante, strRetorno As Object, totReg As Integer
        Try
            strRetorno = ""
            ' Each selected invoice writes two lines, the 56/80 and the 56/86. The ordenante's own
            ' 53 header and 58 total add two more. With 3 invoices this gives 3*2+2 = 8.
            totReg = (totFil * 2) + 2
            With estructura
                .CODREG.Value = "58"
                .CODDATO.Value = "80"
                ' This is only called after the loop, where nFila equals Rows.Count. So nFila - 1
                ' is the last selected row, and at least one row must exist.
                .NIF.Value = dt.Rows(nFila - 1).Item("CIF")
                .SUFIJO.Value = dt.Rows(nFila - 1).Item("SufijoRemesas")
                .LIBRE1.Value = ""
                .LIBRE2.Value = ""
                .LIBRE3.Value = ""
                .SUMIMP.Value = imptot
                .LIBRE4.Value = ""
                ' Only the 56/80 line of each invoice is a direct debit, so 3 invoices give 3.
                .NDOMICILIACIONES.Value = totFil
                .NREGISTROS.Value = totReg
                .LIBRE5.Value = ""
                .LIBRE6.Value = ""
                strRetorno = .CODREG.Value & .CODDATO.Value & .NIF.Value & .SUFIJO.Value & .LIBRE1.Value & .LIBRE2.Value & .LIBRE3.Value & .SUMIMP.Value & .LIBRE4.Value & .NDOMICILIACIONES.Value & .NREGISTROS.Value & .LIBRE5.Value & .LIBRE6.Value
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TotalOrdenante", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return strRetorno
    End Function
    Private Function TotalGeneral(ByVal dt As DataTable, ByVal nFila As Integer, ByVal totFil As Integer)
        'nueva estructura para el total general
        Dim estructura2 As New EstructuraCuadernillo19.tpTotalGeneral, strRetorno As Object, totReg As Integer
        Try
            strRetorno = ""
            ' This counts the same lines as the 58 total, plus the 51 header and this 59 line.
            ' With 3 invoices it gives 3*2+4 = 10. Keep it in step with the count in
            ' TotalOrdenante.
            totReg = (totFil * 2) + 4
            With estructura2
                .CODREG.Value = "59"
                .CODDATO.Value = "80"
                .NIF.Value = dt.Rows(nFila - 1).Item("CIF")
                .SUFIJO.Value = dt.Rows(nFila - 1).Item("SufijoRemesas")
                .LIBRE1.Value = ""
                .LIBRE2.Value = ""
                ' Each file holds a single ordenante, matching the single 53 and 58 lines written.
                .NORDENANTES.Value = "1"
                .LIBRE3.Value = ""
                .SUMIMP.Value = imptot
                .LIBRE4.Value = ""
                .NDOMICILIACIONES.Value = totFil
                .NREGISTROS.Value = totReg
                .LIBRE5.Value = ""
                .LIBRE6.Value = ""
                strRetorno = .CODREG.Value & .CODDATO.Value & .NIF.Value & .SUFIJO.Value & .LIBRE1.Value & .LIBRE2.Value _
                            & .NORDENANTES.Value & .LIBRE3.Value & .SUMIMP.Value & .LIBRE4.Value & .NDOMICILIACIONES.Value & .NREGISTROS.Value & .LIBRE5.Value & .LIBRE6.Value
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TotalGeneral", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return strRetorno
    End Function
    Private Function InformeCabecera(ByVal dt As DataTable, ByVal nfila As Integer)
        'nueva estructura para informar sobre el aporte de facturas
        Dim informe As New EstructuraCuadernillo19.tpInforme, strRetorno
        Try
            'inicalizamos el retorno
            strRetorno = ""
            With informe
                .TITULO.Value = "REMESA BANCARIA RECIBOS CLIENTES"
                .RAZONSOCIAL.Value = dt.Rows(nfila).Item("RazonSocial")
                .DESCBANCO.Value = "Banco: " & dt.Rows(nfila).Item("DesTipBanco")
                .NBANCO.Value = "Nº de Cuenta Cobrador: " & dt.Rows(nfila).Item("Entidad_Propia")
                .SUCURSAL.Value = dt.Rows(nfila).Item("Sucursal_Propia")
                .DC.Value = dt.Rows(nfila).Item("DC_Propia")
                .NCUENTA.Value = dt.Rows(nfila).Item("Cuenta_Propia") & " "
                .FEMISION.Value = "Fecha Emision: " & Format(TxtEA_Cuaderno19_0.Value, "ddMMyy")
                .FCARGO.Value = "Fecha Vencimiento: " & Format(TxtEA_Cuaderno19_1.Value, "ddMMyy")
                .TXT1.Value = "Cod. cliente"
                .TXT2.Value = "Razón social"
                .TXT3.Value = "Nº Cuenta"
                .TXT4.Value = "Importe"
                .TXT5.Value = "------------ "
                .TXT6.Value = "---------------------------------------- "
                .TXT7.Value = "-------------------- "
                .TXT8.Value = "-----------"
                ' The report header is six lines joined with vbNewLine. The dashed pieces line up
                ' under the four column titles.
                strRetorno = .TITULO.Value & vbNewLine & .RAZONSOCIAL.Value & vbNewLine & .DESCBANCO.Value & vbNewLine & .NBANCO.Value & .SUCURSAL.Value & .DC.Value & .NCUENTA.Value & vbNewLine & .FEMISION.Value & .FCARGO.Value & vbNewLine & .TXT1.Value & .TXT2.Value & .TXT3.Value & .TXT4.Value & vbNewLine & .TXT5.Value & .TXT6.Value & .TXT7.Value & .TXT8.Value
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "InformeCabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Throw
        End Try
        Return strRetorno
    End Function
    Private Function InformeLinea(ByVal dt As DataTable, ByVal nfila As Integer)
        'nueva estructura para informar sobre el aporte de facturas
        Dim informe As New EstructuraCuadernillo19.tpInforme, strRetorno
        Try
            strRetorno = ""
            With informe
                ' The trailing spaces separate the report columns. The bank, branch, check digits
                ' and account are joined with no separator.
                .CODREF.Value = dt.Rows(nfila).Item("idCliente") & " "
                .RAZONSOCIAL_CLI.Value = dt.Rows(nfila).Item("RS_Cliente") & " "
                .NBANCO_CLI.Value = dt.Rows(nfila).Item("Entidad_Cliente")
                .SUCURSAL_CLI.Value = dt.Rows(nfila).Item("Sucursal_Cliente")
                .DC_CLI.Value = dt.Rows(nfila).Item("DC_Cliente")
                .NCUENTA_CLI.Value = dt.Rows(nfila).Item("Cuenta_Cliente") & " "
                .IMPORTE.Value = dt.Rows(nfila).Item("total")
                strRetorno = .CODREF.Value & .RAZONSOCIAL_CLI.Value & .NBANCO_CLI.Value & .SUCURSAL_CLI.Value & .DC_CLI.Value & .NCUENTA_CLI.Value & .IMPORTE.Value
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "InformeLinea", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Throw
        End Try
        Return strRetorno
    End Function
    Private Function InformePie()
        'nueva estructura para informar sobre el aporte de facturas
        Dim informe As New EstructuraCuadernillo19.tpInforme, strRetorno
        Try
            strRetorno = ""
            With informe
                ' imptot is formatted with the current culture's decimal separator.
                .TOTAL.Value = "TOTAL: " & imptot
                strRetorno = .TOTAL.Value
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "InformePie", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return strRetorno
    End Function
    ''' <summary>
    ''' Every call opens the file, appends one line and closes it again. A failure, such as a file
    ''' that cannot be opened, reaches the caller's Catch, which stops the run before the success
    ''' message.
    ''' </summary>
    Private Sub EscribirEnFichero(ByVal strPath As String, ByVal strContenido As String)
        'abrimos variable local
        Dim escribir = New StreamWriter(strPath, True)
        'enviamos al fichero el contenido a escribir
        escribir.WriteLine(strContenido)
        'cerramos el fichero
        escribir.Close()
    End Sub
    Private Sub Btn_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_0.Click
        Try
            ' mandamos los parametros a la funcion de refrescar grid y cargamos los valores del grid
            Dim FechaFac As Date = TxtEA_Cuaderno19_0.Value
            Dim FechaVen As Date = TxtEA_Cuaderno19_1.Value
            ' The flag is set before the refresh, so it stays True even if loading the grid fails.
            confirmacion = True
            RefrescarGridBoton(FechaFac, FechaVen, "FV")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Btn_0_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub RefrescarGridBoton(ByVal FechaFactura As Date, ByVal FechaVencimiento As Date, ByVal OpcionConsulta As String)
        Try
            'Cargamos los datos en el grid
            dtFilasSeleccionadas.Columns.Clear()
            Me.TDBGrid.ClearFields()
            ' The dates go alone as yyyyMMdd, which no culture or server date order misreads.
            Me.NombreProc = "PEA_" & Me.Name & " '" & FechaFactura.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', '" & FechaVencimiento.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "','" & OpcionConsulta & "'"
            RefrescarGrid()
            OcultarColumnasGrid()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RefrescarGridBoton", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
End Class
