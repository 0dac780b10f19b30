''' <summary>
''' Lets the user add, view or delete the serial numbers tied to one purchase line, in a DevExpress
''' grid bound to a DataTable. Each constructor stores its inputs and sets Accion to "ADD", "VER" or
''' "DEL", and both FrmNSeries_Load and TBtnGuardar_Click branch on that value. In ADD mode the grid
''' gets one blank row per unit, ValidateRow stamps typed rows as DISPONIBLE, and saving checks the
''' rows, makes sure the tables exist, inserts each serial that is not already stored, and drops the
''' saved rows. In DEL mode the user ticks rows of the caller's table and their idMatNSerie rows are
''' deleted, while VER only shows a table. All database work goes through negficha against SQL
''' Server, and errors appear in message boxes titled with the method name instead of reaching the
''' caller.
''' </summary>
Public Class FrmNSeries
    ''' <summary>
    ''' Set only by the ADD and DEL constructors and read later by Load and the save paths. Cant is
    ''' the number of rows to create in ADD mode and a negative count of serials to remove in DEL
    ''' mode.
    ''' </summary>
    Dim idMAT, idALM, Cant, idACL As Integer
    Dim Mat, Alm, Accion As String
    Dim negficha As New NEGFichas.General
    ''' <summary>
    ''' Grid sources for VER and DEL; the grid is bound to the very DataTable object the caller
    ''' passed, so ticks made in DEL mode land in that table.
    ''' </summary>
    Dim dtVerNS, dtDelNS As New DataTable

#Region "Constructores"

    ''' <summary>
    ''' ADD mode: the material and warehouse ids and names are copied into every blank row by
    ''' cargarGrid, and idAlCompraLin is written into each inserted MatNSerie row.
    ''' </summary>
    Public Sub New(ByVal idMATerial As Integer, ByVal idALMacen As Integer, ByVal Cantidad As Integer, ByVal idAlCompraLin As Integer, ByVal material As String, ByVal Almacen As String)

        Try
            InitializeComponent()
            idMAT = idMATerial
            idALM = idALMacen
            Cant = Cantidad
            idACL = idAlCompraLin
            Mat = material
            Alm = Almacen
            Accion = "ADD"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CONSTRUCTOR ADD", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' VER mode: only the table is kept, and the grid shows it as given.
    ''' </summary>
    Public Sub New(ByVal dtVerNSeries As DataTable)

        Try
            InitializeComponent()
            dtVerNS = dtVerNSeries
            Accion = "VER"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CONSTRUCTOR VER", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' DEL mode: Cantidad arrives negative, and the table must carry idMatNSerie and a Seleccion
    ''' column that CBool can read.
    ''' </summary>
    Public Sub New(ByVal Cantidad As Integer, ByVal dtDelNseries As DataTable)

        Try
            InitializeComponent()
            Cant = Cantidad
            dtDelNS = dtDelNseries
            Accion = "DEL"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CONSTRUCTOR DEL", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

#End Region

#Region "Controles"

    Private Sub FrmNSeries_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Select Case Accion
                Case "VER"
                    LabelEx1.Text = "Los siguientes Nº Serie están asignados a esta linea."
                    cargarGridVer()
                Case "ADD"
                    LabelEx1.Text = "Los siguientes materiales tienen gestión Nº Serie. Asignelo a continuación del material."
                    cargarGrid()
                Case "DEL"
                    ' Turns the negative DEL quantity into the count to select, e.g. Cant = -3
                    ' gives Can = 3 in the label.
                    Dim Can As Integer = CInt(Cant * -1)
                    LabelEx1.Text = "Los siguientes Nº Serie están asignados a esta linea. Seleccione los " & Can & " NSerie que desea eliminar."
                    cargarGridDel()
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "LOAD", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Runs when an edited row is committed, so the state columns are filled before the user moves
    ''' on.
    ''' </summary>
    Private Sub GV_ValidateRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles GV.ValidateRow

        EstadoSerial()

    End Sub

    Private Sub TBtnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnGuardar.Click
        Try
            Select Case Accion
                Case "VER"
                    Me.Close()
                Case "ADD"
                    ' Checks run in a fixed order: every serial typed, then no null id in any row,
                    ' and only then the database writes.
                    Dim Verif As Boolean = comprobarSeriales()
                    If Verif = True Then

                        Dim Datos As Boolean = comprobarDatos()
                        If Datos = True Then

                            guardarSeriales()

                        Else
                            MessageBox.Show("Existe algún tipo de problema con los campos: 'idMaterial, idAlmacen, idTipEstadoNSerie'.", "Operación cancelada", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If

                    Else
                        MessageBox.Show("Es obligatoria la asignación de todos los números de serie para poder continuar.", "Operación cancelada", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If

                Case "DEL"
                    ' Selection count, deletion and closing are all decided inside
                    ' comprobarSeleccionados.
                    comprobarSeleccionados()
            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnGuardar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

#End Region

#Region "Métodos"

    Private Sub cargarGridVer()

        Try
            GC.DataSource = dtVerNS
            GV.BestFitColumns()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarGridVer", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Builds Cant identical rows that differ only in the serial the user types; Cant of zero or
    ''' less leaves the grid empty. Columns added without a type are String columns, so the -1 state
    ''' is stored as "-1" and turned back into a number by CInt when saving.
    ''' </summary>
    Private Sub cargarGrid()

        Dim dt As New DataTable
        Dim Serial As String
        Dim idEstadoSerial As Integer

        Try
            dt.Columns.Add("idAlCompraLin")
            dt.Columns.Add("idMaterial")
            dt.Columns.Add("Material", GetType(String))
            dt.Columns.Add("idAlmacen")
            dt.Columns.Add("Almacen", GetType(String))
            dt.Columns.Add("Número de Serie", GetType(String))
            dt.Columns.Add("idTipEstadoNSerie")
            dt.Columns.Add("Estado NSerie", GetType(String))

            For i As Integer = 0 To Cant - 1
                Serial = ""
                idEstadoSerial = -1
                Dim EstadoSerie As String = ""
                dt.Rows.Add(idACL, idMAT, Mat, idALM, Alm, Serial, idEstadoSerial, EstadoSerie)
            Next

            GC.DataSource = dt
            ' The id columns are hidden but stay in the table, because comprobarDatos and
            ' guardarSeriales read them from GC.DataSource.
            GV.Columns("idAlCompraLin").Visible = False
            GV.Columns("idMaterial").Visible = False
            GV.Columns("idAlmacen").Visible = False
            GV.Columns("idTipEstadoNSerie").Visible = False
            GV.BestFitColumns()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub cargarGridDel()

        Try
            ' Rebinding the same table shows its current contents, including any Seleccion ticks
            ' already made.
            GC.DataSource = dtDelNS
            GV.Columns("idMatNSerie").Visible = False
            GV.BestFitColumns()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarGridDel", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' A non-empty serial gets state 0 and the text DISPONIBLE, the same code comprobacionMatNSerie
    ''' seeds into TipEstadoNSerie; an empty serial is left at -1 with an empty state text.
    ''' </summary>
    Private Sub EstadoSerial()

        Try
            Dim Ser As String = GV.GetFocusedRowCellValue("Número de Serie").ToString
            If Ser = "" Then

            Else
                GV.SetFocusedRowCellValue(GV.Columns("idTipEstadoNSerie"), 0)
                GV.SetFocusedRowCellValue(GV.Columns("Estado NSerie"), "DISPONIBLE")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EstadoSerial", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Counts rows whose serial is empty and returns True only when that count is zero, so an empty
    ''' table also passes; any error shows a message and returns False.
    ''' </summary>
    Private Function comprobarSeriales()

        Dim dt As New DataTable
        Dim Serie As String
        Dim b As Integer

        Try
            b = 0
            dt = GC.DataSource
            For i As Integer = 0 To dt.Rows.Count - 1
                Serie = dt.Rows(i).Item("Número de Serie").ToString
                If Serie = "" Then
                    b = b + 1
                End If
            Next

            If b = 0 Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarSeriales", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Returns False if any row has a DBNull material, warehouse or state id, and True for an empty
    ''' table; the rows built by cargarGrid put a value in all three.
    ''' </summary>
    Private Function comprobarDatos() 'ID ALMACEN, ID MATERIAL, ESTADO NSERIE

        Dim dt As New DataTable
        Dim b As Boolean

        Try
            b = True
            dt = GC.DataSource
            For i As Integer = 0 To dt.Rows.Count - 1
                If IsDBNull(dt.Rows(i).Item("idMaterial")) Then
                    b = False
                End If
                If IsDBNull(dt.Rows(i).Item("idAlmacen")) Then
                    b = False
                End If
                If IsDBNull(dt.Rows(i).Item("idTipEstadoNSerie")) Then
                    b = False
                End If
            Next

            If b = True Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarDatos", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Inserts one MatNSerie row per grid row and marks each row in a Generado column, True when
    ''' inserted and False when the serial already existed, then removes the inserted rows from the
    ''' grid. The form closes only when every row was saved, so the rows left behind are the
    ''' rejected ones for the user to correct and save again.
    ''' </summary>
    Private Sub guardarSeriales() 'ID ALMACEN, ID MATERIAL, NSERIE, ESTADO NSERIE

        Dim dtGrid, dtError As New DataTable
        Dim Buscado As String = "NO_EXISTE"
        Dim Serie As String
        Dim idMatNSerie, idMatAlm, idTipEstadoSerial As Integer
        Dim Repetido As Boolean

        Try
            dtGrid = GC.DataSource
            ' The column is added only on the first save; later attempts reuse it because the same
            ' table stays bound to the grid.
            If Not dtGrid.Columns.Contains("Generado") Then
                dtGrid.Columns.Add("Generado", GetType(Boolean))
            End If
            ' The tables are checked before the first insert so MatNSerie and TipEstadoNSerie
            ' exist when they are written.
            comprobacionMatNSerie()

            For i As Integer = 0 To dtGrid.Rows.Count - 1
                Serie = dtGrid.Rows(i).Item("Número de Serie").ToString
                idTipEstadoSerial = CInt(dtGrid.Rows(i).Item("idTipEstadoNSerie"))
                ' A row still at -1 was typed but not validated: its serial is new, so DISPONIBLE (0).
                If idTipEstadoSerial = -1 Then idTipEstadoSerial = 0
                ' Requested again for each row, after the previous row's INSERT has run.
                idMatNSerie = negficha.CalcularIdMaximo("MatNSerie", NEGGeneral.General.tipoAcceso.SQLServer)
                ' When no MatAlmacen row matches, MatAlmacen returns -1 and the save stops.
                idMatAlm = MatAlmacen(idMAT, idALM)
                If idMatAlm = -1 Then
                    Throw New Exception("No existe la relación material-almacén para el material " & idMAT & " y el almacén " & idALM & ".")
                End If
                Mat = dtGrid.Rows(i).Item("Material").ToString

                ' The lookup only covers serials already in the database. If the same serial is
                ' typed twice in the grid, the first copy is inserted before the second is
                ' checked, so the second is reported as repeated.
                Repetido = comprobarNSeriesExistentes(Serie, idMatAlm)

                If Repetido = True Then
                    MessageBox.Show("El número de serie: " & Serie & " para el material " & Mat & " ya se ha registrado anteriormente.", "NSerie no valido.", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    dtGrid.Rows(i).Item("Generado") = False
                Else
                    ' Single quotes in the serial are doubled inside the SQL literal; the ids are
                    ' integers and are concatenated directly.
                    negficha.EjecutarSQL("INSERT INTO MatNSerie (idMatNSerie, idMatAlmacen, NSerie, idTipEstadoNSerie, idAlCompraLin) VALUES( " & idMatNSerie & ", " & idMatAlm & ", '" & Replace(Serie, "'", "''") & "', " & idTipEstadoSerial & ", " & idACL & ")", NEGGeneral.General.tipoAcceso.SQLServer)
                    dtGrid.Rows(i).Item("Generado") = True
                End If

            Next

            ' Walks from the last row to the first so that removing row 3 of 5 does not shift row
            ' 4 into an index the loop has yet to visit.
            For Drw As Integer = dtGrid.Rows.Count - 1 To 0 Step -1
                If CBool(dtGrid.Rows(Drw).Item("Generado")) = True Then
                    dtGrid.Rows.Remove(dtGrid.Rows(Drw))
                End If
            Next

            ' Rows still present are the ones marked Generado = False.
            If dtGrid.Rows.Count > 0 Then

            Else
                Close()
            End If

        Catch ex As Exception
            ' Rows inserted before the failure are removed so a retry does not insert them again.
            ' Rows the loop never reached keep DBNull in Generado and stay in the grid.
            MessageBox.Show(ex.Message, "guardarSeriales", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If dtGrid IsNot Nothing AndAlso dtGrid.Columns.Contains("Generado") Then
                For Drw As Integer = dtGrid.Rows.Count - 1 To 0 Step -1
                    If Not IsDBNull(dtGrid.Rows(Drw).Item("Generado")) AndAlso CBool(dtGrid.Rows(Drw).Item("Generado")) = True Then
                        dtGrid.Rows.Remove(dtGrid.Rows(Drw))
                    End If
                Next
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Looks each table up by name in SysObjects and creates whichever is missing. TipEstadoNSerie
    ''' is seeded with codes 0 to 6 both when it is missing beside an existing MatNSerie and when
    ''' both tables are missing, and errors only show a message, so the save continues.
    ''' </summary>
    Private Sub comprobacionMatNSerie()

        Dim Buscado As New DataTable

        Try
            Buscado = negficha.EjecutarSelect("SELECT * FROM SysObjects WHERE name='MatNSerie'", NEGGeneral.General.tipoAcceso.SQLServer)
            If Buscado.Rows.Count > 0 Then
                Buscado = negficha.EjecutarSelect("SELECT * FROM SysObjects WHERE name='TipEstadoNSerie'", NEGGeneral.General.tipoAcceso.SQLServer)
                If Buscado.Rows.Count > 0 Then

                Else
                    negficha.EjecutarSQL("CREATE TABLE [dbo].[TipEstadoNSerie] ( [idTipEstadoNSerie] [int] NOT NULL , [desTipEstadoNSerie] [nvarchar] (50) NULL ) ON [PRIMARY]", NEGGeneral.General.tipoAcceso.SQLServer)
                    negficha.EjecutarSQL("ALTER TABLE [dbo].[TipEstadoNSerie] WITH NOCHECK ADD CONSTRAINT [PK_TipEstadoNSerie] PRIMARY KEY  CLUSTERED ([idTipEstadoNSerie])  ON [PRIMARY] ", NEGGeneral.General.tipoAcceso.SQLServer)
                    negficha.EjecutarSQL("INSERT INTO TipEstadoNSerie (idTipEstadoNSerie, desTipEstadoNSerie) VALUES(0, 'DISPONIBLE')", NEGGeneral.General.tipoAcceso.SQLServer)
                    negficha.EjecutarSQL("INSERT INTO TipEstadoNSerie (idTipEstadoNSerie, desTipEstadoNSerie) VALUES(1, 'VENDIDO')", NEGGeneral.General.tipoAcceso.SQLServer)
                    negficha.EjecutarSQL("INSERT INTO TipEstadoNSerie (idTipEstadoNSerie, desTipEstadoNSerie) VALUES(2, 'BAJA')", NEGGeneral.General.tipoAcceso.SQLServer)
                    negficha.EjecutarSQL("INSERT INTO TipEstadoNSerie (idTipEstadoNSerie, desTipEstadoNSerie) VALUES(3, 'RESERVADO')", NEGGeneral.General.tipoAcceso.SQLServer)
                    negficha.EjecutarSQL("INSERT INTO TipEstadoNSerie (idTipEstadoNSerie, desTipEstadoNSerie) VALUES(4, 'AVERIADO')", NEGGeneral.General.tipoAcceso.SQLServer)
                    negficha.EjecutarSQL("INSERT INTO TipEstadoNSerie (idTipEstadoNSerie, desTipEstadoNSerie) VALUES(5, 'TRABAJANDO')", NEGGeneral.General.tipoAcceso.SQLServer)
                    negficha.EjecutarSQL("INSERT INTO TipEstadoNSerie (idTipEstadoNSerie, desTipEstadoNSerie) VALUES(6, 'EN MANTENIMIENTO')", NEGGeneral.General.tipoAcceso.SQLServer)
                End If
            Else
                ' MatNSerie is created with the same five columns that the INSERT in
                ' guardarSeriales writes.
                negficha.EjecutarSQL("CREATE TABLE [dbo].[MatNSerie] ( [idMatNSerie] [int] NOT NULL , [idMatAlmacen] [int] NULL , [NSerie] [nvarchar] (50) NULL , [idTipEstadoNSerie] [int] NULL , [idAlCompraLin] [int] NULL ) ON [PRIMARY]", NEGGeneral.General.tipoAcceso.SQLServer)
                negficha.EjecutarSQL("ALTER TABLE [dbo].[MatNSerie] WITH NOCHECK ADD CONSTRAINT [PK_MatNSerie] PRIMARY KEY  CLUSTERED ([idMatNSerie])  ON [PRIMARY] ", NEGGeneral.General.tipoAcceso.SQLServer)

                Buscado = negficha.EjecutarSelect("SELECT * FROM SysObjects WHERE name='TipEstadoNSerie'", NEGGeneral.General.tipoAcceso.SQLServer)
                If Buscado.Rows.Count > 0 Then

                Else
                    negficha.EjecutarSQL("CREATE TABLE [dbo].[TipEstadoNSerie] ( [idTipEstadoNSerie] [int] NOT NULL , [desTipEstadoNSerie] [nvarchar] (50) NULL ) ON [PRIMARY]", NEGGeneral.General.tipoAcceso.SQLServer)
                    negficha.EjecutarSQL("ALTER TABLE [dbo].[TipEstadoNSerie] WITH NOCHECK ADD CONSTRAINT [PK_TipEstadoNSerie] PRIMARY KEY  CLUSTERED ([idTipEstadoNSerie])  ON [PRIMARY] ", NEGGeneral.General.tipoAcceso.SQLServer)
                    negficha.EjecutarSQL("INSERT INTO TipEstadoNSerie (idTipEstadoNSerie, desTipEstadoNSerie) VALUES(0, 'DISPONIBLE')", NEGGeneral.General.tipoAcceso.SQLServer)
                    negficha.EjecutarSQL("INSERT INTO TipEstadoNSerie (idTipEstadoNSerie, desTipEstadoNSerie) VALUES(1, 'VENDIDO')", NEGGeneral.General.tipoAcceso.SQLServer)
                    negficha.EjecutarSQL("INSERT INTO TipEstadoNSerie (idTipEstadoNSerie, desTipEstadoNSerie) VALUES(2, 'BAJA')", NEGGeneral.General.tipoAcceso.SQLServer)
                    negficha.EjecutarSQL("INSERT INTO TipEstadoNSerie (idTipEstadoNSerie, desTipEstadoNSerie) VALUES(3, 'RESERVADO')", NEGGeneral.General.tipoAcceso.SQLServer)
                    negficha.EjecutarSQL("INSERT INTO TipEstadoNSerie (idTipEstadoNSerie, desTipEstadoNSerie) VALUES(4, 'AVERIADO')", NEGGeneral.General.tipoAcceso.SQLServer)
                    negficha.EjecutarSQL("INSERT INTO TipEstadoNSerie (idTipEstadoNSerie, desTipEstadoNSerie) VALUES(5, 'TRABAJANDO')", NEGGeneral.General.tipoAcceso.SQLServer)
                    negficha.EjecutarSQL("INSERT INTO TipEstadoNSerie (idTipEstadoNSerie, desTipEstadoNSerie) VALUES(6, 'EN MANTENIMIENTO')", NEGGeneral.General.tipoAcceso.SQLServer)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobacionMatNSerie", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Returns the idMatAlmacen of the first MatAlmacen row matching the material and warehouse, or
    ''' -1 when there is no match or the query fails; the Function has no declared type, so the
    ''' caller's Integer variable takes the value.
    ''' </summary>
    Private Function MatAlmacen(ByVal idMat As Integer, ByVal idAlm As Integer)

        Dim dt As New DataTable
        Dim idMatAlmacen As Integer

        Try
            dt = negficha.EjecutarSelect("SELECT * FROM MatAlmacen WHERE idMaterial=" & idMat & " AND idAlmacen=" & idAlm, NEGGeneral.General.tipoAcceso.SQLServer)
            If dt.Rows.Count > 0 Then
                idMatAlmacen = CInt(dt.Rows(0).Item("idMatAlmacen"))
                Return idMatAlmacen
            End If
            Return -1
        Catch ex As Exception
            MessageBox.Show(ex.Message, "MatAlmacen", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return -1
        End Try

    End Function

    ''' <summary>
    ''' Returns True when this material-warehouse pair already stores the serial. On a query error
    ''' it returns False, and guardarSeriales then tries the insert.
    ''' </summary>
    Private Function comprobarNSeriesExistentes(ByVal NSerie As String, ByVal idMatAlm As Integer)

        Dim dt As New DataTable
        Dim Repetido As Boolean

        Try
            ' The serial's quotes are doubled in the same way as in the INSERT, so both statements
            ' compare the same text.
            dt = negficha.EjecutarSelect("SELECT * FROM MatNSerie WHERE idMatAlmacen=" & idMatAlm & " AND NSerie='" & Replace(NSerie, "'", "''") & "'", NEGGeneral.General.tipoAcceso.SQLServer)
            If dt.Rows.Count > 0 Then
                Repetido = True
            Else
                Repetido = False
            End If
            Return Repetido
        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarNSeriesExistentes", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Compares the number of ticked rows with the required count, e.g. Can = 3. Exactly 3 deletes
    ''' them and closes the form, 4 or more shows a message and deletes nothing, and 1 deletes that
    ''' one, asks for 2 more and rebinds the grid. A Seleccion value that CBool cannot read goes to
    ''' the catch.
    ''' </summary>
    Private Sub comprobarSeleccionados()

        Dim dtSel As New DataTable
        Dim Sel, Can As Integer

        Try
            dtSel = GC.DataSource
            Sel = 0
            Can = CInt(Cant * -1)
            For i As Integer = 0 To dtSel.Rows.Count - 1
                If CBool(dtSel.Rows(i).Item("Seleccion")) Then
                    Sel = Sel + 1
                End If
            Next

            If Sel = Can Then
                EliminarNSerie(dtSel)
                Me.Close()
            ElseIf Sel > Can Then
                MessageBox.Show("Ha de seleccionar solamente " & Can & " NSerie para eliminar.", "Cantidad no valida", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ElseIf Sel < Can Then
                EliminarNSerie(dtSel)
                MessageBox.Show("Ha de seleccionar aún " & CInt(Can - Sel) & " NSerie para eliminar.", "Cantidad insuficiente", MessageBoxButtons.OK, MessageBoxIcon.Information)
                cargarGridDel()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarSeleccionados", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Issues one DELETE by idMatNSerie for each ticked row. The DataTable rows themselves are not
    ''' removed, and an error stops the loop, so deletes already run stay done.
    ''' </summary>
    Private Sub EliminarNSerie(ByVal dtSel As DataTable)

        Dim idNSerial As Integer

        Try
            For Dr As Integer = 0 To dtSel.Rows.Count - 1
                If CBool(dtSel.Rows(Dr).Item("Seleccion")) Then
                    idNSerial = CInt(dtSel.Rows(Dr).Item("idMatNSerie"))
                    negficha.EjecutarSQL("DELETE FROM MatNSerie WHERE idMatNSerie=" & idNSerial, NEGGeneral.General.tipoAcceso.SQLServer)
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EliminarNSerie", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

#End Region

End Class
