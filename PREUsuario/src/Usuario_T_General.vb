Imports NEGGeneral
Imports NEGFichas

''' <summary>
''' Grid form that adds report entries to the print menu. It builds Excel workbooks from
''' RECURSOS\XLT templates, one sheet per action type, and fills a Word document from RECURSOS\DOT.
''' All cell positions are found from marker cells, x_Cabecera and x_Lineas, and from relative
''' offsets.
''' </summary>
Public Class Usuario_T_General
    Inherits PREFormTablaAdvGrid.frmTabla

#Region "Variables"
    Private negocioGeneral As New NEGGeneral.General
    Private negocioFichas As New NEGFichas.General
    Private i As Integer
    Private consultaSql As String   'obtenemos la consulta sql
    Private nomRPT As String        'obtenemos el nombre del informe que queremos mostrar
    Private rutaRPT As String       'obtenemos la ruta del informe que se va a abrir
    Private procedimiento As String 'necesitamos obtener el procedimiento para obtener los parametros

    ' Referencia a la aplicación de Excel
    Private oExcel As Excel.Application
    ' Referencia Objeto Hoja
    Private objHojaExcel As Excel.Worksheet
    ' Referencia Objeto Fichero Excel
    Private objLibroExcel As Excel.Workbook
    ' Referencia Objeto Celda
    Private objCelda As Excel.Range
    Private cont As Integer
    Private Dir0 As String
    Private Dir1 As String
    'ruta plantilla
    Private RutaPlantilla As String
    Private RutaFichero As String
    Private Plantilla As String
    Private NombreFichero As String
    'Tabla Datos
    Private DTDatos As New Data.DataTable

#End Region

#Region "Inicializar"
    ''' <summary>
    ''' Errors during construction are only shown in a message box. The form is still created.
    ''' </summary>
    Public Sub New()

        Try
            ' Llamada necesaria para el diseñador.
            InitializeComponent()

            'quitamos el boton de avisos:
            btnAvisos.Visible = False

            ' Añada cualquier inicialización después de la llamada a InitializeComponent().
            tipoFormulario = "normal" 'indicamos que el tipo de formulario va a ser de tipo tabla

            AñadirItemsContextMenu()


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
#End Region

    Private Sub AñadirItemsContextMenu()

        ' Hides the first print item inherited from frmTabla, so only the reports added here are
        ' offered.
        If (Me.CmBtnImprimir.Items.Count > 0) Then Me.CmBtnImprimir.Items(0).Visible = False

        ' meleg1 and meleg4 have almost the same caption but different Names, and they run
        ' different reports.
        Dim meleg1 As System.Windows.Forms.ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem("Area de integración social y laboral")
        meleg1.Name = "AISL"
        Me.CmBtnImprimir.Items.Add(meleg1)

        Dim meleg2 As System.Windows.Forms.ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem("DOC.1A")
        meleg2.Name = "DOC.1A"
        Me.CmBtnImprimir.Items.Add(meleg2)

        Dim meleg3 As System.Windows.Forms.ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem("DOC.1B")
        meleg3.Name = "DOC.1B"
        Me.CmBtnImprimir.Items.Add(meleg3)

        Dim meleg4 As System.Windows.Forms.ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem("Área de integración social y laboral")
        meleg4.Name = "IntegracionSocualLaboral"
        Me.CmBtnImprimir.Items.Add(meleg4)

    End Sub

    ' 1).- FUNCION ......: AISL_RELLENAR .....................................
    ' DESCRIPCION........: Creacion de Hojas y rellenado de contenido
    '
    ' HISTORIA...........: 08/05/2007    VERSION ORIGINAL . 
    Private Sub aisl_rellenar()

        Try

            ' These folders under the program folder must exist. Otherwise SaveAs fails and the
            ' catch below shows the message.
            RutaPlantilla = Application.StartupPath & "\RECURSOS\XLT\"
            RutaFichero = Application.StartupPath & "\RECURSOS\XLS\"
            Plantilla = RutaPlantilla & "Doc01.xlt"
            ' "HH" is the 24-hour clock. Runs within the same minute share a name.
            NombreFichero = RutaFichero & "Doc01_" & Format(Date.Now, "dd-MM-yyyy_HHmm")
            ' Dir0 keeps the file name without its extension.
            Dir0 = NombreFichero


            ' Instancio la aplicación y el libro
            oExcel = New Excel.ApplicationClass
            With oExcel
                'Instacio la plantilla
                .Workbooks.Add(Plantilla)
                ' Cambiamos el nombre al archivo
                .ActiveWorkbook.SaveAs(NombreFichero & ".xls")
            End With

            '-------[0] Limpiamos la tabla donde vamos a guardar los datos:
            DTDatos.Columns.Clear()
            '-------[1] Creacion de hojas una por tipo accion
            Dim nHoja As Integer = 1
            Dim cad As String = ""
            Dim dt As New Data.DataTable
            '1.1.-- Rellenar datos generales de hoja
            ' DATOS DE EMPRESA
            DTDatos = negocioFichas.EjecutarSelect("SELECT desTipAccion FROM tipaccion", NEGGeneral.General.tipoAcceso.ALUMNOS)

            ' One sheet is built for each tipaccion row, in the order the query returns them.
            For Each unRegistro As Data.DataRow In DTDatos.Rows
                Dim NomHoja As String = unRegistro.Item(0)
                With oExcel
                    '1.1.1 far las copias de las hojas de la plantilla
                    .Sheets.Add()
                    'Cambiamos el nombre de la hoja
                    .Sheets("Hoja" & CStr(nHoja)).Select()
                    ' Sheet names come from desTipAccion. Excel rejects names longer than 31
                    ' characters, names with characters such as / \ ? * [ ] :, and duplicates, so
                    ' each of these stops the loop.
                    .Sheets("Hoja" & CStr(nHoja)).Name = NomHoja
                    ''-- Seleccionamos plantilla
                    .Sheets("Plantilla").Select()
                    ''Seleccionamos todas las celdas
                    .Cells.Select()
                    ''copiamos elementos para insertar
                    .Selection.Copy
                    ''-- Seleccionamos hoja donde tenemos q insertar la plantilla
                    .Sheets(NomHoja).Select()
                    'pegamos la plantilla en esta hoja seleccionada
                    '-- pegamos en hoja activa
                    .ActiveSheet.Paste
                End With
                '1.2.rellenar datos fichas
                'DatosEmpresa: 
                Dim DTDatosEmpresa As New Data.DataTable
                DTDatosEmpresa = negocioFichas.EjecutarSelect("select " & _
                                                         "         CfgEmpresa.[Razon Social], " & _
                                                         "        CfgEmpresa.Direccion, " & _
                                                         "        CfgEmpresa.Poblacion, " & _
                                                         "        CfgEmpresa.CP, " & _
                                                         "        TipProvincia.DesTipProvincia " & _
                                                         "from " & _
                                                         "         CfgEmpresa LEFT OUTER JOIN " & _
                                                         "         TipProvincia ON CfgEmpresa.idTipProvincia = TipProvincia.idTipProvincia ", NEGGeneral.General.tipoAcceso.ALUMNOS)

                ' Only the first CfgEmpresa row is used. An empty table, or a null in any of the
                ' five fields, throws when converted to String. The same query runs once per sheet
                ' and returns the same values each time.
                Dim Empresa As String = DTDatosEmpresa.Rows.Item(0)(0)
                Dim Direccion As String = DTDatosEmpresa.Rows.Item(0)(1)
                Dim Localidad As String = DTDatosEmpresa.Rows.Item(0)(2)
                Dim CP As String = DTDatosEmpresa.Rows.Item(0)(3)
                Dim Provincia As String = DTDatosEmpresa.Rows.Item(0)(4)


                'pintamos los datos de la empresa
                With oExcel
                    ' Every header value is placed by offsets from the x_Cabecera cell, and xlPart
                    ' matches any cell that contains the marker text. With the marker at C10, the
                    ' values land as follows: Empresa C10, Direccion E10, Localidad C11, Provincia
                    ' C13, CP B13, sheet name B16, and the year C7.
                    .Cells.Find("x_Cabecera", .ActiveCell, , Excel.XlLookAt.xlPart, 1, 1, False).Activate()
                    .ActiveCell.Value = Empresa
                    .ActiveCell.Offset(0, 2).Activate()
                    .ActiveCell.Value = Direccion
                    .ActiveCell.Offset(1, -2).Activate()
                    .ActiveCell.Value = Localidad
                    .ActiveCell.Offset(2, 0).Activate()
                    .ActiveCell.Value = Provincia
                    .ActiveCell.Offset(0, -1).Activate()
                    .ActiveCell.Value = CP
                    .ActiveCell.Offset(3, 0).Activate()
                    .ActiveCell.Value = NomHoja
                    ' Stepping back nine rows from the sheet-name cell lands three rows above the
                    ' marker. The marker must therefore sit on row 4 or lower. The CP step one
                    ' column left needs the marker in column B or further right.
                    .ActiveCell.Offset(-9, 0).Activate()
                    .ActiveCell.Offset(0, 1).Activate()

                End With

                ' The current year goes in the cell one column right of the row three above the
                ' marker.
                oExcel.ActiveCell.Value = Year(Date.Today)
                '-- fin-- Rellenar datos generales de hoja
                nHoja += 1
            Next

            '-------[2]Buscamos los usuarios del periodo
            '2.1.--Obtene datos de usuarios
            Dim DTUSuarios As New Data.DataTable
            ' The procedure takes no date arguments, so this report ignores the date panel.
            DTUSuarios = negocioFichas.EjecutarSelect("XLT_AREA_INTEGRACION_SOCIAL", NEGGeneral.General.tipoAcceso.ALUMNOS)

            '2.2.- para cada usuario creamos una nueva linea y la rellenamos
            Dim nombre As String = ""
            Dim expediente As Integer
            Dim nie As String = ""

            For Each unRegistro As Data.DataRow In DTUSuarios.Rows()
                ' Fields are read by position, so the order of the XLT_AREA_INTEGRACION_SOCIAL
                ' result is fixed. Column 1 is the name, 2 the file number, 3 the NIE, 4 the sex,
                ' 5 the action type, 6 the age band, 9 the employment status, 10 the beneficiary
                ' flag, 14 the sector, 15 the minority flag and 16 the EU flag.
                nombre = unRegistro.Item(1)
                expediente = unRegistro.Item(2)
                ' A null NIE prints " - " so the cell is never left empty.
                If unRegistro.Item(3) IsNot DBNull.Value Then
                    nie = unRegistro.Item(3)
                Else
                    nie = " - "
                End If

                If unRegistro.Item(5) IsNot DBNull.Value Then
                    cad = unRegistro.Item(5)
                Else
                    cad = "NO DEFINIDO"
                End If


                With oExcel
                    ' The sheet is chosen by the action-type name in column 5, which must equal a
                    ' sheet created from tipaccion. A null type uses "NO DEFINIDO", so that exact
                    ' description must exist in tipaccion. If no sheet matches, indexing throws
                    ' and the catch ends the loop. The remaining users are not written and the
                    ' Plantilla sheet is not hidden.
                    .Sheets(cad).select
                    'primero buscamos marcador x_Lineas
                    .Cells.Find("x_Lineas", .ActiveCell, Excel.XlFindLookIn.xlFormulas, Excel.XlLookAt.xlWhole, Excel.XlSearchOrder.xlByRows, Excel.XlSearchDirection.xlNext, False).Activate()

                    'Hacemos una copia de la linea insertando una nueva linea
                    .ActiveCell.Select()
                    ' Inserting a row above the x_Lineas marker pushes the marker down one row.
                    ' Each later user therefore lands below the previous one, and the rows keep
                    ' the query order.
                    .Selection.EntireRow.Insert()


                    .ActiveCell.Value = expediente
                    .ActiveCell.Offset(0, 1).Activate()


                    Dim NumFila

                    NumFila = .ActiveCell.Row

                    .Range("B" & NumFila & ":C" & NumFila).Select()

                    With .Selection
                        .VerticalAlignment = Excel.Constants.xlCenter
                        .WrapText = False
                        .Orientation = 0
                        .AddIndent = False
                        .ShrinkToFit = False
                        .ReadingOrder = Excel.Constants.xlContext
                        .MergeCells = True
                    End With
                    .ActiveCell.Value = nombre
                    .ActiveCell.Offset(0, 1).Activate()
                    .ActiveCell.Value = nie
                    'marcamos si es sexo = 1 hombre 2 mujer
                    If unRegistro.Item(4) = 1 Then
                        ' Both sex branches leave the cursor three columns past the NIE cell, so
                        ' the age marks always start from the same place. A value other than 1 or
                        ' 2 leaves the cursor on the NIE cell, and every later mark in the row
                        ' moves three columns left.
                        .ActiveCell.Offset(0, 1).Activate()
                        .ActiveCell.Value = "X"
                        .ActiveCell.Offset(0, 2).Activate()
                    ElseIf unRegistro.Item(4) = 2 Then
                        .ActiveCell.Offset(0, 2).Activate()
                        .ActiveCell.Value = "X"
                        .ActiveCell.Offset(0, 1).Activate()
                    End If

                    'idEdad: Esta en ficha de alumno = 1: inferior 25 == 2: 25 a 45
                    If unRegistro.Item(6) = 1 Then
                        ' Unlike the sex block, the age branches end at different columns: 7, 9 or
                        ' 11 past where they start. Each later Offset counts from wherever the
                        ' previous block stopped. With sex 1 and age 1, the age mark falls 6
                        ' columns past the NIE cell and the employment block starts 10 past it.
                        ' Changing any trailing Offset shifts every mark after it.
                        .ActiveCell.Offset(0, 3).Activate()
                        .ActiveCell.Value = "X"
                        .ActiveCell.Offset(0, 4).Activate()
                    ElseIf unRegistro.Item(6) = 2 Then
                        .ActiveCell.Offset(0, 4).Activate()
                        .ActiveCell.Value = "X"
                        .ActiveCell.Offset(0, 5).Activate()
                    ElseIf unRegistro.Item(6) = 3 Then
                        .ActiveCell.Offset(0, 5).Activate()
                        .ActiveCell.Value = "X"
                        .ActiveCell.Offset(0, 6).Activate()
                    End If

                    If unRegistro.Item(9) = 1 Then
                        .ActiveCell.Offset(0, 6).Activate()
                        .ActiveCell.Value = "X"
                        .ActiveCell.Offset(0, 7).Activate()
                    ElseIf unRegistro.Item(9) = 2 Then
                        .ActiveCell.Offset(0, 7).Activate()
                        .ActiveCell.Value = "X"
                        .ActiveCell.Offset(0, 8).Activate()
                    ElseIf unRegistro.Item(9) = 3 Then
                        .ActiveCell.Offset(0, 8).Activate()
                        .ActiveCell.Value = "X"
                        .ActiveCell.Offset(0, 9).Activate()
                    End If

                    If unRegistro.Item(10) = True Then
                        .ActiveCell.Offset(0, 10).Activate()
                        .ActiveCell.Value = "X"
                        .ActiveCell.Offset(0, 11).Activate()
                    End If

                    If unRegistro.Item(14) = 1 Then
                        .ActiveCell.Offset(0, 15).Activate()
                        .ActiveCell.Value = "X"
                        .ActiveCell.Offset(0, 16).Activate()
                    ElseIf unRegistro.Item(14) = 2 Then
                        .ActiveCell.Offset(0, 16).Activate()
                        .ActiveCell.Value = "X"
                        .ActiveCell.Offset(0, 17).Activate()
                    ElseIf unRegistro.Item(14) = 3 Then
                        .ActiveCell.Offset(0, 17).Activate()
                        .ActiveCell.Value = "X"
                        .ActiveCell.Offset(0, 18).Activate()
                    ElseIf unRegistro.Item(14) = 4 Then
                        .ActiveCell.Offset(0, 18).Activate()
                        .ActiveCell.Value = "X"
                        .ActiveCell.Offset(0, 19).Activate()
                    ElseIf unRegistro.Item(14) = 5 Then
                        .ActiveCell.Offset(0, 19).Activate()
                        .ActiveCell.Value = "X"
                        .ActiveCell.Offset(0, 12).Activate()
                    ElseIf unRegistro.Item(14) = 6 Then
                        .ActiveCell.Offset(0, 11).Activate()
                        .ActiveCell.Value = "X"
                        .ActiveCell.Offset(0, 15).Activate()
                    End If

                    If unRegistro.Item(15) = True Then
                        .ActiveCell.Offset(0, 12).Activate()
                        .ActiveCell.Value = "X"
                        .ActiveCell.Offset(0, 13).Activate()
                    End If


                    If unRegistro.Item(16) = True Then
                        .ActiveCell.Offset(0, 13).Activate()
                        .ActiveCell.Value = "X"
                        .ActiveCell.Offset(0, 14).Activate()
                    ElseIf unRegistro.Item(16) = False Then
                        .ActiveCell.Offset(0, 14).Activate()
                        .ActiveCell.Value = "X"
                    End If


                    .Range("E" & NumFila & ":I" & NumFila).Select()

                    With .Selection
                        .HorizontalAlignment = Excel.Constants.xlCenter
                        .VerticalAlignment = Excel.Constants.xlCenter
                        .WrapText = False
                        .Orientation = 0
                        .AddIndent = False
                        .IndentLevel = 0
                        .ShrinkToFit = False
                        .ReadingOrder = Excel.Constants.xlContext
                        .MergeCells = False
                    End With


                End With
            Next

            '-------[5] Eliminamos la hoja plantilla:
            With oExcel
                ' Plantilla is hidden rather than deleted, so it stays in the workbook.
                .Sheets("Plantilla").visible = False
            End With
            '-------[6] Guardamos contadorPaginas
            cont = 1
            oExcel.Visible = True

        Catch ex As Exception
            MessageBox.Show(ex.Message, "aisl_rellenar", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If oExcel IsNot Nothing Then oExcel.Visible = True

        End Try

    End Sub

    Private Sub BtnAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnAceptar.Click, BtnCancelar.Click

        ' Both buttons share this handler and are told apart by their Name. Renaming either button
        ' in the designer silently drops its action.
        Select Case CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Name.ToUpper

            Case "BTNACEPTAR"
                DOC1A_Rellenar("DOC_1A")
            Case "BTNCANCELAR"
                GBGeneral.Visible = False
        End Select

    End Sub

    ''' <summary>
    ''' Each step catches and shows its own errors. A failure in one step does not stop the later
    ''' steps from running against whatever workbook is open.
    ''' </summary>
    Private Sub DOC1A_Rellenar(ByVal pNameCMT As String)
        Try
            'Creamos plantilla excel desde plantilla
            crear_excel1A()

            'Creamos las hojas que los diferentes tipos diferentes que haya en cmt_periodoformado
            crear_hojas1A()

            'Creamos las lineas dentro de la hoja
            crear_lineas1A()

            ' Totals run after the lines because they count the X marks those lines write, on
            ' each action type's sheet in turn.
            For Each hoja As Excel.Worksheet In oExcel.Sheets
                If hoja.Name <> "Plantilla" Then
                    hoja.Select()
                    crear_totales(pNameCMT)
                End If
            Next


            GBGeneral.Visible = False
            ' Excel stays hidden while the cells are filled and is shown only at the end.
            oExcel.Visible = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub

    Private Sub crear_excel1A()
        Try

            Dim DirHoja As String
            Dim Ruta, RutaPlantilla As String
            RutaPlantilla = Application.StartupPath & "\RECURSOS\XLT\"
            Ruta = Application.StartupPath & "\RECURSOS\XLS\"

            'Plantilla      
            Dim Plantilla As String
            Plantilla = RutaPlantilla & "Doc1A.xlt"

            'Directorio para nombre de fichero
            DirHoja = Ruta & "Doc1A_" & Format(Date.Now, "dd-MM-yyyy_HHmm")

            ' Instancio la aplicación y el libro
            oExcel = New Excel.ApplicationClass
            With oExcel
                'Instacio la plantilla
                .Workbooks.Add(Plantilla)
                ' Cambiamos el nombre al archivo
                .ActiveWorkbook.SaveAs(DirHoja & ".xls")
            End With

        Catch ex As Exception
            MessageBox.Show(ex.Message, "crear_excel1A", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

    Private Sub crear_hojas1A()
        Try
            ''Creacion de todas las pestañas
            Dim dt As New Data.DataTable
            Dim NumTipoEnsenyanza As Integer = 1
            dt = negocioFichas.EjecutarSelect("select desTipAccion from tipaccion", NEGGeneral.General.tipoAcceso.ALUMNOS)

            Dim NomHoja, cad As String
            ' 10.1.-- Obtenemos las hoja q tenemos q crear y por cada hoja creada un grupo distinto.
            For Each unRegistro As Data.DataRow In dt.Rows()
                'tendra el nombre de cada tipo de enseñanza
                NomHoja = unRegistro.Item(0)

                With oExcel
                    ''10.1.1 far las copias de las hojas de la plantilla
                    .Sheets.Add()
                    'Cambiamos el nombre de la hoja
                    .Sheets("Hoja" & CStr(NumTipoEnsenyanza)).Select()

                    .Sheets("Hoja" & CStr(NumTipoEnsenyanza)).Name = NomHoja
                    ''-- Seleccionamos plantilla
                    .Sheets("Plantilla").Select()
                    ''Seleccionamos todas las celdas
                    .Cells.Select()
                    ''copiamos elementos para insertar
                    .Selection.Copy
                    ''-- Seleccionamos hoja donde tenemos q insertar la plantilla
                    .Sheets(NomHoja).Select()
                    'pegamos la plantilla en esta hoja seleccionada
                    '-- pegamos en hoja activa
                    .ActiveSheet.Paste
                End With
                ' 10.1.2.-- Rellenar datos generales de hoja
                ' 10.1.2.0 Obtenemos datos de empresa
                Dim DTDatosCabecera As New Data.DataTable
                DTDatosCabecera = negocioFichas.EjecutarSelect("select " & _
                                                            " CfgEmpresa.[Razon Social], " & _
                                                           " CfgEmpresa.Direccion, " & _
                                                           " CfgEmpresa.Poblacion, " & _
                                                           " CfgEmpresa.CP, " & _
                                                           " TipProvincia.DesTipProvincia " & _
                                                           "from " & _
                                                           " CfgEmpresa LEFT OUTER JOIN TipProvincia ON " & _
                                                           " CfgEmpresa.idTipProvincia = TipProvincia.idTipProvincia", NEGGeneral.General.tipoAcceso.ALUMNOS)

                Dim Empresa As String = DTDatosCabecera.Rows.Item(0)(0)
                Dim Direccion As String = DTDatosCabecera.Rows.Item(0)(1)
                Dim Localidad As String = DTDatosCabecera.Rows.Item(0)(2)
                Dim CP As String = DTDatosCabecera.Rows.Item(0)(3)
                Dim Provincia As String = DTDatosCabecera.Rows.Item(0)(4)

                'pintamos los datos de la empresa
                With oExcel
                    ' In this layout, every value goes in the column right of x_Cabecera, on
                    ' consecutive rows. With the marker at A5, the values land as follows: Empresa
                    ' B5, sheet name B6, address B7, start date B8 and end date B9.
                    .Cells.Find("x_Cabecera", .ActiveCell, , Excel.XlLookAt.xlPart, 1, 1, False).Activate()
                    .ActiveCell.Offset(0, 1).Activate()
                    .ActiveCell.Value = Empresa
                    .ActiveCell.Offset(1, 0).Activate()
                    .ActiveCell.Value = NomHoja
                    .ActiveCell.Offset(1, 0).Activate()
                    .ActiveCell.Value = Direccion & " " & Localidad
                    .ActiveCell.Offset(1, 0).Activate()
                    ' The dates are written as text in the current culture's short date format.
                    .ActiveCell.Value = txtFeIni.Value.ToShortDateString
                    .ActiveCell.Offset(1, 0).Activate()
                    .ActiveCell.Value = txtFeFin.Value.ToShortDateString
                    'esto es para poder poner la cabecera en todas las paginas
                    'headers and footers
                    With .ActiveSheet.PageSetup
                        'headers and footers
                        .LeftHeader = ""
                        .CenterHeader = ""
                        .RightHeader = ""
                        .LeftFooter = ""
                        .CenterFooter = ""
                        .RightFooter = ""
                        'margins
                        .LeftMargin = .Application.InchesToPoints(0.787401575)
                        .RightMargin = .Application.InchesToPoints(0.787401575)
                        .TopMargin = .Application.InchesToPoints(0.984251969)
                        .BottomMargin = .Application.InchesToPoints(0.984251969)
                        ' Header and footer margins are 0 because all header and footer texts
                        ' above are empty.
                        .HeaderMargin = .Application.InchesToPoints(0.0)
                        .FooterMargin = .Application.InchesToPoints(0.0)
                        'miscellaneous
                        .PrintHeadings = False
                        .PrintGridlines = False
                        .PrintComments = Excel.XlPrintLocation.xlPrintNoComments
                        .CenterHorizontally = False
                        .CenterVertically = False
                        .Orientation = Excel.XlPageOrientation.xlPortrait
                        .Draft = False
                        .PaperSize = Excel.XlPaperSize.xlPaperA4
                        .FirstPageNumber = Excel.Constants.xlAutomatic
                        .Order = Excel.XlOrder.xlDownThenOver
                        .BlackAndWhite = False
                        ' Excel only honours FitToPagesWide and FitToPagesTall when Zoom is False.
                        ' Each sheet prints on a single A4 page.
                        .Zoom = False
                        .FitToPagesWide = 1
                        .FitToPagesTall = 1
                    End With

                End With
                NumTipoEnsenyanza += 1

            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "crear_hojas1A", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub
    '4).- FUNCION ......: CREAR_LINEAS .....................................
    ' DESCRIPCION........: Para cada alumno q hay en cmt_periodoInsercion Creamos las linean y las rellenamos
    '
    ' HISTORIA...........: 01/03/2008    VERSION ORIGINAL

    Private Sub crear_lineas1A()
        Try

            Dim SUsuario As String
            Dim Expediente As Integer
            Dim SNIE As String = " - "
            Dim EdadUsuario As Integer = 0
            Dim Desempleado As Integer = 0
            Dim EsBeneficiario As Boolean
            Dim TipoSectorUsuario As Integer = 0
            Dim PoblacionGitana As Boolean
            Dim contfilas As Integer = 0
            Dim EsHombreMujer As Integer = 0
            Dim EsEuropero As Boolean
            Dim NumTipoEnsenyanza As String

            'Obtenemos los datos genres de usuarios del periodo:
            Dim dr As Data.DataTable
            ' The dates are passed as text in the current culture's short date format, inside
            ' quotes in the command string. The procedure receives whatever that format produces.
            dr = negocioFichas.EjecutarSelect("XLT_DOC1A '" & txtFeIni.Value.ToShortDateString & "','" & txtFeFin.Value.ToShortDateString & "'", NEGGeneral.General.tipoAcceso.ALUMNOS)

            For Each unRegistro As Data.DataRow In dr.Rows
                ' The guarded fields below are declared outside the loop. A null in one of them
                ' resets it to its empty value rather than keeping the previous user's.
                Expediente = unRegistro.Item("NumExpediente")
                SUsuario = unRegistro.Item("Usuario")
                If unRegistro.Item("NIE") IsNot DBNull.Value Then SNIE = unRegistro.Item("NIE").ToString Else SNIE = " - "
                If unRegistro.Item("Sexo") IsNot DBNull.Value Then EsHombreMujer = unRegistro.Item("Sexo").ToString Else EsHombreMujer = 0
                If unRegistro.Item("idEdad") IsNot DBNull.Value Then EdadUsuario = unRegistro.Item("idEdad").ToString Else EdadUsuario = 0
                If unRegistro.Item("iParo") IsNot DBNull.Value Then Desempleado = unRegistro.Item("iParo").ToString Else Desempleado = 0
                If unRegistro.Item("Beneficiario") IsNot DBNull.Value Then EsBeneficiario = unRegistro.Item("Beneficiario") Else EsBeneficiario = False
                If unRegistro.Item("idSector") IsNot DBNull.Value Then TipoSectorUsuario = unRegistro.Item("idSector").ToString Else TipoSectorUsuario = 0
                If unRegistro.Item("Poblacion Gitana") IsNot DBNull.Value Then PoblacionGitana = unRegistro.Item("Poblacion Gitana") Else PoblacionGitana = False
                If unRegistro.Item("EsEuropero") IsNot DBNull.Value Then EsEuropero = unRegistro.Item("EsEuropero") Else EsEuropero = False
                NumTipoEnsenyanza = unRegistro.Item("desTipAccion")

                With oExcel
                    .Sheets(NumTipoEnsenyanza).select
                    'primero buscamos marcador x_Lineas
                    .Cells.Find("x_Lineas", .ActiveCell, Excel.XlFindLookIn.xlFormulas, Excel.XlLookAt.xlWhole, Excel.XlSearchOrder.xlByRows, Excel.XlSearchDirection.xlNext, False).Activate()
                    'Hacemos una copia de la linea insertando una nueva linea
                    .ActiveCell.Select()
                    .Selection.EntireRow.Insert()
                    'Ponemos Nº EXPEDIENTE:                     
                    .ActiveCell.Value = Expediente
                    'Columna B, C fusionadas => Centrar y envolver:
                    .ActiveCell.Offset(0, 1).Activate()
                    Dim NumFila
                    NumFila = .ActiveCell.Row 'Valor directo, porque a veces da fallo
                    .Range("B" & NumFila & ":C" & NumFila).Select()


                    With .Selection
                        .VerticalAlignment = Excel.Constants.xlCenter
                        .WrapText = False
                        .Orientation = 0
                        .AddIndent = False
                        .ShrinkToFit = False
                        .ReadingOrder = Excel.Constants.xlContext
                        .MergeCells = True
                    End With

                    .ActiveCell.Value = SUsuario
                    .ActiveCell.Offset(0, 1).Activate()
                    .ActiveCell.Value = SNIE
                    'marcamos si es sexo = 1 hombre 2 mujer
                    If EsHombreMujer = "1" Then
                        ' Both sex branches end three columns past the NIE cell, so the age block
                        ' always starts from the same column. A sex of 0, which is also what a
                        ' null Sexo gives, moves no cell.
                        .ActiveCell.Offset(0, 1).Activate()
                        .ActiveCell.Value = "X"
                        .ActiveCell.Offset(0, 2).Activate()
                    ElseIf EsHombreMujer = "2" Then
                        .ActiveCell.Offset(0, 2).Activate()
                        .ActiveCell.Value = "X"
                        .ActiveCell.Offset(0, 1).Activate()
                    End If

                    'idEdad: Esta en ficha de alumno = 1: inferior 25 == 2: 25 a 45
                    If EdadUsuario = "1" Then
                        ' The age branches end 7, 9 or 11 columns from where they start, and every
                        ' later Offset is relative to that end point. With sex 1 and age 1, the
                        ' age mark is 6 columns past the NIE cell and the employment block starts
                        ' 10 past it.
                        .ActiveCell.Offset(0, 3).Activate()
                        .ActiveCell.Value = "X"
                        .ActiveCell.Offset(0, 4).Activate()
                    ElseIf EdadUsuario = "2" Then
                        .ActiveCell.Offset(0, 4).Activate()
                        .ActiveCell.Value = "X"
                        .ActiveCell.Offset(0, 5).Activate()
                    ElseIf EdadUsuario = "3" Then
                        .ActiveCell.Offset(0, 5).Activate()
                        .ActiveCell.Value = "X"
                        .ActiveCell.Offset(0, 6).Activate()
                    End If


                    'iParo: Esta en ficha de alumno
                    If Desempleado = "1" Then
                        .ActiveCell.Offset(0, 6).Activate()
                        .ActiveCell.Value = "X"
                        .ActiveCell.Offset(0, 7).Activate()
                    ElseIf Desempleado = "2" Then
                        .ActiveCell.Offset(0, 7).Activate()
                        .ActiveCell.Value = "X"
                        .ActiveCell.Offset(0, 8).Activate()
                    ElseIf Desempleado = "3" Then
                        .ActiveCell.Offset(0, 8).Activate()
                        .ActiveCell.Value = "X"
                        .ActiveCell.Offset(0, 9).Activate()
                    End If

                    'Beneficiario = ¿Es beneficiario del FSE? Habilitar selector de alumnos? En ficha de alumno
                    If EsBeneficiario Then
                        .ActiveCell.Offset(0, 10).Activate()
                        .ActiveCell.Value = "X"
                        .ActiveCell.Offset(0, 11).Activate()
                    End If

                    'Desde aqui tenemos que poner si son jovenes o adultos desempleados:
                    'Sector=1: Agricultura, 10=row Construccion, 2=ROW industria; 3=ROW Servicio;4=ROW Servicio
                    '5 ayuda domiciliaria, Admin.Pub
                    If TipoSectorUsuario = 1 Then 'TAhora en usuario del periodo lo tenemos guardado, alli lo rellenamos al crear la cabecera del usuario
                        .ActiveCell.Offset(0, 15).Activate()
                        .ActiveCell.Value = "X"
                        .ActiveCell.Offset(0, 16).Activate()
                    ElseIf TipoSectorUsuario = 2 Then
                        .ActiveCell.Offset(0, 16).Activate()
                        .ActiveCell.Value = "X"
                        .ActiveCell.Offset(0, 17).Activate()
                    ElseIf TipoSectorUsuario = 3 Then
                        .ActiveCell.Offset(0, 17).Activate()
                        .ActiveCell.Value = "X"
                        .ActiveCell.Offset(0, 18).Activate()
                    ElseIf TipoSectorUsuario = 4 Then
                        .ActiveCell.Offset(0, 18).Activate()
                        .ActiveCell.Value = "X"
                        .ActiveCell.Offset(0, 19).Activate()
                    ElseIf TipoSectorUsuario = 5 Then
                        .ActiveCell.Offset(0, 19).Activate()
                        .ActiveCell.Value = "X"
                        .ActiveCell.Offset(0, 12).Activate()
                    ElseIf TipoSectorUsuario = 6 Then
                        .ActiveCell.Offset(0, 11).Activate()
                        .ActiveCell.Value = "X"
                        .ActiveCell.Offset(0, 15).Activate()
                    End If
                    'minoria etnica: Esta en ficha de usuario
                    If PoblacionGitana Then
                        .ActiveCell.Offset(0, 12).Activate()
                        .ActiveCell.Value = "X"
                        .ActiveCell.Offset(0, 13).Activate()
                    End If

                    'Nacionalidad UE = SI en ficha de cod postal) ==> ponemos Marcador con Espanya
                    If EsEuropero Then
                        .ActiveCell.Offset(0, 13).Activate()
                        .ActiveCell.Value = "X"
                        .ActiveCell.Offset(0, 14).Activate()
                    ElseIf EsEuropero = False Then
                        .ActiveCell.Offset(0, 14).Activate()
                        .ActiveCell.Value = "X"
                    End If

                    'selevto el rango para hacer los recuadros
                    .Range("E" & NumFila & ":I" & NumFila).Select()
                    With .Selection
                        .HorizontalAlignment = Excel.Constants.xlCenter
                        .VerticalAlignment = Excel.Constants.xlCenter
                        .WrapText = False
                        .Orientation = 0
                        .AddIndent = False
                        .IndentLevel = 0
                        .ShrinkToFit = False
                        .ReadingOrder = Excel.Constants.xlContext
                        .MergeCells = False
                    End With
                End With
            Next
            'eliminamos la hoja plantilla
            oExcel.Sheets("Plantilla").visible = False
            cont = 2

        Catch ex As Exception
            MessageBox.Show(ex.Message, "crear_lineas1A", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub
    ''1).- FUNCION ......: CALCULOS  .....................................
    'DESCRIPCION........: Realiza calculos de totales por hoja
    '
    'HISTORIA...........: 06/11/2007    VERSION ORIGINAL
    ' Realizar totales por hoja:
    Private Sub SumatorioColumna(ByVal pNameMarcador As String, ByVal pNameCol As String)
        Try
            Dim col As Integer
            Dim fila As Object
            With oExcel
                ' Searches only the active sheet, for a cell whose whole content is "x_" plus the
                ' name. If no such cell exists, Find returns Nothing and Activate throws. This
                ' column's total is then skipped with a "TotalColumna" message, and the remaining
                ' columns still run.
                .Cells.Find("x_" & pNameMarcador, .ActiveCell, Excel.XlFindLookIn.xlFormulas, Excel.XlLookAt.xlWhole, Excel.XlSearchOrder.xlByRows, Excel.XlSearchDirection.xlNext, False).Activate()
                col = 0
                'hay que chequear cuales son los que tenemos q sumar poniendo un X
                fila = .ActiveCell.Row
                ' Counts marks from row 12 down to two rows above the total marker. Data rows must
                ' therefore start at row 12, and the row just above the marker is never counted.
                ' With the marker on row 20, rows 12 to 18 are checked. With the marker above row
                ' 14 the loop never runs and the total is 0.
                For NumFila As Integer = 12 To fila - 2
                    ' Only an exact upper-case "X" counts. Blank cells, a lower-case "x" and any
                    ' other text are skipped.
                    If .Range(pNameCol & NumFila).Value = "X" Then
                        col += 1
                    End If
                Next

                ' The search starts after the marker itself and wraps round. It lands on the same
                ' cell only while the sheet holds a single cell with this marker. That cell's text
                ' is then replaced by the count, so a second run on the same sheet no longer finds
                ' it.
                .Cells.Find("x_" & pNameMarcador, .ActiveCell, Excel.XlFindLookIn.xlFormulas, Excel.XlLookAt.xlWhole, Excel.XlSearchOrder.xlByRows, Excel.XlSearchDirection.xlNext, False).Activate()
                .ActiveCell.Value = col
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TotalColumna", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub
    ''' <summary>
    ''' Totals are written only on whichever sheet is active when this runs. The other sheets keep
    ''' their marker text.
    ''' </summary>
    Private Sub crear_totales(ByVal pNameCMT As String)
        Try

            Dim ReadLinea As System.IO.StreamReader
            Dim lstrLin As String = 0

            Dim i As Integer
            i = 1
            ReadLinea = New System.IO.StreamReader(My.Application.Info.DirectoryPath & "\RECURSOS\XLT\" & pNameCMT & ".cfg")

            'Totales
            SumatorioColumna(ReadLinea.ReadLine(), "E")
            SumatorioColumna(ReadLinea.ReadLine(), "F")
            SumatorioColumna(ReadLinea.ReadLine(), "G")
            SumatorioColumna(ReadLinea.ReadLine(), "H")
            SumatorioColumna(ReadLinea.ReadLine(), "I")
            SumatorioColumna(ReadLinea.ReadLine(), "J")
            SumatorioColumna(ReadLinea.ReadLine(), "K")
            SumatorioColumna(ReadLinea.ReadLine(), "L")
            SumatorioColumna(ReadLinea.ReadLine(), "N")
            SumatorioColumna(ReadLinea.ReadLine(), "O")
            SumatorioColumna(ReadLinea.ReadLine(), "S")
            SumatorioColumna(ReadLinea.ReadLine(), "T")
            SumatorioColumna(ReadLinea.ReadLine(), "U")
            SumatorioColumna(ReadLinea.ReadLine(), "V")
            SumatorioColumna(ReadLinea.ReadLine(), "W")
            SumatorioColumna(ReadLinea.ReadLine(), "P")
            SumatorioColumna(ReadLinea.ReadLine(), "Q")
            SumatorioColumna(ReadLinea.ReadLine(), "R")

            ReadLinea.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "crear_totales", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub
    '
    '2).- FUNCION ......: MENU_GRUPO_DOC1B .....................................
    ' DESCRIPCION........: Rellena los datos del Grupo Doc1B
    '
    ' HISTORIA...........: 06/03/2008    VERSION ORIGINAL
    '
    Private Sub DOC1B_Rellenar()
        'Creamos plantilla excel desde plantilla
        crear_excel()

        'Creamos las hojas que los diferentes tipos diferentes que haya en cmt_periodoformado
        crear_hojas()

        'Creamos las lineas dentro de la hoja
        crear_lineas()

        ' Excel is shown even if a step above failed, since each step handles its own errors.
        oExcel.Visible = True

    End Sub

    ''' <summary>
    ''' Builds the DOC.1B workbook from Doc1B.xlt and saves it at once under a time-stamped name.
    ''' </summary>
    Private Sub crear_excel()
        Dim DirHoja As String
        Dim Plantilla As String


        Dim RutaPlantilla = Application.StartupPath & "\RECURSOS\XLT\"
        Dim Ruta = Application.StartupPath & "\RECURSOS\XLS\"
        'Plantilla  
        Plantilla = RutaPlantilla & "Doc1B.xlt"

        'Dir1: Directorio para nombre de fichero
        DirHoja = Ruta & "Doc1B_" & Format(Date.Now, "dd-MM-yyyy_HHmm")
        ' Dir1 keeps the file name without its extension.
        Dir1 = DirHoja

        Try
            ' Instancio la aplicación y el libro
            oExcel = New Excel.ApplicationClass
            With oExcel
                'Instacio la plantilla
                .Workbooks.Add(Plantilla)
                ' Cambiamos el nombre al archivo
                .ActiveWorkbook.SaveAs(DirHoja & ".xls")
            End With

        Catch ex As Exception
            MessageBox.Show(ex.Message, "crear_excel", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub
    Private Sub crear_hojas()
        Try
            'Creacion de todas las pestañas
            Dim dt As New Data.DataTable
            Dim NumTipoEnsenyanza As Integer = 1
            dt = negocioFichas.EjecutarSelect("select desTipAccion from tipaccion", NEGGeneral.General.tipoAcceso.ALUMNOS)

            Dim NomHoja, cad As String
            '10.1.-- Obtenemos las hoja q tenemos q crear y por cada hoja creada un grupo distinto.
            For Each unRegistro As Data.DataRow In dt.Rows()
                'tendra el nombre de cada tipo de enseñanza
                NomHoja = unRegistro.Item(0)

                With oExcel
                    ''10.1.1 far las copias de las hojas de la plantilla
                    .Sheets.Add()
                    'Cambiamos el nombre de la hoja
                    .Sheets("Hoja" & CStr(NumTipoEnsenyanza)).Select()

                    .Sheets("Hoja" & CStr(NumTipoEnsenyanza)).Name = NomHoja
                    ''-- Seleccionamos plantilla
                    .Sheets("Plantilla").Select()
                    ''Seleccionamos todas las celdas
                    .Cells.Select()
                    ''copiamos elementos para insertar
                    .Selection.Copy
                    ''-- Seleccionamos hoja donde tenemos q insertar la plantilla
                    .Sheets(NomHoja).Select()
                    'pegamos la plantilla en esta hoja seleccionada
                    '-- pegamos en hoja activa
                    .ActiveSheet.Paste
                End With
                '10.1.2.-- Rellenar datos generales de hoja
                ' 10.1.2.0 Obtenemos datos de empresa
                Dim DtDatosCabecera As New Data.DataTable
                DtDatosCabecera = negocioFichas.EjecutarSelect("select  CfgEmpresa.[Razon Social], CfgEmpresa.Direccion, CfgEmpresa.Poblacion, CfgEmpresa.CP, TipProvincia.DesTipProvincia from  CfgEmpresa LEFT OUTER JOIN TipProvincia ON CfgEmpresa.idTipProvincia = TipProvincia.idTipProvincia", NEGGeneral.General.tipoAcceso.ALUMNOS)

                Dim Empresa As String = DtDatosCabecera.Rows.Item(0)(0)
                Dim Direccion As String = DtDatosCabecera.Rows.Item(0)(1)
                Dim Localidad As String = DtDatosCabecera.Rows.Item(0)(2)
                Dim CP As String = DtDatosCabecera.Rows.Item(0)(3)
                Dim Provincia As String = DtDatosCabecera.Rows.Item(0)(4)
                'pintamos los datos de la empresa
                With oExcel
                    ' Unlike the other reports, xlWhole here needs a cell whose whole content is
                    ' exactly "x_Cabecera". That cell is overwritten with the year. With the
                    ' marker at B5, the values land as follows: Empresa and address B6, Localidad
                    ' B7, Provincia D7, CP G7 and sheet name G8.
                    .Cells.Find("x_Cabecera", .ActiveCell, Excel.XlFindLookIn.xlFormulas, Excel.XlLookAt.xlWhole, Excel.XlSearchOrder.xlByRows, Excel.XlSearchDirection.xlNext, False).Activate()
                    .ActiveCell.Value = Date.Today.Year
                    .ActiveCell.Offset(1, 0).Activate()
                    .ActiveCell.Value = Empresa & "  - " & Direccion
                    .ActiveCell.Offset(1, 0).Activate()
                    .ActiveCell.Value = Localidad
                    .ActiveCell.Offset(0, 2).Activate()
                    .ActiveCell.Value = Provincia
                    .ActiveCell.Offset(0, 3).Activate()
                    .ActiveCell.Value = CP
                    .ActiveCell.Offset(1, 0).Activate()
                    .ActiveCell.Value = NomHoja
                    'esto es para poder poner la cabecera en todas las paginas
                    'headers and footers
                    With .ActiveSheet.PageSetup
                        'headers and footers
                        .LeftHeader = ""
                        .CenterHeader = ""
                        .RightHeader = ""
                        .LeftFooter = ""
                        .CenterFooter = ""
                        .RightFooter = ""
                        'margins
                        .LeftMargin = .Application.InchesToPoints(0.787401575)
                        .RightMargin = .Application.InchesToPoints(0.787401575)
                        .TopMargin = .Application.InchesToPoints(0.984251969)
                        .BottomMargin = .Application.InchesToPoints(0.984251969)
                        .HeaderMargin = .Application.InchesToPoints(0.0)
                        .FooterMargin = .Application.InchesToPoints(0.0)
                        'miscellaneous
                        .PrintHeadings = False
                        .PrintGridlines = False
                        .PrintComments = Excel.XlPrintLocation.xlPrintNoComments
                        .CenterHorizontally = False
                        .CenterVertically = False
                        .Orientation = Excel.XlPageOrientation.xlPortrait
                        .Draft = False
                        .PaperSize = Excel.XlPaperSize.xlPaperA4
                        .FirstPageNumber = Excel.Constants.xlAutomatic
                        .Order = Excel.XlOrder.xlDownThenOver
                        .BlackAndWhite = False
                        .Zoom = False
                        .FitToPagesWide = 1
                        .FitToPagesTall = 1
                    End With
                End With
                NumTipoEnsenyanza += 1

            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "crear_hojas", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub

    ''' <summary>
    ''' Writes one row per user returned by XLT_DOC1B. Null user, file number and NIE keep the value
    ''' from the previous row, or " - " on the first row.
    ''' </summary>
    Private Sub crear_lineas()
        Try


            Dim Usuario As String = " - "
            Dim NumExpediente As Integer
            Dim NIE As String = " - "
            Dim FechaIni As Object
            Dim FechaFin As String = " - "
            Dim Edad As Integer
            Dim BeneficiarioFSE As Boolean
            Dim contfilas As Integer = 0
            Dim NumTipoEnsenyanza As String
            'Obtenemos los datos genres de usuarios del periodo:
            Dim dr As Data.DataTable
            dr = negocioFichas.EjecutarSelect("XLT_DOC1B", NEGGeneral.General.tipoAcceso.ALUMNOS)
            For Each unRegistro As Data.DataRow In dr.Rows()
                If unRegistro.Item("Usuario") IsNot DBNull.Value Then Usuario = unRegistro.Item("Usuario")
                If unRegistro.Item("Nº Expediente") IsNot DBNull.Value Then NumExpediente = unRegistro.Item("Nº Expediente")
                If unRegistro.Item("NIE") IsNot DBNull.Value Then NIE = unRegistro.Item("NIE")
                If IsDBNull(unRegistro.Item(5)) Then FechaIni = " - " Else FechaIni = unRegistro.Item(5)
                Dim TituloAccion As String = " - "
                If IsDBNull(unRegistro.Item(6)) Then TituloAccion = " - " Else TituloAccion = unRegistro.Item(6)
                If IsDBNull(unRegistro.Item(7)) Then Edad = 0 Else Edad = unRegistro.Item(7)
                FechaFin = " - "
                If IsDBNull(unRegistro.Item(8)) Then FechaFin = " - " Else FechaFin = unRegistro.Item(8)
                BeneficiarioFSE = unRegistro.Item(9)
                NumTipoEnsenyanza = unRegistro.Item("desTipAccion")
                With oExcel
                    ' The row goes on the sheet named after the user's action type.
                    .Sheets(NumTipoEnsenyanza).select
                    'primero buscamos marcador x_Lineas
                    .Cells.Find("x_Lineas", .ActiveCell, Excel.XlFindLookIn.xlFormulas, Excel.XlLookAt.xlWhole, Excel.XlSearchOrder.xlByRows, Excel.XlSearchDirection.xlNext, False).Activate()
                    'Hacemos una copia de la linea insertando una nueva linea
                    .ActiveCell.Select()
                    .Selection.EntireRow.Insert()
                    'Ponemos Nº EXPEDIENTE:                     
                    .ActiveCell.Value = NumExpediente
                    ' File number, user, NIE, start date and action title go in five consecutive
                    ' columns.
                    .ActiveCell.Offset(0, 1).Activate()
                    .ActiveCell.Value = Usuario
                    .ActiveCell.Offset(0, 1).Activate()
                    .ActiveCell.Value = NIE
                    .ActiveCell.Offset(0, 1).Activate()
                    .ActiveCell.Value = FechaIni 'CellTextBox
                    'TitAccFormativa
                    .ActiveCell.Offset(0, 1).Activate()
                    .ActiveCell.Value = TituloAccion 'CellTextBox3
                    'Alumnos edad>45= 1
                    If Edad = 1 Then
                        .ActiveCell.Offset(0, 2).Activate()
                        .ActiveCell.Value = "X"
                        .ActiveCell.Offset(0, 1).Activate()
                    Else
                        .ActiveCell.Offset(0, 1).Activate()
                        .ActiveCell.Value = "X"
                        .ActiveCell.Offset(0, 2).Activate()
                    End If
                    'FechaFin
                    .ActiveCell.Offset(0, 2).Activate()
                    .ActiveCell.Value = FechaFin ' CellTextBox4
                    'UsuarioFindelPeriodoPeriodo.c_beneficiario=1 solo beneficiario
                    If BeneficiarioFSE Then
                        .ActiveCell.Offset(0, 1).Activate()
                        .ActiveCell.Value = "X"
                    Else
                        .ActiveCell.Offset(0, 2).Activate()
                        .ActiveCell.Value = "X"
                    End If

                    ' This runs once per user. With no rows returned, the Plantilla sheet stays
                    ' visible.
                    .Sheets("Plantilla").visible = False

                End With
            Next

            cont = 2

        Catch ex As Exception
            MessageBox.Show(ex.Message, "crear_lineas", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

#Region "Integracion_Socual_Laboral"


    '
    ' 1).- FUNCION ......: SustituirMarcadoresWord .....................................
    '
    ' HISTORIA...........: 28/01/2010   VERSION ORIGINAL
    '

    Private Sub SustituirMarcadoresWord()
        'declaraciones de MS WORD 11.0
        Dim appWord As New Word.ApplicationClass
        Dim dt As New Data.DataTable
        Dim Marcadores As New ArrayList
        Dim Plantilla As String = My.Application.Info.DirectoryPath & "\RECURSOS\DOT\IntegracionSocualLaboral.dot"
        ' There is one file name per day. A second run on the same day targets the same name. "/"
        ' is replaced because it cannot appear in a file name, and other date separators depend on
        ' the culture.
        Dim Destino As String = My.Application.Info.DirectoryPath & "\RECURSOS\DOC\IntegracionSocualLaboral_" & Replace(Date.Now.ToShortDateString, "/", "_") & ".doc"


        Try
            With appWord.Documents
                ' False opens a document based on the .dot, not a new template.
                .Add(Plantilla, False)

            End With

            ' Guardamos doc donde ponera los marcadores
            With appWord.ActiveDocument
                .SaveAs(FileName:=Destino)
                ' Marks the document as unchanged right after saving. The company data typed
                ' afterwards is only on disk if the user saves again.
                .Saved = True
            End With
            'damos visibilidad
            With appWord
                .WindowState = Word.WdWindowState.wdWindowStateMaximize
                .Visible = True
            End With

            '4)obtenemos datos de la empresa y del usuario del periodo
            '4.1 obtenemos los marcadores de la empresa
            ' DATOS DE EMPRESA
            dt.Columns.Clear()
            dt = negocioFichas.EjecutarSelect("EXEC DOC_ObtenerDatosEmpresa ", NEGGeneral.General.tipoAcceso.ALUMNOS)
            ' CREAR MARCADORES DE NOMBRE CAMPO BBDD
            With Marcadores

                .Add("xEmpresa")
                .Add("xDomicilio")
                .Add("xPoblacion")
                .Add("xCP")
                .Add("xProvincia")

            End With
            For Each marcas As String In Marcadores
                ' Seleccionamos el marcador
                With appWord.Selection
                    ' What -1 is wdGoToBookmark, so the cursor moves to the bookmark with this
                    ' name.
                    .GoTo(What:=-1, Name:=marcas)
                End With
                'indizamos los marcdores del documento justo depues de insertar en el doc pricipal , 
                'caso de fichas
                With appWord.ActiveDocument.Bookmarks
                    .DefaultSorting = CType(2, Word.WdBookmarkSortBy)
                    .ShowHidden = False
                End With
                'insertamos los datos a reemplazar:
                appWord.Selection.TypeText(dt.Rows(0).Item(Replace(marcas, "x", "")))
                appWord.Selection.Find.ClearFormatting()
                ' Besides the text typed at the bookmark, every literal occurrence of the
                ' placeholder text in the document is replaced with the same value.
                With appWord.Selection.Find
                    .Text = marcas
                    .Replacement.Text = dt.Rows(0).Item(Replace(marcas, "x", ""))
                    .Forward = True
                    .Wrap = Word.WdFindWrap.wdFindContinue
                    .Format = False
                    .MatchCase = False
                    .MatchWholeWord = False
                    .MatchWildcards = False
                    .MatchSoundsLike = False
                    .MatchAllWordForms = False
                End With
                appWord.Selection.Find.Execute(Replace:=Word.WdReplace.wdReplaceAll)

            Next

            ' 4.2 obtenemos los usuarios de la empresa del periodo
            dt.Columns.Clear()
            dt = negocioFichas.EjecutarSelect(" EXEC DOC_ObtenerDatosUsuario ", NEGGeneral.General.tipoAcceso.ALUMNOS)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "SustituirMarcadoresWord", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If Not appWord.Visible Then appWord.Quit(Word.WdSaveOptions.wdDoNotSaveChanges)

        End Try

    End Sub

#End Region

    Public Sub CmBtnImprimir_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CmBtnImprimir.ItemClicked

        nomRPT = e.ClickedItem.Name
        rutaRPT = e.ClickedItem.Tag
        ' Items are dispatched by the Name given in AñadirItemsContextMenu, upper-cased. Both
        ' spellings must change together.
        Select Case nomRPT.ToString.ToUpper

            ' "INTEGRACIONSOCUALLABORAL" matches the item Name exactly as spelled there.
            Case "INTEGRACIONSOCUALLABORAL"
                SustituirMarcadoresWord()
            Case "AISL"
                aisl_rellenar()
            Case "DOC.1A"
                ' DOC.1A only opens the date panel. The report is built when Aceptar is pressed.
                GBGeneral.Visible = True
                GBGeneral.BringToFront()
                ' Both dates default to today at midnight.
                txtFeIni.Value = System.DateTime.Now.ToShortDateString
                txtFeFin.Value = System.DateTime.Now.ToShortDateString
            Case "DOC.1B"
                DOC1B_Rellenar()
        End Select

    End Sub

End Class
