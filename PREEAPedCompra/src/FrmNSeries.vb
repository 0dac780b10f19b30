''' <summary>
''' Lets the user enter one serial number per received unit of purchase-order lines whose
''' material-warehouse pair has serial tracking turned on, and stores them in MatNSerie. The
''' constructor keeps the caller's selected lines. On load, cargarGrid expands each tracked line
''' into one blank row per unit of CantidadValida and binds that table to GC. Row validation gives a
''' filled row state 0, DISPONIBLE. Saving first requires every serial to be filled and the id
''' columns to be non-null. guardarSeriales then creates MatNSerie and TipEstadoNSerie if they are
''' absent, inserts each serial not already stored, removes the saved rows and closes the form once
''' none remain.
''' </summary>
Public Class FrmNSeries

    ''' <summary>
    ''' Selected order lines from the caller; cargarGrid reads the columns idPedCompraLinea,
    ''' idMaterial, idAlmacen, CantidadValida, desLinea and NomAlmacen from each row.
    ''' </summary>
    Private dtFS As New DataTable
    ''' <summary>
    ''' Runs every query and statement of this form, always with tipoAcceso.Normal.
    ''' </summary>
    Private negficha As New NEGFichas.General
    Private StrExis As String

    ''' <summary>
    ''' Keeps a reference to the caller's table; this form only reads it and never changes it.
    ''' </summary>
    Public Sub New(ByVal dtFilasSeleccionadas As DataTable)

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        dtFS = dtFilasSeleccionadas
    End Sub

    Private Sub FrmNSeries_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cargarGrid()
    End Sub

    Private Sub cargarGrid()

        'Columnas Tabla Temporal
        Dim dtTP As New DataTable
        ' Columns added without a type default to String, so ids and the -1 state are held as text
        ' and converted back to Integer implicitly when guardarSeriales reads them.
        dtTP.Columns.Add("idPedCompraLin")
        dtTP.Columns.Add("idMaterial")
        dtTP.Columns.Add("Material", GetType(String))
        dtTP.Columns.Add("idAlmacen")
        dtTP.Columns.Add("desAlmacen", GetType(String))
        dtTP.Columns.Add("NSerie", GetType(String))
        dtTP.Columns.Add("idTipEstadoNSerie")
        dtTP.Columns.Add("desTipEstadoNSerie", GetType(String))

        Dim idMaterial As Integer
        Dim idPedLin As Integer

        Dim material As String
        Dim idAlmacen As Integer
        Dim desAlmacen As String

        Dim NSerie As String
        Dim idTipEstadoNSerie As Integer
        Dim desTipEstadoNSerie As String

        Dim bGestNSerie As Boolean
        Dim cVeces As Integer

        ' Example: two selected lines, one tracked with CantidadValida 3 and one untracked, give
        ' three rows, all carrying the first line's ids.
        For i = 0 To dtFS.Rows.Count - 1
            idPedLin = dtFS.Rows(i).Item("idPedCompraLinea")
            idMaterial = dtFS.Rows(i).Item("idMaterial")
            idAlmacen = dtFS.Rows(i).Item("idAlmacen")
            'tiene marcado GestionNSerie
            bGestNSerie = ComprobarGestionNSerie(idMaterial, idAlmacen)

            If bGestNSerie = True Then

                ' A CantidadValida of 0 or less makes the inner loop run zero times, so that line
                ' adds no rows.
                cVeces = dtFS.Rows(i).Item("CantidadValida")

                For j = 0 To cVeces - 1
                    material = dtFS.Rows(i).Item("desLinea")
                    desAlmacen = dtFS.Rows(i).Item("NomAlmacen")
                    ' Placeholders: comprobarSeriales rejects the empty serial, and EstadoSerial
                    ' replaces the -1 state once a serial is typed.
                    NSerie = ""
                    idTipEstadoNSerie = -1
                    desTipEstadoNSerie = ""

                    dtTP.Rows.Add(idPedLin, idMaterial, material, idAlmacen, desAlmacen, NSerie, idTipEstadoNSerie, desTipEstadoNSerie)
                Next
            End If
        Next

        Me.GC.DataSource = dtTP

        ' The id columns are hidden but kept, because guardarSeriales reads them back from the
        ' bound table.
        GV.Columns("idPedCompraLin").Visible = False
        GV.Columns("idMaterial").Visible = False
        GV.Columns("idAlmacen").Visible = False
        GV.Columns("idTipEstadoNSerie").Visible = False

        GV.BestFitColumns()
    End Sub

    ''' <summary>
    ''' Returns True only when a MatAlmacen row exists for the pair and its GestionNumSerie is
    ''' non-null and true. A missing row, a null flag or a query error (after its message) all give
    ''' False, so the line gets no rows.
    ''' </summary>
    Private Function ComprobarGestionNSerie(ByVal idMat As Integer, ByVal idAlm As Integer)
        Dim dtDatos As New DataTable
        Dim bCheck As Boolean

        Try
            dtDatos = negficha.EjecutarSelect("SELECT * FROM MatAlmacen WHERE idMaterial=" & idMat & " AND idAlmacen=" & idAlm, NEGGeneral.General.tipoAcceso.Normal)
            If dtDatos.Rows.Count > 0 Then
                ' The DBNull test comes first because converting DBNull to Boolean would throw.
                If Not IsDBNull(dtDatos.Rows(0).Item("GestionNumSerie")) Then
                    If dtDatos.Rows(0).Item("GestionNumSerie") Then
                        bCheck = True
                    Else
                        bCheck = False
                    End If
                Else
                    bCheck = False
                End If
            Else
                'NO existe el material en el almacen
                bCheck = False
            End If

            Return bCheck
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ComprobarGestionNSerie", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Order matters: blank serials are rejected before null ids, and nothing is written unless
    ''' both checks pass.
    ''' </summary>
    Private Sub TBtnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnGuardar.Click
        Dim bValido As Boolean
        Dim bOperativo As Boolean

        'verificar todos los datos cumplimentados
        bValido = comprobarSeriales()

        If bValido = True Then
            bOperativo = comprobarDatos()
            If bOperativo = True Then
                'Operación guardar, se ha comprobado que no hay ningun dato como valor nulo.
                guardarSeriales()
            Else
                'operación cancelada
                MessageBox.Show("Existe algún tipo de problema con los campos: 'idMaterial, idAlmacen, idTipEstadoNSerie'.", _
                                    "Operación cancelada", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Else
            'operación cancelada, es obligatorio asignar todos los números de serie para poder continuar
            MessageBox.Show("Es obligatoria la asignación de todos los números de serie para poder continuar.", _
                                    "Operación cancelada", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub
    ''' <summary>
    ''' The edited row is the focused one when ValidateRow fires, which is why EstadoSerial works on
    ''' the focused row.
    ''' </summary>
    Private Sub GV_ValidateRow(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles GV.ValidateRow
        EstadoSerial()
    End Sub

    ''' <summary>
    ''' An empty serial leaves the state at -1. A typed serial sets state 0 with DISPONIBLE, the
    ''' same pair that comprobacionMatNSerie seeds into TipEstadoNSerie.
    ''' </summary>
    Private Sub EstadoSerial()
        If GV.GetFocusedRowCellValue("NSerie").ToString = "" Then
            Exit Sub
        Else
            GV.SetFocusedRowCellValue(GV.Columns("idTipEstadoNSerie"), 0)
            GV.SetFocusedRowCellValue(GV.Columns("desTipEstadoNSerie"), "DISPONIBLE")
        End If
    End Sub
    ''' <summary>
    ''' Returns True only when no row has an empty NSerie; a table with no rows passes.
    ''' </summary>
    Private Function comprobarSeriales()
        Dim dtTemp As New DataTable
        Dim contador As Integer = 0

        dtTemp = GC.DataSource
        For j As Integer = 0 To dtTemp.Rows.Count - 1
            Dim Nserial As String = dtTemp.Rows(j)("NSerie").ToString
            If Nserial = "" Then
                contador = contador + 1
            End If
        Next

        If contador = 0 Then
            Return True
        End If


        Return False

    End Function

    ''' <summary>
    ''' Checks every row without stopping at the first failure; a null in any of the three columns
    ''' of any row gives False.
    ''' </summary>
    Private Function comprobarDatos()
        Dim dtTemp As New DataTable
        Dim bValido As Boolean = True

        dtTemp = GC.DataSource

        For j As Integer = 0 To dtTemp.Rows.Count - 1

            If IsDBNull(dtTemp.Rows(j)("idMaterial")) Then
                bValido = False
            End If

            If IsDBNull(dtTemp.Rows(j)("idAlmacen")) Then
                bValido = False
            End If

            If IsDBNull(dtTemp.Rows(j)("idTipEstadoNSerie")) Then
                bValido = False
            End If

        Next

        If bValido = True Then
            Return True
        End If

        Return False

    End Function

    Private Sub guardarSeriales()
        Dim dtSerialTemp As New DataTable
        Dim dtDatos As New DataTable

        Try
            dtSerialTemp = GC.DataSource
            ' The column is added to the bound table itself and only once, so later saves reuse
            ' it. Rows start with DBNull there, which the error path relies on.
            If dtSerialTemp.Columns.Contains("Generado") = False Then
                dtSerialTemp.Columns.Add("Generado", GetType(Boolean))
            End If

            'Comprobamos que tenemos las tablas necesarios actualizadas
            comprobacionMatNSerie()

            Dim idMaxMatNSerie As Integer
            Dim idMatAlmacen As Integer
            Dim idMat As Integer
            Dim idAlm As Integer
            Dim nSerie As String
            Dim material As String
            Dim idTipEstadoNserie As Integer
            Dim bExiste As Boolean

            ' comprobacionMatNSerie has already run, so MatNSerie exists for both the duplicate
            ' query and the insert in this loop.
            For i = 0 To dtSerialTemp.Rows.Count - 1
                'ID PedCompraLin
                Dim idPedLin As Integer = dtSerialTemp.Rows(i).Item("idPedCompraLin")

                'Obtenemos el ID de AlCompraLin se necesita para el pase posterior de Pedido de Compra a Albaran
                dtDatos = negficha.EjecutarSelect("SELECT idAlCompraLin FROM AlCompraLin WHERE idPedCompraLinea=" & idPedLin & " ORDER BY idAlCompraLin DESC ", NEGGeneral.General.tipoAcceso.Normal)
                ' Ordering by idAlCompraLin descending picks the newest delivery line for the
                ' order line. If there is none, Rows(0) throws and the Catch below stops the loop.
                Dim idAlCompraLin As Integer = dtDatos.Rows(0).Item("idAlCompraLin")

                'Id Materialm Almacen, NSerie, TipEstadoNserie
                idMat = dtSerialTemp.Rows(i).Item("idMaterial")
                idAlm = dtSerialTemp.Rows(i).Item("idAlmacen")
                nSerie = dtSerialTemp.Rows(i).Item("NSerie").ToString
                idTipEstadoNserie = dtSerialTemp.Rows(i).Item("idTipEstadoNSerie")
                ' A row still at -1 was typed but not validated: its serial is new, so DISPONIBLE (0).
                If idTipEstadoNserie = -1 Then idTipEstadoNserie = 0

                ' Read again for each row, after any insert made earlier in this loop.
                idMaxMatNSerie = negficha.CalcularIdMaximo("MatNSerie", NEGGeneral.General.tipoAcceso.Normal)
                idMatAlmacen = MatAlmacen(idMat, idAlm)
                If idMatAlmacen = -1 Then
                    Throw New Exception("No existe la relación material-almacén para el material " & idMat & " y el almacén " & idAlm & ".")
                End If
                material = dtSerialTemp.Rows(i).Item("Material").ToString

                'comprobacion NSerie value, porque solo puede estar disponible una vez.
                bExiste = comprobarNSeriesExistentes(nSerie, idMatAlmacen)

                ' The check looks only at the database. Example: two rows with serial A for the
                ' same pair give one insert for the first row, then the second finds it, shows the
                ' message and stays in the table.
                If bExiste = True Then
                    'operación cancelada, el serial ya está dado de alta en esta relación de material-almacén
                    MessageBox.Show("El número de serie: " & nSerie & " para el material " _
                    & material & " ya se ha registrado anteriormente.", _
                                    "NSerie no valido.", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' False keeps the row in the table so the user can correct its serial.
                    dtSerialTemp.Rows(i).Item("Generado") = False

                Else
                    'insertamos los datos en la tabla MatNSerie
                    negficha.EjecutarSQL("INSERT INTO MatNSerie (idMatNSerie, idMatAlmacen, NSerie, idTipEstadoNSerie, idAlCompraLin) " & _
                                            "VALUES( " & idMaxMatNSerie & ", " & idMatAlmacen & ", '" & Replace(nSerie, "'", "''") & "', " & idTipEstadoNserie & ", " & idAlCompraLin & ")", NEGGeneral.General.tipoAcceso.Normal)

                    dtSerialTemp.Rows(i).Item("Generado") = True
                End If

            Next

            'Vaciamos la TP de las filas generadas
            For y As Integer = dtSerialTemp.Rows.Count - 1 To 0 Step -1
                ' Walking backwards means removing a row never shifts rows still to be visited.
                If dtSerialTemp.Rows(y).Item("Generado") Then
                    dtSerialTemp.Rows.Remove(dtSerialTemp.Rows(y))
                End If
            Next

            ' Any rows left held duplicate serials, so the form stays open for correction; it
            ' closes only when every row was saved.
            If dtSerialTemp.Rows.Count > 0 Then
                Exit Sub
            Else
                Me.Close()
            End If

        Catch ex As Exception
            ' Inserts made before the error stay in the database, so their rows are removed below
            ' to avoid sending them again on the next save.
            MessageBox.Show(ex.Message, "guardarSeriales", MessageBoxButtons.OK, MessageBoxIcon.Information)

            'Vaciamos la TP de las filas ya generadas antes del error
            If dtSerialTemp.Columns.Contains("Generado") Then
                For y As Integer = dtSerialTemp.Rows.Count - 1 To 0 Step -1
                    ' Rows the loop never reached still hold DBNull in Generado. AndAlso tests
                    ' that first, so no conversion from DBNull is tried.
                    If Not IsDBNull(dtSerialTemp.Rows(y).Item("Generado")) AndAlso dtSerialTemp.Rows(y).Item("Generado") Then
                        dtSerialTemp.Rows.Remove(dtSerialTemp.Rows(y))
                    End If
                Next
            End If

        End Try
    End Sub

    ''' <summary>
    ''' Looks names up in SQL Server's SysObjects. Creates MatNSerie when it is missing, and in both
    ''' branches creates TipEstadoNSerie if absent, seeded with states 0 to 6. It runs before every
    ''' save loop.
    ''' </summary>
    Private Sub comprobacionMatNSerie()
        Dim dtDatos As New DataTable

        dtDatos = negficha.EjecutarSelect("SELECT * FROM SysObjects WHERE name='MatNSerie'", NEGGeneral.General.tipoAcceso.Normal)

        If dtDatos.Rows.Count > 0 Then
            'tabla encontrada, comprobar si TipEstadoNSerie está creado para esta material
            dtDatos = negficha.EjecutarSelect("SELECT * FROM SysObjects WHERE name='TipEstadoNSerie'", NEGGeneral.General.tipoAcceso.Normal)

            If dtDatos.Rows.Count <= 0 Then
                'no esta creado, lo creamos sin borrar la tabla material
                negficha.EjecutarSQL("CREATE TABLE [dbo].[TipEstadoNSerie] ( [idTipEstadoNSerie] [int] NOT NULL , [desTipEstadoNSerie] [nvarchar] (50) NULL ) ON [PRIMARY]", NEGGeneral.General.tipoAcceso.Normal)
                negficha.EjecutarSQL("ALTER TABLE [dbo].[TipEstadoNSerie] WITH NOCHECK ADD CONSTRAINT [PK_TipEstadoNSerie] PRIMARY KEY  CLUSTERED ([idTipEstadoNSerie])  ON [PRIMARY] ", NEGGeneral.General.tipoAcceso.Normal)
                negficha.EjecutarSQL("INSERT INTO TipEstadoNSerie (idTipEstadoNSerie, desTipEstadoNSerie) VALUES(0, 'DISPONIBLE')", NEGGeneral.General.tipoAcceso.Normal)
                negficha.EjecutarSQL("INSERT INTO TipEstadoNSerie (idTipEstadoNSerie, desTipEstadoNSerie) VALUES(1, 'VENDIDO')", NEGGeneral.General.tipoAcceso.Normal)
                negficha.EjecutarSQL("INSERT INTO TipEstadoNSerie (idTipEstadoNSerie, desTipEstadoNSerie) VALUES(2, 'BAJA')", NEGGeneral.General.tipoAcceso.Normal)
                negficha.EjecutarSQL("INSERT INTO TipEstadoNSerie (idTipEstadoNSerie, desTipEstadoNSerie) VALUES(3, 'RESERVADO')", NEGGeneral.General.tipoAcceso.Normal)
                negficha.EjecutarSQL("INSERT INTO TipEstadoNSerie (idTipEstadoNSerie, desTipEstadoNSerie) VALUES(4, 'AVERIADO')", NEGGeneral.General.tipoAcceso.Normal)
                negficha.EjecutarSQL("INSERT INTO TipEstadoNSerie (idTipEstadoNSerie, desTipEstadoNSerie) VALUES(5, 'TRABAJANDO')", NEGGeneral.General.tipoAcceso.Normal)
                negficha.EjecutarSQL("INSERT INTO TipEstadoNSerie (idTipEstadoNSerie, desTipEstadoNSerie) VALUES(6, 'EN MANTENIMIENTO')", NEGGeneral.General.tipoAcceso.Normal)

            End If

        Else
            'tabla no encontrada, la creamos y comprobamos si TipEstadoNSerie está creado
            negficha.EjecutarSQL("CREATE TABLE [dbo].[MatNSerie] ( [idMatNSerie] [int] NOT NULL , [idMatAlmacen] [int] NULL , [NSerie] [nvarchar] (50) NULL , [idTipEstadoNSerie] [int] NULL , [idAlCompraLin] [int] NULL ) ON [PRIMARY]", NEGGeneral.General.tipoAcceso.Normal)
            ' The primary key on idMatNSerie makes an insert with a repeated id fail, which sends
            ' guardarSeriales into its Catch.
            negficha.EjecutarSQL("ALTER TABLE [dbo].[MatNSerie] WITH NOCHECK ADD CONSTRAINT [PK_MatNSerie] PRIMARY KEY  CLUSTERED ([idMatNSerie])  ON [PRIMARY] ", NEGGeneral.General.tipoAcceso.Normal)

            dtDatos = negficha.EjecutarSelect("SELECT * FROM SysObjects WHERE name='TipEstadoNSerie'", NEGGeneral.General.tipoAcceso.Normal)

            If dtDatos.Rows.Count <= 0 Then
                'no esta creado, lo creamos sin borrar la tabla material
                negficha.EjecutarSQL("CREATE TABLE [dbo].[TipEstadoNSerie] ( [idTipEstadoNSerie] [int] NOT NULL , [desTipEstadoNSerie] [nvarchar] (50) NULL ) ON [PRIMARY]", NEGGeneral.General.tipoAcceso.Normal)
                negficha.EjecutarSQL("ALTER TABLE [dbo].[TipEstadoNSerie] WITH NOCHECK ADD CONSTRAINT [PK_TipEstadoNSerie] PRIMARY KEY  CLUSTERED ([idTipEstadoNSerie])  ON [PRIMARY] ", NEGGeneral.General.tipoAcceso.Normal)
                negficha.EjecutarSQL("INSERT INTO TipEstadoNSerie (idTipEstadoNSerie, desTipEstadoNSerie) VALUES(0, 'DISPONIBLE')", NEGGeneral.General.tipoAcceso.Normal)
                negficha.EjecutarSQL("INSERT INTO TipEstadoNSerie (idTipEstadoNSerie, desTipEstadoNSerie) VALUES(1, 'VENDIDO')", NEGGeneral.General.tipoAcceso.Normal)
                negficha.EjecutarSQL("INSERT INTO TipEstadoNSerie (idTipEstadoNSerie, desTipEstadoNSerie) VALUES(2, 'BAJA')", NEGGeneral.General.tipoAcceso.Normal)
                negficha.EjecutarSQL("INSERT INTO TipEstadoNSerie (idTipEstadoNSerie, desTipEstadoNSerie) VALUES(3, 'RESERVADO')", NEGGeneral.General.tipoAcceso.Normal)
                negficha.EjecutarSQL("INSERT INTO TipEstadoNSerie (idTipEstadoNSerie, desTipEstadoNSerie) VALUES(4, 'AVERIADO')", NEGGeneral.General.tipoAcceso.Normal)
                negficha.EjecutarSQL("INSERT INTO TipEstadoNSerie (idTipEstadoNSerie, desTipEstadoNSerie) VALUES(5, 'TRABAJANDO')", NEGGeneral.General.tipoAcceso.Normal)
                negficha.EjecutarSQL("INSERT INTO TipEstadoNSerie (idTipEstadoNSerie, desTipEstadoNSerie) VALUES(6, 'EN MANTENIMIENTO')", NEGGeneral.General.tipoAcceso.Normal)

            End If

        End If

    End Sub

    ''' <summary>
    ''' With no MatAlmacen row, the function returns -1 and the caller stops the save.
    ''' </summary>
    Private Function MatAlmacen(ByVal idMat As Integer, ByVal idAlm As Integer)
        Dim dtDatos As New DataTable
        dtDatos = negficha.EjecutarSelect("SELECT * FROM MatAlmacen WHERE idMaterial=" & idMat & " AND idAlmacen=" & idAlm, NEGGeneral.General.tipoAcceso.Normal)

        If dtDatos.Rows.Count > 0 Then
            ' If several rows match, only the first one's idMatAlmacen is used.
            Dim idMatAlm As Integer = dtDatos.Rows(0).Item("idMatAlmacen")
            Return idMatAlm
        Else
            'no existe el material en este almacen
            Return -1
        End If

    End Function

    ''' <summary>
    ''' A match in any state counts, so a serial stored as VENDIDO or BAJA also blocks the insert.
    ''' Quotes are doubled as in the insert, so the searched text equals the stored text.
    ''' </summary>
    Private Function comprobarNSeriesExistentes(ByVal NSerie As String, ByVal idMatAlm As Integer)
        Dim dtDatos As New DataTable
        dtDatos = negficha.EjecutarSelect("SELECT * FROM MatNSerie WHERE idMatAlmacen=" & idMatAlm & " AND NSerie='" & Replace(NSerie, "'", "''") & "'", NEGGeneral.General.tipoAcceso.Normal)

        Dim bExiste As Boolean

        If dtDatos.Rows.Count > 0 Then
            bExiste = True
        Else
            bExiste = False
        End If

        Return bExiste
    End Function


End Class
