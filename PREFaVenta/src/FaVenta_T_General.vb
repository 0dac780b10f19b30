' Manages a grid of sales invoices (FaVenta) through two context menus, one for printing and one
' for extra utilities. Printing looks up the clicked report in CFGINFORME and runs the configured
' stored procedure over the selected invoice ids. It also rebuilds TMPImpVencimiento with each
' selected invoice's due dates to feed a subreport, then either previews or prints the Crystal
' report. The utilities menu can start an email for the focused invoice or copy it: CopiarCabecera
' writes the new header and sets idFaVentaCopia and idClienteCopia. Only when idClienteCopia is
' not -1 do the line, annex and transport copies run under idFaVentaCopia, followed by a grid
' refresh. Most helper functions catch their own exceptions, show a message box and then return
' Nothing instead of throwing to the caller.
Imports NEGGeneral.General
Imports PREFormTablaTipo.PREFormTablaTipo
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports NEGFichas.General
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports NEGGeneralAdvGrid.General
Imports PREHerramientaBuscar.PREHerramientaBuscar
Imports PREHerramientaBuscarAG.frmBuscar
Imports PREAsignacionProyectos.PREAsignacionProyectos
Imports PREEnviarEmail.PREEnviarEmail

Public Class FaVenta_T_General
    Inherits PREFormTablaAdvGrid.frmTabla

    Private NEGGeneral As New NEGGeneral.General
    Private negocioFichas As New NEGFichas.General
    ''' <summary>
    ''' Customer of the focused row, written by comprobarIdiomaDoc and read by numerodecopias, so
    ''' numerodecopias only sees a customer once comprobarIdiomaDoc has run.
    ''' </summary>
    Private idCliente As String
    ''' <summary>
    ''' Customer of the copy, set by CopiarCabecera; -1 means the user cancelled the customer choice
    ''' or the header was not written, and nothing else may be copied.
    ''' </summary>
    Private idClienteCopia As Integer
    ''' <summary>
    ''' Id of the header written by the last copy, taken from CalcularIdMaximo in CopiarCabecera.
    ''' CopiarLineas, CopiarAnexo and CopiarTransporte use it as the parent id, so they must run
    ''' after CopiarCabecera.
    ''' </summary>
    Private idFaVentaCopia As Integer
    ''' <summary>
    ''' Row index used by CopiarAnexo and CopiarTransporte. Nothing in this class assigns it, so it
    ''' keeps its default of 0. The loops in other methods declare their own local i, which hides
    ''' this field.
    ''' </summary>
    Private i As Integer

    Public Sub New()
        Try
            InitializeComponent()
            ' Set after InitializeComponent so the base form already has its controls when it
            ' reads the form type.
            Me.tipoFormulario = "financiero"
        Catch ex As Exception
            ' A failure during construction is only reported; the form is still created.
            MessageBox.Show(ex.Message, "CONSTRUCTOR", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Sub CmBtnImprimir_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CmBtnImprimir.ItemClicked
        ' The report form is created up front. It is disposed at the end unless it was shown as a
        ' preview.
        Dim frmRep As New PREFormTablaAdvGrid.frmReport("cob")
        Dim dt As New DataTable 'Tendra los datos que devuelve la ruta del informe a cargar
        Dim objetoNegocio As New NEGFichas.Financiero

        Dim NegFinanciero As New NEGPrilaLin.Cobros
        Dim DtFechasVencimiento As New DataTable

        ' The item name is also the report file name that gets appended to the path from Tag.
        Dim nameButton As String = e.ClickedItem.Name 'Coge el nombre del botón de la opción seleccionada y decide la acción a realizar
        Dim textoButton As String = e.ClickedItem.Text ' Coge el texto del botón de la opción seleccionada para buscar por el nombre externo del informe

        ' Tag holds the folder of the report. It is either a network path starting with "\\" or a
        ' path relative to the executable folder.
        Dim rutaInformeAntigua = e.ClickedItem.Tag.ToString() 'Ruta del informe antiguo

        frmRep.CrystalReportViewer1.Dock = DockStyle.Fill

        ' Finds the report setup by the menu text shown to the user, with single quotes doubled so
        ' the literal stays intact. The idCfgCampo filter limits it to this form's configuration;
        ' the first matching row drives all later steps.
        dt = negocioFichas.EjecutarSelect("SELECT * FROM CFGINFORME WHERE NombreExterno='" & Replace(textoButton, "'", "''") & "' AND idCfgcampo=" & idCfgCampo, tipoAcceso.SELECT1)

        Dim ValidSQL As String

        If dt.Rows.Count > 0 Then 'Si existe alguna fila para el informe...
            ' Only type "2" has a behaviour; type "1" and any other value do nothing, and the form
            ' is then disposed.
            Select Case dt.Rows(0)("idCfgTipInforme").ToString()
                Case "1"

                Case "2"
                    Dim valest As String
                    valest = e.ClickedItem.Name.ToUpper()

                    Dim vista As Boolean 'Boolean que define si se visualiza antes de sacar por la impresora
                    ' VistaPrevia 0 sends the report straight to the printer, while any other
                    ' value opens a preview window.
                    If CInt(dt.Rows(0)("VistaPrevia")) = 0 Then 'Valor de cfgcampo que define si se visualiza o no
                        vista = 0
                    Else
                        vista = 1
                    End If
                    Dim id As String 'Id de la/s linea/s seleccionada/s
                    ' Comma-separated ids of the selected rows, for example "12 ,15 " for two
                    ' selected invoices 12 and 15.
                    id = DevolverFilasSeleccionadas("id" & NEGGeneral.DameNombres(NombreForm, tipNombre.Tabla)) 'Recoge los ids de las líneas seleccionadas
                    ' Builds "EXEC <SQLValido> 'ids', 'due dates', 'observations'". The due dates
                    ' and observations come only from the focused invoice returned by
                    ' DevolveridTablaSeleccionada, even when several rows are selected. Both texts
                    ' have quotes doubled so they fit inside the string literals.
                    ValidSQL = " EXEC " & dt.Rows(0)("SQLValido").ToString() & " '" & id & "',  '" & Replace(NegFinanciero.FechasVencimientoCobros(DevolveridTablaSeleccionada(), "IMPRESION"), "'", "''") & "',  '" & Replace(objetoNegocio.ObservacionesAlbaran(DevolveridTablaSeleccionada(), "AlVentaAnexo", "AlVentaLin", "FaVentaAnexo", "FaVentaLin"), "'", "''") & "' "

                    Try

                        DtFechasVencimiento = negocioFichas.EjecutarSelect(ValidSQL, tipoAcceso.SELECT1)
                        ' A network path is used as is. Anything else is appended to the
                        ' executable folder, so a Tag of "\Informes\" with item "X.rpt" gives
                        ' DirectoryPath & "\Informes\X.rpt".
                        If Strings.Left(rutaInformeAntigua, 2) = "\\" Then 'Si la ruta de la dirección del informe esta conectada a una carpeta de red
                            frmRep.reportDocument1.FileName = rutaInformeAntigua & nameButton
                        Else 'Si esta accediento con dirección relativa (De momento es más rápida), en ese caso la dirección de todos los informes debe estar a partir de la ruta del ejecutable
                            frmRep.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString & rutaInformeAntigua & nameButton 'Obtengo la ruta y el informe completo para introducirselo al ReportDocument
                        End If
                        ' The main data table must be bound before the subreport gets its own
                        ' source.
                        frmRep.reportDocument1.SetDataSource(DtFechasVencimiento)

                        'Subinformes
                        'Una vez obtenido el dataset principal a partir del informe se añaden los dataset de los subinformes.

                        Call crearTMPImpVencimiento()

                        ValidSQL = "SELECT * FROM TMPImpVencimiento "

                        DtFechasVencimiento = negocioFichas.EjecutarSelect(ValidSQL, tipoAcceso.SELECT1)

                        ' The report file must contain a subreport named exactly
                        ' "TMPImpVencimiento.rpt", or this lookup throws and the catch below
                        ' reports it.
                        frmRep.reportDocument1.Subreports.Item("TMPImpVencimiento.rpt").SetDataSource(DtFechasVencimiento)

                        frmRep.CrystalReportViewer1.ReportSource = frmRep.reportDocument1
                        ' vista is a Boolean holding 0 or 1, so this branch runs for any
                        ' VistaPrevia other than 0.
                        If vista Then
                            frmRep.CrystalReportViewer1.Visible = True
                            ' The preview opens as a child of the same MDI parent as this grid.
                            frmRep.MdiParent = MdiParent
                            frmRep.Dock = DockStyle.Fill
                            frmRep.Show()
                        Else
                            frmRep.CrystalReportViewer1.Visible = False
                            Dim Copias As Integer
                            ' A null ncopias prints a single copy; otherwise the configured count
                            ' is used.
                            If IsDBNull(dt.Rows(0)("ncopias")) Then
                                Copias = 1
                            Else
                                Copias = dt.Rows(0)("ncopias")
                            End If
                            ' Prints every page (0, 0) uncollated to the report's default printer.
                            frmRep.reportDocument1.PrintToPrinter(Copias, False, 0, 0)

                        End If
                    Catch ex As Exception
                        MessageBox.Show(ex.Message, "Imprimir informe", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                    End Try

            End Select
        End If
        ' Releases the report form when it was printed directly or never reached the preview.
        If Not frmRep.Visible Then frmRep.Dispose()
    End Sub
    ''' <summary>
    ''' Rebuilds TMPImpVencimiento: the table is dropped and created again on the first selected
    ''' row, then one row is inserted per selected invoice. With no valid selected row nothing runs,
    ''' and the table keeps whatever an earlier print left in it.
    ''' </summary>
    Private Sub crearTMPImpVencimiento()

        Dim Dt As New DataTable
        Dim NegFinanciero As New NEGPrilaLin.Cobros

        Dim idFaVenta As Integer
        Dim Fvencimientos As String

        ' One-column table of the selected invoice ids; blank ids are already left out.
        Dt = DevolverfilasSeleccionadasDT("id" & Me.NEGGeneral.DameNombres(NombreForm, tipNombre.Tabla))

        If Dt.Rows.Count > 0 Then 'Si hay alguna fila extraer los datos para el informe, en caso contrario no hay nada que imprimir.

            For fila As Integer = 0 To Dt.Rows.Count - 1

                If fila = 0 Then
                    Dim DtLimpiarTablaTmp As New DataTable

                    ' Checks SysObjects for the table name so DROP TABLE only runs when the table
                    ' exists.
                    DtLimpiarTablaTmp = negocioFichas.EjecutarSelect("SELECT * FROM SysObjects WHERE name='TMPImpVencimiento'", tipoAcceso.SELECT1)
                    If DtLimpiarTablaTmp.Rows.Count > 0 Then 'Si esta creada la borro. Para siempre dejar un solo dataset cargado.
                        negocioFichas.EjecutarSQL("DROP TABLE TMPImpVencimiento", tipoAcceso.SELECT1)
                    End If

                    ' Columns are the invoice id and up to 200 characters of due-date text,
                    ' matching what the insert below writes.
                    negocioFichas.EjecutarSQL("CREATE TABLE [dbo].[TMPImpVencimiento] ([idFaVenta] [int] NOT NULL , [FVencimiento] [nvarchar] (200) NULL ) ON [PRIMARY]", tipoAcceso.SELECT1)

                End If

                ' Column 0 of the helper table is the only column, "idFaVenta".
                idFaVenta = CType(Dt.Rows(fila)(0), Integer)
                ' The same due-date text the main report receives, but computed per selected
                ' invoice instead of only for the focused one.
                Fvencimientos = NegFinanciero.FechasVencimientoCobros(idFaVenta, "IMPRESION")

                'Insertando los datos
                negocioFichas.EjecutarSQL("INSERT INTO TMPImpVencimiento VALUES(" & idFaVenta & ", '" & Replace(Fvencimientos, "'", "''") & "')", tipoAcceso.SELECT1)

            Next

        End If
    End Sub
    ''' <summary>
    ''' Reads the given column from every selected grid row and skips blank values. Each id is
    ''' followed by " ,", and the last comma is then cut, so ids 12 and 15 give "12 ,15 ". With no
    ''' usable row the string is empty, Substring gets length -1 and throws; the catch shows the
    ''' message and the function returns Nothing.
    ''' </summary>
    Private Function DevolverFilasSeleccionadas(ByVal NombreCampoIN As String) As String 'Función que devuelve un strnig con los ids de las filas seleccionadas separadas por ,
        Try
            Dim FilasSelec As Integer() 'Array de enteros(int) Para meter el/los numeros de fila seleccionados por el usuario en el grid
            Dim i As Integer 'Contador para recorrer el array FilasSelec
            Dim Cadena As String = "" 'String campos separados por comas.
            FilasSelec = GV.GetSelectedRows() 'Saca los numeros de filas seleccinadas y los mete en el array, (Solo saca los de la pagina donde este el foco)

            For i = 0 To FilasSelec.Length - 1 'Recorre la matriz fila a fila
                If GV.GetRowCellValue(FilasSelec(i), NombreCampoIN).ToString = "" Then 'Si por algún casual hay alguna linea sin admitir
                Else
                    ' The cell value is concatenated as text; the space before each comma stays in
                    ' the result.
                    Cadena = Cadena & GV.GetRowCellValue(FilasSelec(i), NombreCampoIN) & " ,"
                End If
            Next
            Cadena = Cadena.Substring(0, Cadena.Length - 1) 'Quita la ultima coma del string

            Return Cadena
        Catch ex As Exception
            MessageBox.Show(ex.Message, "DevolverFilasSeleccionadas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function
    ''' <summary>
    ''' Returns the selected ids as rows of a one-column DataTable named "idFaVenta", whatever field
    ''' name is passed in. Blank cells are skipped, and an empty selection returns an empty table.
    ''' </summary>
    Private Function DevolverfilasSeleccionadasDT(ByVal NombreCampoIn As String) As DataTable
        Try
            Dim Dt As New DataTable 'Nueva tabla auxiliar con los datos a devolver
            Dim FilasSelec As Integer() 'Array de enteros(int) Para meter el/los numeros de fila seleccionados por el usuario en el grid
            Dim i As Integer 'Contador para recorrer el array FilasSelec
            FilasSelec = GV.GetSelectedRows() 'Saca los numeros de filas seleccinadas y los mete en el array, (Solo saca los de la pagina donde este el foco)
            ' The column name is fixed; crearTMPImpVencimiento reads it by position 0.
            Dt.Columns.Add("idFaVenta")

            Dim contador As Integer = 0 'Para recorrer las columnas de datacolumns del dataset actual

            For i = 0 To FilasSelec.Length - 1 'Recorre la matriz fila a fila
                If GV.GetRowCellValue(FilasSelec(i), NombreCampoIn).ToString = "" Then 'Si por algún casual hay alguna linea sin admitir
                Else
                    Dt.Rows.Add(GV.GetRowCellValue(FilasSelec(i), NombreCampoIn))
                End If
            Next
            Return Dt
        Catch ex As Exception
            MessageBox.Show(ex.Message, "DevolverFilasSeleccionadas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function
    ''' <summary>
    ''' Chooses the report file for the focused invoice's customer and also stores that customer in
    ''' idCliente. With no cliIdioma row, or a language described as "ESPAÑOL", the generic name
    ''' passed in is returned. Otherwise the name is built from the language's suffix, so a suffix
    ''' "_EN" gives "FacturaVenta_EN.rpt".
    ''' </summary>
    Private Function comprobarIdiomaDoc(ByVal generico As String)

        Try
            idCliente = GV.GetRowCellValue(GV.FocusedRowHandle, "idCliente")
            Dim idIdioma As Integer
            Dim InformeAbrir As String
            Dim dt As DataTable = negocioFichas.EjecutarSelect("SELECT idIdiomaFac FROM cliIdioma WHERE idCliente =" & idCliente, tipoAcceso.SELECT1)
            If dt.Rows.Count < 1 Then
                InformeAbrir = generico
            Else
                idIdioma = dt.Rows(0)(0)

                Dim dt2 As DataTable = negocioFichas.EjecutarSelect("SELECT desTipIdioma, SufInformes FROM tipIdioma WHERE idTipIdioma=" & idIdioma, tipoAcceso.SELECT1)
                ' Assumes the language id from cliIdioma exists in tipIdioma. If it does not,
                ' Rows(0) throws and the catch returns Nothing.
                If dt2.Rows(0)(0) = "ESPAÑOL" Then
                    InformeAbrir = generico
                Else
                    InformeAbrir = "FacturaVenta" + dt2.Rows(0)(1) + ".rpt"
                End If

            End If
            Return InformeAbrir
        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarIdiomaDoc", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function
    ''' <summary>
    ''' Copies of the invoice for idCliente: no CLIANEXO row, or a stored 0, gives 1; any other
    ''' value is returned as stored. It relies on idCliente set earlier by comprobarIdiomaDoc.
    ''' </summary>
    Private Function numerodecopias()
        Try
            Dim Dt As New DataTable
            Dt = negocioFichas.EjecutarSelect("SELECT NumCopiasFactura FROM CLIANEXO WHERE IDCLIENTE=" & idCliente, tipoAcceso.SELECT1)
            Dim copia As Integer
            If Dt.Rows.Count < 1 Then
                copia = 1
            Else
                If Dt.Rows(0)(0) = 0 Then
                    copia = 1
                Else
                    copia = Dt.Rows(0)(0)
                End If
            End If
            Return copia
        Catch ex As Exception
            MessageBox.Show(ex.Message, "numerodecopias", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

    ''' <summary>
    ''' Copies the focused invoice in the same order as the "ICOPIARFACTURA" menu item. The header
    ''' must go first because it sets idFaVentaCopia, and the children are skipped when the header
    ''' step leaves idClienteCopia at -1.
    ''' </summary>
    Private Sub BtnCopiarFactura_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim idfavent As Integer = GV.GetRowCellValue(GV.FocusedRowHandle, "idFaVenta")
            Call CopiarCabecera(idfavent)
            If idClienteCopia <> -1 Then
                Call CopiarLineas(idfavent)
                Call CopiarAnexo(idfavent)
                Call CopiarTransporte(idfavent)
                Call RefrescarGrid()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnCopiarFactura_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    ''' <summary>
    ''' Writes a copy of the invoice header under a new id and a new official number, dated with the
    ''' current date and time. Its state, Contabilizado and idPryGestion are stored as 0. Amounts,
    ''' VAT, IRPF, payment day and observations always come from the original. When the customer
    ''' differs, name and company come from the chosen customer, and domicile, payment terms and
    ''' bank from that customer's own records.
    ''' </summary>
    Private Sub CopiarCabecera(ByVal idFaventa As Integer)
        Try
            ' Reset first so that any early exit or error leaves the caller with -1 and stops the
            ' child copies.
            idClienteCopia = -1
            Dim dtModelo As New DataTable 'FaVenta(Cabecera) de la que se va a hacer la copia
            Dim Dt As New DataTable
            dtModelo = negocioFichas.EjecutarSelect("SELECT * FROM FaVenta WHERE idFaVenta=" & idFaventa, tipoAcceso.SELECT1)
            If dtModelo.Rows.Count > 0 Then

                ' The new header id is computed before the customer prompt. The insert below must
                ' use this same value, because the child copies attach to it.
                idFaVentaCopia = negocioFichas.CalcularIdMaximo("FaVenta", tipoAcceso.SELECT1)
                Dim contador As Integer = dtModelo.Rows(0)("idCfgContador")
                ' The next official number is requested from the original's counter before the
                ' user picks a customer, so it is taken even if the copy is then cancelled.
                Dim nuevoNumOficial As String = contadorNuevo(contador)
                'copiar
                Dt = comprobarCliente(dtModelo.Rows(0)("idCliente"), dtModelo.Rows(0)("Nombre"), dtModelo.Rows(0)("RazonSocial"))
                ' Nothing comes back when the search dialog returns no row or comprobarCliente
                ' fails; idClienteCopia stays -1 and no header is written.
                If IsNothing(Dt) Then Exit Sub

                ' A cancelled search returns a row with -1, which also stops the insert below.
                idClienteCopia = Dt.Rows(0)("idCliente")

                Dim idTipContador As Integer
                Dim idTipBanco As Integer
                Dim idTipDomi As Integer
                Dim idTipDiaspago As Integer
                Dim IdTipIRPF As Integer
                Dim IdTipIva As Integer
                Dim idTipPago As Integer
                Dim idCnPago As Integer

                Dim Contabilizado As Integer


                ' Null lookup ids are turned into 0 by testing their text form, since
                ' DBNull.ToString gives an empty string.
                If dtModelo.Rows(0)("idCfgContador").ToString = "" Then
                    idTipContador = 0
                Else
                    idTipContador = dtModelo.Rows(0)("idCfgContador")
                End If

                If dtModelo.Rows(0)("idTipIva").ToString = "" Then
                    IdTipIva = 0
                Else
                    IdTipIva = dtModelo.Rows(0)("idTipIva")
                End If

                If dtModelo.Rows(0)("idTipDiaPago").ToString = "" Then
                    idTipDiaspago = 0
                Else
                    idTipDiaspago = dtModelo.Rows(0)("idTipDiaPago")
                End If


                If dtModelo.Rows(0)("idTipIRPF").ToString = "" Then
                    IdTipIRPF = 0
                Else
                    IdTipIRPF = dtModelo.Rows(0)("idTipIRPF")
                End If

                If Not idClienteCopia = -1 Then

                    ' When the user kept the original customer, or picked the same one in the
                    ' search, the domicile, bank and payment terms of the original are copied
                    ' unchanged.
                    If CInt(dtModelo.Rows(0)("idCliente")) = idClienteCopia Then 'Si es el mismo cliente que el original

                        If CBool(dtModelo.Rows(0)("Contabilizado")) Then
                            Contabilizado = 1

                        Else
                            Contabilizado = 0
                        End If

                        If dtModelo.Rows(0)("idCliBanco").ToString = "" Then
                            idTipBanco = 0
                        Else
                            idTipBanco = dtModelo.Rows(0)("idCliBanco")
                        End If

                        If dtModelo.Rows(0)("idCliDomicilio").ToString = "" Then
                            idTipDomi = 0
                        Else
                            idTipDomi = dtModelo.Rows(0)("idCliDomicilio")
                        End If

                        If dtModelo.Rows(0)("idTipFormaPago").ToString = "" Then
                            idTipPago = 0
                        Else
                            idTipPago = dtModelo.Rows(0)("idTipFormaPago")
                        End If

                        If dtModelo.Rows(0)("idCnPago").ToString = "" Then
                            idCnPago = 0
                        Else
                            idCnPago = dtModelo.Rows(0)("idCnPago")
                        End If
                        ' The number, name and address texts go in quoted with single quotes
                        ' doubled. Amounts pass through FormatoSql and are quoted, while lookup
                        ' ids are written bare, so a 0 stands for a null field of the original.
                        negocioFichas.EjecutarSQL("INSERT INTO FaVenta (idFaVenta, NumOficial, Fecha, idCliente, Nombre, RazonSocial, idCliDomicilio, Direccion, Poblacion, " _
                        & "Provincia, CP, idCfgContador, idTipEstadoFaVenta, idTipFormaPago, idCnPago, SubTotal, DescPor, DescEur, BaseImponible, idTipIva, IvaEuros, " _
                        & "RecargEquivPor, RecargEquivEur, RecargFinanPor, RecargFinanEur, Total, idTipDiaPago, Observaciones, idCliBanco, DescProPagoPor, DescProPagoEur, idTipIRPF, IRPFEur, " _
                        & "TotalSinRetencion, Contabilizado, idPryGestion, Hora) " _
                        & "VALUES( " & idFaVentaCopia & ", '" & nuevoNumOficial & "', '" & Now.ToShortDateString() & "', " & CInt(dtModelo.Rows(0)("idCliente")) & ", '" & _
                        dtModelo.Rows(0)("Nombre").ToString.Replace("'", "''") & "', '" & _
                        dtModelo.Rows(0)("RazonSocial").ToString.Replace("'", "''") & "',  " & idTipDomi & ", '" & _
                        dtModelo.Rows(0)("Direccion").ToString.Replace("'", "''") & "', '" & _
                        dtModelo.Rows(0)("Poblacion").ToString.Replace("'", "''") & "', '" & _
                        dtModelo.Rows(0)("Provincia").ToString.Replace("'", "''") & "', '" & _
                        dtModelo.Rows(0)("CP").ToString.Replace("'", "''") & "',  " & _
                        dtModelo.Rows(0)("idCfgContador").ToString & ", 0,  " & _
                        idTipPago & ",  " & _
                        idCnPago & ", '" & _
                        negocioFichas.FormatoSql(dtModelo.Rows(0)("SubTotal").ToString) & "', '" & _
                        negocioFichas.FormatoSql(dtModelo.Rows(0)("DescPor").ToString) & "', '" & _
                        negocioFichas.FormatoSql(dtModelo.Rows(0)("DescEur").ToString) & "', '" & _
                        negocioFichas.FormatoSql(dtModelo.Rows(0)("BaseImponible").ToString) & "',  " & _
                        IdTipIva & ", '" & _
                        negocioFichas.FormatoSql(dtModelo.Rows(0)("IvaEuros").ToString) & "', '" & _
                        negocioFichas.FormatoSql(dtModelo.Rows(0)("RecargEquivPor").ToString) & "', '" & _
                        negocioFichas.FormatoSql(dtModelo.Rows(0)("RecargEquivEur").ToString) & "', '" & _
                        negocioFichas.FormatoSql(dtModelo.Rows(0)("RecargFinanPor").ToString) & "', '" & _
                        negocioFichas.FormatoSql(dtModelo.Rows(0)("RecargFinanEur").ToString) & "', '" & _
                        negocioFichas.FormatoSql(dtModelo.Rows(0)("Total").ToString) & "',  " & _
                        idTipDiaspago & ", '" & _
                        dtModelo.Rows(0)("Observaciones").ToString.Replace("'", "''") & "',  " & idTipBanco & ", '" & _
                        negocioFichas.FormatoSql(dtModelo.Rows(0)("DescProPagoPor").ToString) & "', '" & _
                        negocioFichas.FormatoSql(dtModelo.Rows(0)("DescProPagoEur").ToString) & "',  " & _
                        IdTipIRPF & ", '" & _
                        negocioFichas.FormatoSql(dtModelo.Rows(0)("IRPFEur").ToString) & "', '" & _
                        negocioFichas.FormatoSql(dtModelo.Rows(0)("TotalSinRetencion").ToString) & "',  0, 0, '" & Now.ToShortTimeString & "') ", tipoAcceso.SELECT1)
                    Else
                        'Si es un cliente distinto hay datos que no hay que copiar
                        Dim dtDomicilio As New DataTable
                        Dim FpagoCPago As New DataTable
                        Dim FPago As Integer
                        Dim cPago As Integer
                        Dim Direccion, Poblacion, Provincia, CP As String

                        ' domicilioCliente always returns one row on success, with -1 and blank
                        ' texts when the customer has no billing address.
                        dtDomicilio = domicilioCliente(idClienteCopia)

                        If dtDomicilio.Rows.Count > 0 Then
                            idTipDomi = dtDomicilio.Rows(0)(0)
                            Direccion = dtDomicilio.Rows(0)(1).ToString
                            Poblacion = dtDomicilio.Rows(0)(2).ToString
                            Provincia = dtDomicilio.Rows(0)(3).ToString
                            CP = dtDomicilio.Rows(0)(4).ToString
                        Else
                            idTipDomi = -1
                            Direccion = ""
                            Poblacion = ""
                            Provincia = ""
                            CP = ""
                        End If


                        'FaVenta ya que posee una forma de pago y un condicion de pago que hay que sacar de anexocliente

                        FpagoCPago = FyCPagoCliente(idClienteCopia)

                        If FpagoCPago.Rows.Count > 0 Then
                            FPago = FpagoCPago.Rows(0)(0)
                            cPago = FpagoCPago.Rows(0)(1).ToString
                        Else
                            FPago = -1
                            cPago = ""
                        End If


                        ' Default bank of the new customer, otherwise its first bank, otherwise 0.
                        idTipBanco = BancoCliente(idClienteCopia)

                        ' Same column list as the branch above, but name and company come from the
                        ' chosen customer and the counter, VAT, IRPF and payment day are the
                        ' null-to-0 values worked out above.
                        negocioFichas.EjecutarSQL("INSERT INTO FaVenta (idFaVenta, NumOficial, Fecha, idCliente, Nombre, RazonSocial, idCliDomicilio, Direccion, Poblacion, " _
                                            & "Provincia, CP, idCfgContador, idTipEstadoFaVenta, idTipFormaPago, idCnPago, SubTotal, DescPor, DescEur, BaseImponible, idTipIva, IvaEuros, " _
                                            & "RecargEquivPor, RecargEquivEur, RecargFinanPor, RecargFinanEur, Total, idTipDiaPago, Observaciones, idCliBanco, DescProPagoPor, DescProPagoEur, idTipIRPF, IRPFEur, " _
                                            & "TotalSinRetencion, Contabilizado, idPryGestion, Hora) " _
                                            & "VALUES( " & idFaVentaCopia & ", '" & nuevoNumOficial & "', '" & Now.ToShortDateString() & "', " & idClienteCopia & ", '" & _
                                             Dt.Rows(0)("Nombre").ToString.Replace("'", "''") & "', '" & _
                                             Dt.Rows(0)("RazonSocial").ToString.Replace("'", "''") & "',  " & idTipDomi & ", '" & _
                                             Direccion.Replace("'", "''") & "', '" & _
                                             Poblacion.Replace("'", "''") & "', '" & _
                                             Provincia.Replace("'", "''") & "', '" & _
                                             CP.Replace("'", "''") & "',  " & _
                                             CStr(idTipContador) & ",  0,  " & _
                                             CStr(FPago) & ", " & _
                                            CStr(cPago) & ", '" & _
                                             negocioFichas.FormatoSql(dtModelo.Rows(0)("SubTotal").ToString) & "', '" & _
                                             negocioFichas.FormatoSql(dtModelo.Rows(0)("DescPor").ToString) & "', '" & _
                                             negocioFichas.FormatoSql(dtModelo.Rows(0)("DescEur").ToString) & "', '" & _
                                             negocioFichas.FormatoSql(dtModelo.Rows(0)("BaseImponible").ToString) & "',  " & _
                                             CStr(IdTipIva) & ", '" & _
                                            negocioFichas.FormatoSql(dtModelo.Rows(0)("IvaEuros").ToString) & "', '" & _
                                             negocioFichas.FormatoSql(dtModelo.Rows(0)("RecargEquivPor").ToString) & "', '" & _
                                             negocioFichas.FormatoSql(dtModelo.Rows(0)("RecargEquivEur").ToString) & "', '" & _
                                             negocioFichas.FormatoSql(dtModelo.Rows(0)("RecargFinanPor").ToString) & "', '" & _
                                             negocioFichas.FormatoSql(dtModelo.Rows(0)("RecargFinanEur").ToString) & "', '" & _
                                             negocioFichas.FormatoSql(dtModelo.Rows(0)("Total").ToString) & "',  " & _
                                             CStr(idTipDiaspago) & ", '" & _
                                             dtModelo.Rows(0)("Observaciones").ToString.Replace("'", "''") & "',  " & _
                                             CStr(idTipBanco) & ", '" & _
                                             negocioFichas.FormatoSql(dtModelo.Rows(0)("DescProPagoPor").ToString) & "', '" & _
                                             negocioFichas.FormatoSql(dtModelo.Rows(0)("DescProPagoEur").ToString) & "',  " & _
                                             CStr(IdTipIRPF) & ", '" & _
                                             negocioFichas.FormatoSql(dtModelo.Rows(0)("IRPFEur").ToString) & "', '" & _
                                             negocioFichas.FormatoSql(dtModelo.Rows(0)("TotalSinRetencion").ToString) & "',  0, 0, ' " & Now.ToShortTimeString & "') ", tipoAcceso.SELECT1)
                    End If

                End If
            End If
        Catch ex As Exception
            ' An error after the customer was chosen still resets the flag, so no lines or annexes
            ' are attached to a header that may not exist.
            idClienteCopia = -1
            MessageBox.Show(ex.Message, "CopiarCabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the next official invoice number for the given counter. If the call fails, the
    ''' message is shown and Nothing is returned.
    ''' </summary>
    Private Function contadorNuevo(ByVal idCfgContador As Integer)

        Try
            Dim NuevoNumOficial As String = negocioFichas.Contador(idCfgContador, "FaVenta")
            Return NuevoNumOficial
        Catch ex As Exception
            MessageBox.Show(ex.Message, "contadorNuevo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function
    ''' <summary>
    ''' Returns a one-row table with idCliente, Nombre and RazonSocial. Answering Yes keeps the
    ''' original customer. Answering No opens a search over PBuscar_clienteActivo and returns the
    ''' first three columns of the picked row. A blank first cell gives -1 and "No Valido", and a
    ''' dialog that returns no row gives Nothing.
    ''' </summary>
    Private Function comprobarCliente(ByVal idCli As Integer, ByVal Nombre As String, ByVal RazonSocial As String)
        Try
            Dim Dt As New DataTable
            Dt.Columns.Add("idCliente")
            Dt.Columns.Add("Nombre")
            Dt.Columns.Add("RazonSocial")
            If MessageBox.Show("Se va realizar una copia exacta de la Factura de Venta ¿Deseas que se realize sobre el mismo Cliente?", "Copia Factura Venta", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                Dt.Rows.Add(idCli, Nombre, RazonSocial)
                Return Dt
            Else
                Dim newBuscar As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Define_SQL, "PBuscar_clienteActivo 0, 'General'", "Seleccione un cliente para el nuevo presupuesto", "Cliente")
                newBuscar.ShowDialog(Me)
                If Not IsNothing(newBuscar.FilaADevolver) Then
                    ' A blank id in the returned row is treated as a cancelled search, and the -1
                    ' it produces makes CopiarCabecera skip the insert.
                    If newBuscar.FilaADevolver(0).ToString = "" Then
                        MessageBox.Show("Operacion Cancelada", "Copia Presupuesto", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Dt.Rows.Add(CInt(-1), "No Valido", "No Valido")
                        Return Dt
                    Else
                        Dt.Rows.Add(CInt(newBuscar.FilaADevolver(0)), newBuscar.FilaADevolver(1).ToString, newBuscar.FilaADevolver(2).ToString)
                        Return Dt
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarCliente", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Function
    Private Function domicilioCliente(ByVal idCli As Integer)
        Try
            Dim Dt As New DataTable
            Dt.Columns.Add("idCliDomicilio")
            Dt.Columns.Add("Direccion")
            Dt.Columns.Add("Poblacion")
            Dt.Columns.Add("Provincia")
            Dt.Columns.Add("CP")
            Dim dtrtn As New DataTable

            Dim idCliDomi As Integer
            Dim Direccion, Poblacion, Provincia, CP As String

            dtrtn = negocioFichas.EjecutarSelect("EXEC PBuscar_CliDomicilioFacturacion " & idCli & ", 'PREDETERMINADO'", tipoAcceso.SELECT1)
            If dtrtn.Rows.Count > 0 Then
                idCliDomi = dtrtn.Rows(0)("idCliDomicilio")
                ' The procedure returns accented column names "Dirección" and "Población"; the
                ' returned table uses unaccented ones.
                Direccion = dtrtn.Rows(0)("Dirección").ToString
                Poblacion = dtrtn.Rows(0)("Población").ToString
                Provincia = dtrtn.Rows(0)("Provincia").ToString
                CP = dtrtn.Rows(0)("CP").ToString
                Dt.Rows.Add(idCliDomi, Direccion, Poblacion, Provincia, CP)
            Else
                dtrtn = negocioFichas.EjecutarSelect("EXEC PBuscar_CliDomicilioFacturacion " & idCli & ", 'TODOS'", tipoAcceso.SELECT1)

                If dtrtn.Rows.Count > 0 Then
                    idCliDomi = dtrtn.Rows(0)("idCliDomicilio")
                    Direccion = dtrtn.Rows(0)("Dirección").ToString
                    Poblacion = dtrtn.Rows(0)("Población").ToString
                    Provincia = dtrtn.Rows(0)("Provincia").ToString
                    CP = dtrtn.Rows(0)("CP").ToString
                    Dt.Rows.Add(idCliDomi, Direccion, Poblacion, Provincia, CP)

                Else
                    Dt.Rows.Add(-1, "", "", "", "")
                    MessageBox.Show("El cliente seleccionado no tiene dirección de facturación. Por defecto dejara vacia esta información en la nueva factura.", "No hay dirección de facturación", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            End If
            Return Dt
        Catch ex As Exception
            MessageBox.Show(ex.Message, "domicilioCliente", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function
    ''' <summary>
    ''' Payment method and payment condition from the customer's first CliAnexo row, or (0, 0) when
    ''' there is none. A null in either column makes CInt throw, and the catch then returns Nothing.
    ''' </summary>
    Private Function FyCPagoCliente(ByVal idCli As Integer)
        Try

            Dim DtRtn As New DataTable
            DtRtn.Columns.Add("idTipFormaPago")
            DtRtn.Columns.Add("idCnPago")
            Dim Dt As New DataTable
            Dt = negocioFichas.EjecutarSelect("SELECT * FROM CliAnexo WHERE idCliente=" & idCli, tipoAcceso.SELECT1)
            If Dt.Rows.Count > 0 Then
                Dim idTipFpago = CInt(Dt.Rows(0)("idTipFormaPago"))
                Dim idCnPago = CInt(Dt.Rows(0)("idCnPago"))
                DtRtn.Rows.Add(idTipFpago, idCnPago)
            Else
                DtRtn.Rows.Add(0, 0)
            End If
            Return DtRtn
        Catch ex As Exception
            MessageBox.Show(ex.Message, "FyCPagoCliente", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Function
    ''' <summary>
    ''' Bank of the customer: the default bank, else the first bank listed, else 0. The 'caso'
    ''' argument is passed to both procedures.
    ''' </summary>
    Private Function BancoCliente(ByVal idCli As Integer)

        Try

            Dim idbanco As Integer
            Dim Dt As New DataTable
            Dim Dt2 As New DataTable
            Dt = negocioFichas.EjecutarSelect("exec PBuscar_clibancopredeterminado " & idCli & ", 'caso'", tipoAcceso.SELECT1)
            If Dt.Rows.Count > 0 Then 'Si hay un banco predeterminado
                idbanco = Dt.Rows(0)("idCliBanco")
            Else
                Dt2 = negocioFichas.EjecutarSelect("exec PBuscar_clibanco " & idCli & ", 'caso'", tipoAcceso.SELECT1)
                If Dt2.Rows.Count > 0 Then 'Si hay algún banco, pero no predeterminado, se coge el primero que encuentre
                    idbanco = Dt2.Rows(0)("idCliBanco")
                Else
                    idbanco = 0 'Caso de que no haya ningun banco
                End If
            End If
            Return idbanco
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BancoCliente", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Function
    ''' <summary>
    ''' Copies each line of the original invoice into FaVentaLin under idFaVentaCopia. Order,
    ''' material, quantities, prices, discounts, VAT and the delivery-note line link are kept, and
    ''' the line state is reset to 0.
    ''' </summary>
    Private Sub CopiarLineas(ByVal idFaven As Integer)
        Try
            Dim Dt As New DataTable
            Dt = negocioFichas.EjecutarSelect("SELECT * FROM FaVentaLin WHERE idFaventa=" & idFaven, tipoAcceso.SELECT1)
            If Dt.Rows.Count > 0 Then
                Dim idFaventaLin As Integer
                Dim idFaventaEscogida As Integer

                For i As Integer = 0 To Dt.Rows.Count - 1

                    ' A new id is asked for each line, after the previous line's insert has run.
                    idFaventaLin = negocioFichas.CalcularIdMaximo("FaVentaLin", tipoAcceso.SELECT1)
                    idFaventaEscogida = Dt.Rows(i)("idFaVentaLin")

                    ' INSERT ... SELECT copies the source line by its own id, so only the new id,
                    ' the parent invoice and the state are set from code.
                    negocioFichas.EjecutarSQL("INSERT INTO FaVentaLin (idFaVentaLin, idFaVenta, Orden, idMaterial, idCntFacturable, DesLinea, " & _
                   "Cantidad,  PreUni, SubTotal, DescPor, DescEur, idTipIva, IVAEuros, Total, Observaciones, " & _
                   " idAlVentaLin, idTipEstadoFaVentaLin, NombreTarifa, SeguimientoPrecio, idTipColor, idMtrTalla, CantidadInterna) SELECT     " & idFaventaLin & ", " & _
                   idFaVentaCopia & ", Orden, idMaterial, idCntFacturable, DesLinea, " & _
                   " Cantidad, PreUni, SubTotal, DescPor, DescEur, idTipIva, IVAEuros, Total, " & _
                  " Observaciones, idAlVentaLin, 0, NombreTarifa, SeguimientoPrecio, " & _
                   " idTipColor, idMtrTalla, CantidadInterna FROM         FaVentaLin WHERE idFaVentaLin=" & idFaventaEscogida, tipoAcceso.SELECT1)
                Next
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CopiarLineas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Copies one annex row of the original invoice (signatures, observations, customer order
    ''' number, staff) under a new FaVentaAnexo id and idFaVentaCopia.
    ''' </summary>
    Private Sub CopiarAnexo(ByVal idFaven As Integer)
        Try
            Dim Dt As New DataTable
            Dt = negocioFichas.EjecutarSelect("SELECT * FROM FaVentaAnexo WHERE idFaventa=" & idFaven, tipoAcceso.SELECT1)
            If Dt.Rows.Count > 0 Then
                Dim idFaventaAnexo As Integer
                Dim idFaventaEscogida As Integer
                idFaventaAnexo = negocioFichas.CalcularIdMaximo("FaVentaAnexo", tipoAcceso.SELECT1)

                ' The row taken is the one at the class field i, which is 0 here, so only the
                ' first annex row of the original is copied.
                idFaventaEscogida = Dt.Rows(i)("idFaVentaAnexo")

                negocioFichas.EjecutarSQL("INSERT INTO FaVentaAnexo (idFaVentaAnexo, idFaVenta, idTipFirmReal, idTipFirmRev, idTipFirmAprob, " & _
                "Observaciones, NumPedCliente, idPersonal) SELECT " & idFaventaAnexo & ", " & _
                idFaVentaCopia & ", idTipFirmReal, idTipFirmRev, " & _
                "idTipFirmAprob, Observaciones, NumPedCliente, idPersonal FROM FaVentaAnexo WHERE idFaVentaAnexo=" & idFaventaEscogida, tipoAcceso.SELECT1)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CopiarAnexo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Copies one transport row of the original invoice (agency, carrier, plate, weights, packages,
    ''' containers, postage) under a new id and idFaVentaCopia.
    ''' </summary>
    Private Sub CopiarTransporte(ByVal idFaven As Integer)
        Try
            Dim Dt As New DataTable
            Dt = negocioFichas.EjecutarSelect("SELECT * FROM FaVentaTransporte WHERE idFaventa=" & idFaven, tipoAcceso.SELECT1)
            If Dt.Rows.Count > 0 Then
                Dim idFaventaAnexo As Integer
                Dim idFaventaEscogida As Integer
                idFaventaAnexo = negocioFichas.CalcularIdMaximo("FaVentaTransporte", tipoAcceso.SELECT1)

                ' As in CopiarAnexo, the class field i selects row 0, so only the first transport
                ' row is copied.
                idFaventaEscogida = Dt.Rows(i)("idFaVentaTransporte")

                negocioFichas.EjecutarSQL("INSERT INTO FaVentaTransporte (idFaVentaTransporte, idFaVenta, IDTipAgenciaTrans, CIFTransportista, " & _
                "Nombre, Matricula, PesoBruto, PesoNeto, NumBultos, NumContenedores, TotPortes) SELECT " & idFaventaAnexo & ", " & _
                idFaVentaCopia & ", IDTipAgenciaTrans, CIFTransportista, Nombre, Matricula, " & _
                "PesoBruto, PesoNeto, NumBultos, NumContenedores, TotPortes FROM FaVentaTransporte WHERE idFaVentaTransporte=" & idFaventaEscogida, tipoAcceso.SELECT1)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CopiarTransporte", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The customer is read from "idCliente" and, when that is empty or missing, from "Cod. Cliente". A
    ''' blank or missing code sets -1, and then no menu action runs.
    ''' </summary>
    Private Sub CMSMasUtilidades_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMSMasUtilidades.ItemClicked
        Dim idClienteEnvio As Integer 'Id cliente para poder enviar un email
        If Convert.ToString(GV.GetRowCellValue(GV.FocusedRowHandle, "idCliente")) = "" Then
            If Convert.ToString(GV.GetRowCellValue(GV.FocusedRowHandle, "Cod. Cliente")) = "" Then
                MessageBox.Show("Ha seleccionado una factura sin cliente. La factura ha de tener cliente poder utilizar estas herramientas.", "Comprobar Cliente", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                idClienteEnvio = -1
            Else
                ' The code from the "Cod. Cliente" column is converted to Integer here.
                idClienteEnvio = GV.GetRowCellValue(GV.FocusedRowHandle, "Cod. Cliente")
            End If
        Else
            idClienteEnvio = GV.GetRowCellValue(GV.FocusedRowHandle, "idCliente")
        End If

        ' Both menu actions need a customer, so nothing runs while the code is -1.
        If Not idClienteEnvio = -1 Then
            Dim IdFaventa As Integer 'id de la factura que se quiere realizar una copia o enviarle un email
            Dim nameButton As String = e.ClickedItem.Name.ToUpper 'Coge el nombre del botón de la opción seleccionada y decide la acción a realizar

            ' The item name is upper-cased, so the cases match regardless of how the item was
            ' named in the designer.
            Select Case nameButton
                Case Is = "IENVIAREMAIL"
                    'Aqui se llamara al formulario de enviar email
                    If MessageBox.Show("¿Desea enviar un email con la factura al cliente?", "Enviar email", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                        IdFaventa = GV.GetRowCellValue(GV.FocusedRowHandle, "idFaVenta")
                        ' The email form receives the invoice id, the table name "FaVenta" and the
                        ' customer found above.
                        Dim frmEmail As New PREEnviarEmail.PREEnviarEmail(IdFaventa, "FaVenta", idClienteEnvio)
                    End If
                Case Is = "ICOPIARFACTURA"
                    Dim idFacturaCopiar As Integer = GV.GetRowCellValue(GV.FocusedRowHandle, "idFaVenta")
                    ' Same order as BtnCopiarFactura_Click: the header first, and the children and
                    ' refresh only if it set a customer.
                    Call CopiarCabecera(idFacturaCopiar)
                    If idClienteCopia <> -1 Then
                        Call CopiarLineas(idFacturaCopiar)
                        Call CopiarAnexo(idFacturaCopiar)
                        Call CopiarTransporte(idFacturaCopiar)
                        Call RefrescarGrid()
                    End If
            End Select
        End If
    End Sub

    Private Sub BtnMasUtilidades_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMasUtilidades.Click
        ' Opens the utilities menu at the mouse pointer's screen position.
        Me.CMSMasUtilidades.Show(Cursor.Position)
    End Sub
End Class
