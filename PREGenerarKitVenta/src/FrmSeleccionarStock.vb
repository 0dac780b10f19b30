''' <summary>
''' Lets the user choose which warehouses supply one kit component, then deducts that stock and
''' writes movement history. The constructor stores the material ids, the quantities and a
''' reference. Load works out the quantity needed and lists the component's warehouse rows in the
''' grid. Each row validation recomputes the assigned and pending totals shared through CaAsig and
''' the text boxes. Continuar requires nothing pending, then runs ValidarAlmacenes before
''' restarStockComponentes, so no stock changes unless every ticked warehouse passes.
''' </summary>
Public Class FrmSeleccionarStock
    Private idMatK As Integer
    Private idMatC As Integer


    Private Cant_K As Double
    Private Cant_C As Double
    ''' <summary>
    ''' Total quantity of the component the kit needs, set in cargarCantidades; GV_ValidateRow
    ''' subtracts the ticked amounts from it to get the pending figure.
    ''' </summary>
    Private CaAsig As Double
    Private NomMatC As String
    ''' <summary>
    ''' Incidence text filled by ValidarAlmacenes and shown by TBtnContinuar_Click when validation
    ''' fails.
    ''' </summary>
    Private msgErrAlm As String
    ''' <summary>
    ''' Kit reference written, with single quotes doubled, into the Observaciones text of both
    ''' history inserts.
    ''' </summary>
    Private Ref As String

    ''' <summary>
    ''' Data-access object behind every select, update, insert and id calculation in this form.
    ''' </summary>
    Dim negFicha As New NEGFichas.General


    Private _idUsuario As Integer
    ''' <summary>
    ''' Written into idPersonal of each HisMovMat row, so it must be set before Continuar; otherwise
    ''' the default 0 is stored.
    ''' </summary>
    Public Property idUsuario()
        Get
            Return _idUsuario
        End Get
        Set(ByVal value)
            _idUsuario = value
        End Set
    End Property

#Region "Eventos"
    ''' <summary>
    ''' Only stores the arguments; the database is not read until Load.
    ''' </summary>
    Public Sub New(ByVal pidMatK As Integer, ByVal pidMatC As Integer, _
                        ByVal pNomMatC As String, _
                        ByVal pCant_K As Double, _
                        ByVal pCant_C As Double, _
                        ByVal pRef As String)
        ' Llamada necesaria para el diseñador.

        InitializeComponent()
        idMatK = pidMatK
        idMatC = pidMatC
        NomMatC = pNomMatC
        Cant_C = pCant_C
        Cant_K = pCant_K
        Ref = pRef
    End Sub
    Private Sub FrmSeleccionarStock_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Totals are filled first, so they show even if the grid query fails or returns no rows.
        cargarCantidades()
        cargarGrid()
    End Sub
    Private Sub TBtnContinuar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnContinuar.Click
        Try
            ' Any nonzero pending value blocks continuing, including a negative one from
            ' over-assigning. For example, if 10 is needed and 12 is ticked, pending is -2.
            If TxtCPte.Text <> 0 Then
                MessageBox.Show("Ha de asignar todo el stock necesario para continuar con la fabricación del kit.", "Hay stock pendiente de asignar", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            ' Validation runs before any update, so a failing warehouse leaves all stock
            ' untouched.
            Dim validarAlm As Boolean = ValidarAlmacenes()
            If validarAlm = True Then
                restarStockComponentes()
                ' The dialog closes as done (OK) only after the deduction has run. A failed
                ' validation leaves it open with the incidences shown, a failed deduction with its
                ' error.
                Me.DialogResult = DialogResult.OK
            Else
                MessageBox.Show("Se encontraron las siguientes incidencias: " & vbCrLf & vbCrLf & msgErrAlm, "Operación Cancelada", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ' Also catches the exception rethrown by restarStockComponentes, so the dialog stays
            ' open after a failed deduction.
            MessageBox.Show(ex.Message, "TBtnContinuar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the assigned total from scratch on each row validation by summing Stock_a_Asignar
    ''' over the ticked rows. For example, with CaAsig 10 and ticked rows of 4 and 6, assigned is 10
    ''' and pending is 0. A ticked row whose amount is still empty fails the conversion, and the
    ''' message box shows the error.
    ''' </summary>
    Private Sub GV_ValidateRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles GV.ValidateRow
        Try
            Dim i As Integer
            Dim StockAsignado As Double
            For i = 0 To GV.RowCount - 1
                If GV.GetRowCellValue(i, "Seleccion") Then
                    StockAsignado = StockAsignado + GV.GetRowCellValue(i, "Stock_a_Asignar")
                End If
            Next
            TxtCAsignada.Text = StockAsignado
            TxtCPte.Text = CaAsig - StockAsignado

        Catch ex As Exception
            MessageBox.Show(ex.Message, "GV_ValidateRow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

#Region "Metodos"
    Private Sub cargarCantidades()
        Try
            ' For example, a kit quantity of 3 with 2 units per kit gives 6 to assign; assigned
            ' starts at 0 and pending at 6.
            CaAsig = Cant_K * Cant_C
            TxtNomMatC.Text = NomMatC
            TxtCaAsignar.Text = CaAsig
            TxtCAsignada.Text = 0
            TxtCPte.Text = CaAsig
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Cargar Cantidades", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub
    Private Sub cargarGrid()
        Dim DTGrid As New DataTable
        Try

            ' One row per warehouse holding component idMatC, with an unticked Seleccion bit and
            ' an empty Stock_a_Asignar column for the user to fill.
            DTGrid = negFicha.EjecutarSelect("SELECT CAST(0 AS bit) AS Seleccion, '' AS Stock_a_Asignar, " & _
                            "MatAlmacen.idMatAlmacen, MatAlmacen.idMaterial, Almacen.NomAlmacen AS [Cod. Almacén], " & _
                            "Almacen.Descripcion AS [Almacén], MatAlmacen.Stock " & _
                            "FROM MatAlmacen INNER JOIN Almacen ON MatAlmacen.idAlmacen = Almacen.idAlmacen " & _
                            "WHERE (MatAlmacen.idMaterial = " & idMatC & ") ", NEGGeneral.General.tipoAcceso.usuario)
            ' With no rows the grid is not bound, so nothing can be ticked and pending stays at
            ' the full amount.
            If DTGrid.Rows.Count > 0 Then
                GC.DataSource = DTGrid
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Cargar Grid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' For each ticked row it rereads the warehouse record, joined to material and warehouse names.
    ''' It counts an error when that record is missing, or when current stock is below the requested
    ''' amount and stockNegativo is zero. It returns True only when no error was counted, and False
    ''' after showing any exception.
    ''' </summary>
    Private Function ValidarAlmacenes()
        Dim NumErr As Integer = 0
        Try


            Dim i As Integer
            Dim k As Integer
            Dim idMatAlmacen As Integer
            Dim Stock_A_Asignar As Double

            For i = 0 To GV.RowCount - 1
                If GV.GetRowCellValue(i, "Seleccion") Then
                    idMatAlmacen = GV.GetRowCellValue(i, "idMatAlmacen")
                    Stock_A_Asignar = GV.GetRowCellValue(i, "Stock_a_Asignar")

                    Dim DTMatAlm As New DataTable
                    DTMatAlm = negFicha.EjecutarSelect("SELECT *, Ma.Descripcion AS Material FROM MatAlmacen MaA " & _
                                "LEFT OUTER JOIN Material Ma ON    MaA.idMaterial = Ma.idMaterial " & _
                                "LEFT OUTER JOIN Almacen Al ON    MaA.idAlmacen = Al.idAlmacen " & _
                                "WHERE IDMATALMACEN=" & idMatAlmacen, NEGGeneral.General.tipoAcceso.usuario)

                    If DTMatAlm.Rows.Count > 0 Then
                        For k = 0 To DTMatAlm.Rows.Count - 1
                            ' A nonzero stockNegativo lets a warehouse go below zero. For example,
                            ' stock 5 with 8 requested passes here and later leaves -3.
                            Dim stockNegativo As Boolean = CDbl(DTMatAlm.Rows(k)("stockNegativo")) <> 0
                            Dim stock As Double = DTMatAlm.Rows(k)("stock")
                            Dim nomAlm As String = DTMatAlm.Rows(k)("NomAlmacen")
                            Dim nomMaterial As String = DTMatAlm.Rows(k)("Material")
                            ' Example: stock 5, requested 8, stockNegativo 0 counts an error.
                            If stock < Stock_A_Asignar And Not stockNegativo Then
                                msgErrAlm = " - El stock disponible en el almacén: " & nomAlm & _
                                                ", para el material: " & vbCrLf & _
                                                "   " & nomMaterial & _
                                                "   es inferior a la cantidad solicitada y no acepta valores de stock negativos" & vbCrLf
                                NumErr = NumErr + 1
                            End If
                        Next
                    Else
                        msgErrAlm = " - No se ha obtenido información para el idMatAlmacen: " & idMatAlmacen & vbCrLf
                        NumErr = NumErr + 1
                    End If
                End If

            Next

            If NumErr > 0 Then
                ValidarAlmacenes = False
            Else
                ValidarAlmacenes = True
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Validar Almacenes", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ValidarAlmacenes = False
        End Try
    End Function
    ''' <summary>
    ''' Each ticked row is handled in turn: deduct the warehouse stock, refresh the material total,
    ''' then write the history. If an exception stops the loop, the rows already done keep their
    ''' updates, and the error is shown and passed on to the caller.
    ''' </summary>
    Private Sub restarStockComponentes()
        Try
            Dim i As Integer
            Dim m As Integer
            Dim idMatAlmacen As Integer
            Dim StockAsignadoCompon As Double
            For i = 0 To GV.RowCount - 1
                If GV.GetRowCellValue(i, "Seleccion") Then
                    idMatAlmacen = GV.GetRowCellValue(i, "idMatAlmacen")
                    StockAsignadoCompon = GV.GetRowCellValue(i, "Stock_a_Asignar")

                    '       Obtener datos de la linea
                    Dim dtMat As New DataTable
                    ' The current stock is read from the database, not from the grid's Stock
                    ' column, so the deduction uses the latest stored value.
                    dtMat = negFicha.EjecutarSelect("SELECT * FROM MATALMACEN WHERE IDMATALMACEN=" & idMatAlmacen, NEGGeneral.General.tipoAcceso.usuario)

                    Dim CanteNueva As Double
                    Dim CanteActual As Double
                    Dim idAlmacen As Integer
                    Dim idMatcomponente As Integer

                    idMatcomponente = dtMat.Rows(0)("idMaterial")
                    idAlmacen = dtMat.Rows(0)("idAlmacen")
                    CanteActual = dtMat.Rows(0)("Stock")
                    ' Example: stock 10 with 4 assigned gives 6; both values are later logged as
                    ' StockAnterior and StockActual.
                    CanteNueva = CanteActual - StockAsignadoCompon


                    '       UPDATE STOCK MATERIAL ALMACEN
                    negFicha.EjecutarSQL("UPDATE MATALMACEN SET STOCK=" & negFicha.FormatoSql(CanteNueva) & " WHERE IDMATALMACEN=" & idMatAlmacen, NEGGeneral.General.tipoAcceso.usuario)

                    Dim ultimoHisMovMat As Integer
                    Dim ultimoHisMovMatLin As Integer
                    ' The values returned by CalcularIdMaximo are used directly as the new history
                    ' header and line ids. They are fetched for each ticked row, so each warehouse
                    ' gets its own header and line.
                    ultimoHisMovMat = negFicha.CalcularIdMaximo("HisMovMat", NEGGeneral.General.tipoAcceso.usuario)
                    ultimoHisMovMatLin = negFicha.CalcularIdMaximo("HisMovMatLinea", NEGGeneral.General.tipoAcceso.usuario)

                    '       Actualizar STOCK ACTUAL DE LA TABLA DE anexos
                    Dim dtMatAlm As New DataTable
                    ' Runs after the warehouse update, so summing every warehouse of the component
                    ' gives MatAnexo.StockActual a total that includes this deduction. It is
                    ' skipped when no rows come back.
                    dtMatAlm = negFicha.EjecutarSelect("SELECT * FROM MatAlmacen WHERE idMaterial=" & idMatcomponente, NEGGeneral.General.tipoAcceso.usuario)
                    If dtMatAlm.Rows.Count > 0 Then
                        ' Example: warehouses holding 6 and 3 after the deduction give a
                        ' StockActual of 9.
                        Dim totStockActualAlm As Double = 0
                        For m = 0 To dtMatAlm.Rows.Count - 1
                            totStockActualAlm = totStockActualAlm + dtMatAlm.Rows(m)("Stock")
                        Next
                        '       Actualizar stock actual del material
                        negFicha.EjecutarSQL("UPDATE MatAnexo SET StockActual=" & negFicha.FormatoSql(totStockActualAlm) & " WHERE idMaterial=" & idMatcomponente, NEGGeneral.General.tipoAcceso.usuario)
                    End If

                    ' Doubling quotes stops the reference from ending the SQL string literal. The
                    ' header insert stores the date as dd/MM/yyyy text and the short time string.
                    ' The line insert points to that header through ultimoHisMovMat and records
                    ' the deducted amount as CantidadDesviacion.
                    Dim RefSql As String = Replace(Ref, "'", "''")

                    '       INSERT HIST GENERAL
                    negFicha.EjecutarSQL("INSERT INTO HisMovMat (idHisMovMat, Fecha, Hora, idTipRegulacion, idAlVenta, idAlCompra, " & _
                                     "idPersonal, Observaciones, NumOficial) " & _
                                     "VALUES(" & ultimoHisMovMat & ", " & _
                                           "'" & Format(Now.Date, "dd/MM/yyyy") & "', " & _
                                           "'" & FormatDateTime(Now, DateFormat.ShortTime) & "', " & _
                                           "0, -1, -1, " & idUsuario & _
                                     ", 'KIT DE VENTA " & RefSql & " - COMPONENTE', '')", NEGGeneral.General.tipoAcceso.usuario)

                    '       INSERT HIST COMPRA
                    negFicha.EjecutarSQL("INSERT INTO HisMovMatLinea (idHisMovMatLinea, idHisMovMat, idMaterial, idAlmacen, " & _
                                      "StockAnterior, StockActual, CantidadDesviacion, Observaciones) " & _
                                                "VALUES(" & ultimoHisMovMatLin & ", " & ultimoHisMovMat & ", " & idMatcomponente & ", " & _
                                                        idAlmacen & ", " & negFicha.FormatoSql(CanteActual) & ", " & _
                                                            negFicha.FormatoSql(CanteNueva) & ", " & negFicha.FormatoSql(StockAsignadoCompon) & _
                                                        ", 'KIT DE VENTA " & RefSql & " - COMPONENTE') ", NEGGeneral.General.tipoAcceso.usuario)

                End If
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "GV_ValidateRow", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Rethrowing stops TBtnContinuar_Click from setting DialogResult OK, so the caller
            ' never sees a partial deduction as done.
            Throw
        End Try
    End Sub
#End Region

End Class
