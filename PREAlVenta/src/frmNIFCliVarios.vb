' Lets the user view and change the NIF stored in table CliVariosNIF for one delivery note
' (idAlVenta), and carries a changed NIF on to the orders, quotes and invoices linked to that
' note. On load, the stored NIF is read into the text box. On Aceptar, guardarNIF inserts a row if
' the note has none, or rewrites each row whose NIF differs and then runs actualizarTrazabilidad.
' That routine walks delivery-note lines to their orders, order lines to their quotes, and
' delivery-note lines to invoice lines, and writes one CliVariosNIF row for each order, quote or
' invoice id it reaches. The three class-level DataTables record which ids have already been
' written, and the order step must run before the quote step because the quote step reads the
' order ids collected by the order step.
Imports NEGFichas.General
Imports NEGGeneral.General
Imports ComponentFactory.Krypton.Toolkit

Public Class frmNIFCliVarios

    ''' <summary>
    ''' Key of the delivery note whose NIF is edited, set once in the constructor and used in every
    ''' query in the class. It stays 0 if InitializeComponent throws, because the assignment below
    ''' is then skipped.
    ''' </summary>
    Private idAlVenta As Integer
    Private negficha As New NEGFichas.General
    ''' <summary>
    ''' Ids of quotes already given the new NIF in the current actualizarTrazabilidad run, in a
    ''' single column "idPRUti" that is added on first use.
    ''' </summary>
    Private dtPREUtilizados As New DataTable
    ''' <summary>
    ''' Ids of invoices already given the new NIF in the current run, in column "idFVUti".
    ''' </summary>
    Private dtFVUtilizados As New DataTable
    ''' <summary>
    ''' Ids of orders already given the new NIF in the current run, in column "idPVUti".
    ''' actualizarPresupuesto also reads it to find which orders to walk.
    ''' </summary>
    Private dtPVUtilizados As New DataTable

    Public Sub New(ByVal pidTabla As Integer)
        Try
            InitializeComponent()
            idAlVenta = pidTabla
        Catch ex As Exception
            ' A failure here only shows a message, so the form can still open with idAlVenta left
            ' at 0.
            MessageBox.Show(ex.Message, "CONSTRUCTOR", MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub frmNIFCliVarios_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        comprobarNIF()
    End Sub

    Private Sub comprobarNIF()
        Dim DtAux As New DataTable
        Try
            ' Only the first matching row is shown. If the note has no CliVariosNIF row, the text
            ' box keeps its design-time text.
            DtAux = negficha.EjecutarSelect("SELECT * FROM CliVariosNIF WHERE idAlVenta=" & idAlVenta, tipoAcceso.Normal)
            If DtAux.Rows.Count > 0 Then
                txtNIFCliVarios.Text = DtAux.Rows(0).Item("NIF").ToString
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarNIF", MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub TBtnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click
        guardarNIF()
    End Sub

    Private Sub TBtnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnCerrar.Click
        Me.Close()
    End Sub

    'NIF preparado para incluirlo en una sentencia SQL
    Private Function NIFSql() As String
        ' Doubles every single quote so the text can sit inside a quoted SQL literal. For example,
        ' O'B becomes O''B.
        Return Replace(txtNIFCliVarios.Text, "'", "''")
    End Function

    Private Sub guardarNIF()
        Dim DtAux As New DataTable
        Dim DtAux1 As New DataTable
        Dim lCont As Integer
        Dim idCliVariosNIF As Integer
        Try
            ' If a row with exactly this NIF already exists for the note, nothing is written and
            ' the form just closes.
            DtAux = negficha.EjecutarSelect("SELECT * FROM CliVariosNIF WHERE NIF='" & NIFSql() & "' AND idAlVenta=" & idAlVenta, tipoAcceso.Normal)
            If DtAux.Rows.Count <= 0 Then
                'Actualizamos NIF en tabla relacin entre fichas y CliVariosNIF
                DtAux1 = negficha.EjecutarSelect("SELECT * FROM CliVariosNIF WHERE idAlVenta=" & idAlVenta, tipoAcceso.Normal)
                ' Every row for the note whose NIF differs from the text box is rewritten.
                ' actualizarTrazabilidad runs once per rewritten row, and it clears its id lists
                ' at the start of each run.
                If DtAux1.Rows.Count > 0 Then
                    For lCont = 0 To DtAux1.Rows.Count - 1
                        If DtAux1.Rows(lCont).Item("NIF").ToString <> txtNIFCliVarios.Text Then
                            ' The comparison on the line above uses the raw text, while the stored
                            ' value uses NIFSql, so the quote doubling applies only to what is
                            ' written.
                            negficha.EjecutarSQL("UPDATE CliVariosNIF SET NIF='" & NIFSql() & "' WHERE idCliVariosNIF=" & DtAux1.Rows(lCont).Item("idCliVariosNIF"), tipoAcceso.Normal)
                            ' Runs only on this update path. A first-time insert for the note does
                            ' not touch orders, quotes or invoices.
                            actualizarTrazabilidad()
                        End If
                    Next
                Else
                    'Obtengo Id mximo de CliVariosNIF
                    idCliVariosNIF = negficha.CalcularIdMaximo("CliVariosNIF", tipoAcceso.Normal)
                    'Insertamos nuevo NIF en la nueva tabla
                    negficha.EjecutarSQL("INSERT INTO CliVariosNIF (idCliVariosNIF, NIF, idAlVenta) VALUES(" & idCliVariosNIF & ", '" & NIFSql() & "', " & idAlVenta & ") ", tipoAcceso.Normal)
                End If

            End If

            ' Reached only when no exception escaped. The actualizar* methods catch their own
            ' errors, so the form still closes after any of them fails.
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "guardarNIF", MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub actualizarTrazabilidad()
        ' DataTable.Clear removes the rows but keeps the columns, so each actualizar* method
        ' checks for its column before adding it.
        dtPVUtilizados.Clear()
        dtPREUtilizados.Clear()
        dtFVUtilizados.Clear()

        ' Must come first: actualizarPresupuesto iterates over the order ids that this call stores
        ' in dtPVUtilizados.
        actualizarPedVenta()

        actualizarPresupuesto()

        actualizarFaVenta()
    End Sub

    ''' <summary>
    ''' Follows each delivery-note line to its order line and then to its order, and gives each
    ''' distinct order a CliVariosNIF row holding the new NIF. An existing row for the order is
    ''' updated, and if there is none a new one is inserted. For example, if the lines lead to
    ''' orders 7, 7 and 9, order 7 is written once and recorded, its second occurrence is skipped,
    ''' and then order 9 is written.
    ''' </summary>
    Private Sub actualizarPedVenta()
        Dim dtAux As New DataTable
        Dim dtAux1 As DataTable
        Dim idPedVentalinea As Integer
        Dim idPedVenta As Integer
        Dim lCont As Integer
        Dim lExiste As Boolean
        Dim dtPVUpdate As DataTable
        Dim idCliVariosNIFIns As Integer
        Dim dtPVInsert As DataTable
        Dim lind1 As Integer

        Try
            If Not dtPVUtilizados.Columns.Contains("idPVUti") Then dtPVUtilizados.Columns.Add("idPVUti")
            dtAux = negficha.EjecutarSelect("SELECT * FROM AlVentalin WHERE idAlVenta=" & idAlVenta, tipoAcceso.Normal)
            If dtAux.Rows.Count > 0 Then
                For lCont = 0 To dtAux.Rows.Count - 1
                    ' This empty table is replaced on the next assignment. It is not used on its
                    ' own.
                    dtAux1 = New DataTable
                    ' Each delivery note line points to its order line. Lines without an order
                    ' line are skipped.
                    If IsDBNull(dtAux.Rows(lCont).Item("idPedVentalinea")) Then Continue For
                    idPedVentalinea = dtAux.Rows(lCont).Item("idPedVentalinea")
                    dtAux1 = negficha.EjecutarSelect("SELECT * FROM PedVentaLinea WHERE idPedVentaLinea=" & idPedVentalinea, tipoAcceso.Normal)
                    If dtAux1.Rows.Count > 0 Then
                        idPedVenta = dtAux1.Rows(0).Item("idPedVenta")
                        'Miro si he utilizado el idpedVenta
                        If dtPVUtilizados.Rows.Count > 0 Then
                            ' lExiste stays True only while idPedVenta is not yet in
                            ' dtPVUtilizados. Finding the id sets it to False, so the order is
                            ' skipped.
                            lExiste = True
                            For lind1 = 0 To dtPVUtilizados.Rows.Count - 1
                                If dtPVUtilizados.Rows(lind1).Item("idPVUti") = idPedVenta Then
                                    lExiste = False
                                End If
                            Next
                            If lExiste Then
                                dtPVUpdate = New DataTable
                                ' Checks whether the order already has its own CliVariosNIF row,
                                ' so it is updated rather than given a second one.
                                dtPVUpdate = negficha.EjecutarSelect("SELECT * FROM CliVariosNIF WHERE idPedVenta=" & idPedVenta, tipoAcceso.Normal)
                                If dtPVUpdate.Rows.Count > 0 Then
                                    negficha.EjecutarSQL("UPDATE CliVariosNIF SET NIF='" & NIFSql() & "' WHERE idPedVenta=" & idPedVenta, tipoAcceso.Normal)
                                    dtPVUtilizados.Rows.Add(New Object() {idPedVenta})
                                Else
                                    'Obtengo Id mximo de la tabla CliVariosNIF
                                    idCliVariosNIFIns = negficha.CalcularIdMaximo("CliVariosNIF", tipoAcceso.Normal)
                                    'Inserto registro con nuevo nif
                                    negficha.EjecutarSQL("INSERT INTO CliVariosNIF (idCliVariosNIF, NIF, idPedVenta) VALUES(" & idCliVariosNIFIns & ", '" & NIFSql() & "', " & idPedVenta & ") ", tipoAcceso.Normal)
                                    dtPVUtilizados.Rows.Add(New Object() {idPedVenta})
                                End If
                            End If
                        Else
                            dtPVInsert = New DataTable
                            dtPVInsert = negficha.EjecutarSelect("SELECT * FROM CliVariosNIF WHERE idPedVenta=" & idPedVenta, tipoAcceso.Normal)
                            If dtPVInsert.Rows.Count > 0 Then
                                'Actualizo Nif 
                                negficha.EjecutarSQL("UPDATE CliVariosNIF SET NIF='" & NIFSql() & "' WHERE idPedVenta=" & idPedVenta, tipoAcceso.Normal)
                                dtPVUtilizados.Rows.Add(New Object() {idPedVenta})
                            Else
                                'Obtengo Id mximo de la tabla CliVariosNIF
                                idCliVariosNIFIns = negficha.CalcularIdMaximo("CliVariosNIF", tipoAcceso.Normal)
                                'Inserto registro con nuevo nif
                                negficha.EjecutarSQL("INSERT INTO CliVariosNIF (idCliVariosNIF, NIF, idPedVenta) VALUES(" & idCliVariosNIFIns & ", '" & NIFSql() & "', " & idPedVenta & ") ", tipoAcceso.Normal)
                                dtPVUtilizados.Rows.Add(New Object() {idPedVenta})
                            End If
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "actualizarPedVenta", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Walks every order recorded by actualizarPedVenta, follows each of its lines to the quote
    ''' line and then to the quote, and updates or inserts one CliVariosNIF row per distinct quote.
    ''' If no orders were recorded, the outer loop does not run and nothing is written.
    ''' </summary>
    Private Sub actualizarPresupuesto()
        Dim dtAux As New DataTable
        Dim dtAux1 As DataTable
        Dim idPrelinea As Integer
        Dim idPresupuesto As Integer
        Dim lCont As Integer
        Dim lCont1 As Integer
        Dim lExiste As Boolean
        Dim lind As Integer
        Dim dtPREUpdate As DataTable
        Dim idCliVariosNIFIns As Integer
        Dim dtPREInsert As DataTable
        Try
            If Not dtPREUtilizados.Columns.Contains("idPRUti") Then dtPREUtilizados.Columns.Add("idPRUti")
            For lCont = 0 To dtPVUtilizados.Rows.Count - 1
                Dim idPVUti As Integer = dtPVUtilizados.Rows(lCont).Item("idPVUti")
                ' Reads all lines of the order, not only those reached from this delivery note, so
                ' every quote behind the order gets the new NIF.
                dtAux = negficha.EjecutarSelect("SELECT * FROM PedVentalinea WHERE idPedVenta=" & idPVUti, tipoAcceso.Normal)
                If dtAux.Rows.Count > 0 Then
                    For lCont1 = 0 To dtAux.Rows.Count - 1
                        dtAux1 = New DataTable
                        ' Each order line points to the quote line it came from. Lines without a
                        ' quote line are skipped.
                        If IsDBNull(dtAux.Rows(lCont1).Item("idPrelinea")) Then Continue For
                        idPrelinea = dtAux.Rows(lCont1).Item("idPrelinea")
                        dtAux1 = negficha.EjecutarSelect("SELECT * FROM Prelinea WHERE idPrelinea=" & idPrelinea, tipoAcceso.Normal)
                        If dtAux1.Rows.Count > 0 Then
                            idPresupuesto = dtAux1.Rows(0).Item("idPresupuesto")
                            'Miro si he utilizado el idPresupuesto
                            If dtPREUtilizados.Rows.Count > 0 Then
                                lExiste = True
                                For lind = 0 To dtPREUtilizados.Rows.Count - 1
                                    If dtPREUtilizados.Rows(lind).Item("idPRUti") = idPresupuesto Then
                                        lExiste = False
                                    End If
                                Next
                                If lExiste Then
                                    dtPREUpdate = New DataTable
                                    ' An existing quote row is updated. Otherwise, the next branch
                                    ' inserts a row keyed by CalcularIdMaximo.
                                    dtPREUpdate = negficha.EjecutarSelect("SELECT * FROM CliVariosNIF WHERE idPresupuesto=" & idPresupuesto, tipoAcceso.Normal)
                                    If dtPREUpdate.Rows.Count > 0 Then
                                        negficha.EjecutarSQL("UPDATE CliVariosNIF SET NIF='" & NIFSql() & "' WHERE idPresupuesto=" & idPresupuesto, tipoAcceso.Normal)
                                        dtPREUtilizados.Rows.Add(New Object() {idPresupuesto})
                                    Else
                                        'Obtengo Id mximo de la tabla CliVariosNIF
                                        idCliVariosNIFIns = negficha.CalcularIdMaximo("CliVariosNIF", tipoAcceso.Normal)
                                        'Inserto registro con nuevo nif
                                        negficha.EjecutarSQL("INSERT INTO CliVariosNIF (idCliVariosNIF, NIF, idPresupuesto) VALUES(" & idCliVariosNIFIns & ", '" & NIFSql() & "', " & idPresupuesto & ") ", tipoAcceso.Normal)
                                        dtPREUtilizados.Rows.Add(New Object() {idPresupuesto})
                                    End If
                                End If
                            Else
                                ' First quote of the run: no duplicate scan is needed, and the
                                ' result is only the same update-or-insert.
                                dtPREInsert = New DataTable
                                dtPREInsert = negficha.EjecutarSelect("SELECT * FROM CliVariosNIF WHERE idPresupuesto=" & idPresupuesto, tipoAcceso.Normal)
                                If dtPREInsert.Rows.Count > 0 Then
                                    negficha.EjecutarSQL("UPDATE CliVariosNIF SET NIF='" & NIFSql() & "' WHERE idPresupuesto=" & idPresupuesto, tipoAcceso.Normal)
                                    dtPREUtilizados.Rows.Add(New Object() {idPresupuesto})
                                Else
                                    'Obtengo Id mximo de la tabla CliVariosNIF
                                    idCliVariosNIFIns = negficha.CalcularIdMaximo("CliVariosNIF", tipoAcceso.Normal)
                                    'Inserto registro con nuevo nif
                                    negficha.EjecutarSQL("INSERT INTO CliVariosNIF (idCliVariosNIF, NIF, idPresupuesto) VALUES(" & idCliVariosNIFIns & ", '" & NIFSql() & "', " & idPresupuesto & ") ", tipoAcceso.Normal)
                                    dtPREUtilizados.Rows.Add(New Object() {idPresupuesto})
                                End If
                            End If
                        End If
                    Next
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "actualizarPresupuesto", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Finds the invoice lines that reference each delivery-note line, and updates or inserts one
    ''' CliVariosNIF row per distinct invoice. Unlike the order and quote steps, it has no separate
    ''' empty-list branch. The scan over an empty dtFVUtilizados runs zero times and leaves lExiste
    ''' True, so the first invoice is always written.
    ''' </summary>
    Private Sub actualizarFaVenta()
        Dim dtAux As New DataTable
        Dim dtAux1 As New DataTable
        Dim lExiste As Boolean
        Dim idFaVentaLin As Integer
        Dim lCont As Integer
        Dim dtFVenta As DataTable
        Dim lCont1 As Integer
        Dim idFaVenta As Integer
        Dim lind As Integer
        Dim dtFVUpdate As DataTable
        Dim idCliVariosNIFIns As Integer
        Try
            dtAux = negficha.EjecutarSelect("SELECT * FROM AlVentaLin WHERE idAlVenta=" & idAlVenta, tipoAcceso.Normal)
            If dtAux.Rows.Count > 0 Then
                ' The column is added only when the note has lines. With no lines, the method
                ' returns before touching dtFVUtilizados.
                If Not dtFVUtilizados.Columns.Contains("idFVUti") Then dtFVUtilizados.Columns.Add("idFVUti")
                For lCont = 0 To dtAux.Rows.Count - 1
                    ' Despite the variable name, this holds the delivery-note line key
                    ' idAlVentaLin, which is used to match FaVentaLin.idAlVentaLin.
                    idFaVentaLin = dtAux.Rows(lCont).Item("idAlVentaLin")
                    dtFVenta = New DataTable
                    dtFVenta = negficha.EjecutarSelect("SELECT * FROM FaVentaLin WHERE idAlVentaLin=" & idFaVentaLin, tipoAcceso.Normal)
                    If dtFVenta.Rows.Count > 0 Then
                        ' One delivery-note line can appear on several invoice lines. Each
                        ' distinct idFaVenta among them is written once.
                        For lCont1 = 0 To dtFVenta.Rows.Count - 1
                            lExiste = True
                            idFaVenta = dtFVenta.Rows(lCont1).Item("idFaVenta")
                            'Miro si he utilizado el idFaVenta
                            For lind = 0 To dtFVUtilizados.Rows.Count - 1
                                If dtFVUtilizados.Rows(lind).Item("idFVUti") = idFaVenta Then
                                    lExiste = False
                                End If
                            Next
                            If lExiste Then
                                dtFVUpdate = New DataTable
                                ' An invoice that already has a CliVariosNIF row is updated.
                                ' Otherwise, a new row is inserted with a key from
                                ' CalcularIdMaximo.
                                dtFVUpdate = negficha.EjecutarSelect("SELECT * FROM CliVariosNIF WHERE idFaVenta=" & idFaVenta, tipoAcceso.Normal)
                                If dtFVUpdate.Rows.Count > 0 Then
                                    negficha.EjecutarSQL("UPDATE CliVariosNIF SET NIF='" & NIFSql() & "' WHERE idFaVenta=" & idFaVenta, tipoAcceso.Normal)
                                    dtFVUtilizados.Rows.Add(New Object() {idFaVenta})
                                Else
                                    'Obtengo Id mximo de la tabla CliVariosNIF
                                    idCliVariosNIFIns = negficha.CalcularIdMaximo("CliVariosNIF", tipoAcceso.Normal)
                                    'Inserto registro con nuevo nif
                                    negficha.EjecutarSQL("INSERT INTO CliVariosNIF (idCliVariosNIF, NIF, idFaVenta) VALUES(" & idCliVariosNIFIns & ", '" & NIFSql() & "', " & idFaVenta & ") ", tipoAcceso.Normal)
                                    dtFVUtilizados.Rows.Add(New Object() {idFaVenta})
                                End If
                            End If
                        Next
                    End If
                Next
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "actualizarFaVenta", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class
