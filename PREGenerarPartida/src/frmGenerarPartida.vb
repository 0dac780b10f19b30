' Builds a batch ("partida") of MATPARTIDA rows from materials picked one at a time. Each material
' pick inserts a row with blank batch fields straight into the database, and the grid reloads only
' the newest rows. Confirming stamps every grid row with the batch number, date, supplier,
' quantity and type taken from the text boxes. The next batch number is the highest stored
' NUMPARTIDA plus one, or is typed in by hand when the table is empty. The grid's row count drives
' how many rows are reloaded, updated and deleted. Closing through either toolbar button deletes
' every row still in the grid.
Imports ComponentFactory.Krypton.Toolkit
Imports NEGGeneralAdvGrid
Imports NEGFichas
Imports PREHerramientaBuscar
Imports NEGGeneral


Public Class frmGenerarPartida
    Private NGSQL As New NEGGeneralAdvGrid.SQL
    Private NGFicha As New NEGFichas.General
    ''' <summary>
    ''' Created anew on each search click; its chosen id and description are read only after
    ''' ShowDialog returns.
    ''' </summary>
    Private FrmBuscar As PREHerramientaBuscar.FRMBuscar
    Private NGGeneral As New NEGGeneral.General

    ''' <summary>
    ''' Form-level working values for GenerarPartidas and the close handler; each loop pass
    ''' overwrites them, so they carry nothing between calls.
    ''' </summary>
    Private nFila As Integer
    Private idMatPartida As Integer
    Private idProveedor As Integer
    Private idMtrTipo As Integer
    Private Cantidad As Double

    ''' <summary>
    ''' The batch number is set before the grid is filled. The grid is filled by a stored procedure
    ''' that shares the form's Name, called with 0 and 'MATPARTIDA'.
    ''' </summary>
    Private Sub frmGenerarPartida_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ContTxTnumpartida()

            GC.DataSource = NGSQL.EjecutarSelect("EXEC " & Me.Name & " " & 0 & ",'" & "MATPARTIDA" & "'", NEGGeneralAdvGrid.Grid.tipoAcceso.Administrador)


        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Name.ToUpper, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub ContTxTnumpartida()
        Dim DTContNumPartida As DataTable
        ' Descending order puts the highest batch number in row 0, the only row read.
        DTContNumPartida = NGSQL.EjecutarSelect("SELECT NUMPARTIDA FROM MATPARTIDA ORDER BY NUMPARTIDA DESC", NEGGeneralAdvGrid.Grid.tipoAcceso.Administrador)

        ' With no rows, TxTnumpartida is left untouched and the initial-counter box is shown so
        ' the user can supply a starting number.
        If DTContNumPartida.Rows.Count < 1 Then

            GBContInicial.Visible = True

        Else
            ' For example, a highest NUMPARTIDA of 41 puts 42 in the text box.
            TxTnumpartida.Text = DTContNumPartida.Rows(0)("NUMPARTIDA") + 1

        End If

    End Sub

    ''' <summary>
    ''' One handler serves three buttons. The upper-cased Tag of the clicked button picks the id
    ''' column and display column that the search dialog returns.
    ''' </summary>
    Private Sub Busqueda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btnproveedortaller.Click, BtnMaterial.Click, BtnmtrtipoPartidas.Click
        Dim strFulLFi As String
        Dim strLocFil As String
        Try
            Dim strBuscarRef As String = CType(sender, KryptonButton).Tag.ToString.ToUpper


            If strBuscarRef = "MATERIAL" Then
                strLocFil = "IDMATERIAL"
                strFulLFi = "DESCRIPCION"
            ElseIf strBuscarRef = "PROVEEDORTALLER" Then
                strLocFil = "IDPROVEEDOR"
                strFulLFi = "NOMBRE"
            ElseIf strBuscarRef = "MTRTIPO" Then
                strLocFil = "IDMTRTIPO"
                strFulLFi = "TIPO"
            End If

            ' The search list comes from the form's stored procedure, called with 0 and the
            ' button's Tag as written.
            FrmBuscar = New PREHerramientaBuscar.FRMBuscar(strLocFil, strFulLFi, "EXEC " & Me.Name & " 0,'" & CType(sender, KryptonButton).Tag.ToString & "'", "", "", Nothing)

            FrmBuscar.ShowDialog(Me)

            ' An empty id means the dialog closed without a selection, so nothing changes.
            If FrmBuscar.DevolverColID <> "" Then
                Select Case strLocFil.ToUpper.ToString
                    Case "IDMATERIAL"
                        ' A material pick writes a database row at once. Supplier and type picks
                        ' only fill text boxes, which GenerarPartidas reads later.
                        AñadirMaterialAdvancedGrid(FrmBuscar.DevolverColID)
                    Case "IDPROVEEDOR"
                        proveedortaller_0.Text = FrmBuscar.DevolverColID
                        proveedortaller_1.Text = FrmBuscar.DevolverColDesc
                    Case "IDMTRTIPO"
                        mtrtipo_1.Text = FrmBuscar.DevolverColID
                        mtrtipo_2.Text = FrmBuscar.DevolverColDesc
                End Select
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnMaterial_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the focused row in the database, then reloads one row fewer. For example, with 5
    ''' rows shown it deletes one and reloads TOP 4.
    ''' </summary>
    Private Sub BtnEliminar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnEliminar.Click
        Try
            MatPartida_Delete(CType(GV.GetRowCellValue(GV.FocusedRowHandle, "IDMATPARTIDA"), Integer))
            VisualizarMaterialesGrid(GV.RowCount - 1)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnEliminar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub LimpiarCajas()
        Try
            Dim contr As Object
            ' Only direct children of Panel1 are visited, so text boxes nested in other containers
            ' keep their text.
            For Each contr In Me.Panel1.Controls
                If TypeOf (contr) Is CLPTextBox.TextBoxEx Then
                    contr.text = ""
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "LimpiarCajas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the material's weave, composition and model, then inserts a MATPARTIDA row with an
    ''' empty number and date, supplier -1, quantity 0 and type 0. It then reloads one more row than
    ''' before so the new row appears. Because MatPartida_Insert rethrows, a failed insert skips the
    ''' reload.
    ''' </summary>
    Private Sub AñadirMaterialAdvancedGrid(ByVal pidMaterial As Integer)

        Dim dtDatosMaterial As New DataTable

        Try
            ' Rows(0) needs the procedure to return at least one row; if it returns none, the
            ' error is caught below.
            dtDatosMaterial = NGSQL.EjecutarSelect("EXEC " & Me.Name & " " & pidMaterial & ",'DATOS_MATERIAL'", NEGGeneralAdvGrid.Grid.tipoAcceso.Administrador)
            idMatPartida = NGFicha.CalcularIdMaximo("MATPARTIDA", NEGGeneral.General.tipoAcceso.Administrador)
            MatPartida_Insert(idMatPartida, pidMaterial, "", "", -1, dtDatosMaterial.Rows(0)("idTipTejido"), dtDatosMaterial.Rows(0)("idTipComposicion"), dtDatosMaterial.Rows(0)("Modelo"), 0, 0)
            VisualizarMaterialesGrid(GV.RowCount + 1)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "AñadirMaterialAdvancedGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

    ''' <summary>
    ''' pTop keeps only the newest rows by idMatPartida, and this is how the grid limits itself to
    ''' the current batch. For example, 3 rows shown plus one insert reloads TOP 4. The LEFT joins
    ''' keep rows whose material, weave or composition lookup has no match.
    ''' </summary>
    Private Sub VisualizarMaterialesGrid(ByVal pTop As Integer)
        Try
            Dim strSQL As String

            strSQL = "SELECT TOP " & pTop & _
                     "     MATPARTIDA.IDMATPARTIDA, " & _
                     "   MATPARTIDA.IDMATERIAL, " & _
                     "   MATERIAL.DESCRIPCION, " & _
                     "   MatPartida.idTipTejido, " & _
                     "   TipTejido.desTipTejido AS TEJIDO, " & _
                     "   MATPARTIDA.idTipCOMPOSICION, " & _
                     "   TipComposicion.desTipCOMPOSICION as COMPOSICION, " & _
                     "   MATPARTIDA.MODELO " & _
                     " FROM  " & _
                     "   MatPartida LEFT OUTER JOIN " & _
                     "   Material ON MatPartida.idMaterial = Material.idMaterial LEFT OUTER JOIN " & _
                     "   TipComposicion ON MatPartida.idTipComposicion = TipComposicion.idTipComposicion LEFT OUTER JOIN " & _
                     "   TipTejido ON MatPartida.idTipTejido = TipTejido.idTipTejido " & _
                     "   ORDER BY MatPartida.idMatPartida DESC"
            GC.DataSource = NGSQL.EjecutarSelect(strSQL, NEGGeneralAdvGrid.Grid.tipoAcceso.Administrador)


            ' Id columns are hidden but stay in the data source, because deletion and
            ' GenerarPartidas read them by name.
            GV.Columns("IDMATPARTIDA").Visible = False
            GV.Columns("IDMATERIAL").Visible = False
            GV.Columns("idTipTejido").Visible = False
            GV.Columns("idTipCOMPOSICION").Visible = False
            GV.Columns("TEJIDO").BestFit()
            GV.Columns("COMPOSICION").BestFit()
            GV.Columns("MODELO").BestFit()
            GV.Columns("DESCRIPCION").BestFit()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "VisualizarMaterialesGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the INSERT by string concatenation. Single quotes in text values are doubled.
    ''' </summary>
    Private Sub MatPartida_Insert(ByVal pidMatPartida As Integer, _
                                  ByVal pidMaterial As Integer, _
                                  ByVal pNumPartida As String, _
                                  ByVal pFecha As String, _
                                  ByVal pidProveedor As Integer, _
                                  ByVal pidTipTejido As Integer, _
                                  ByVal pComposicion As String, _
                                  ByVal pModelo As String, _
                                  ByVal pCantidad As Double, _
                                  ByVal pidMtrTipo As Integer)


        Try
            ' Replace on the Double first formats it in the current culture, then swaps the
            ' decimal comma for a dot. For example, 2,5 becomes 2.5.
            NGSQL.EjecutarSQL("INSERT INTO MatPartida( " & _
                                   "idMatPartida," & _
                                   "idMaterial," & _
                                   "NumPartida," & _
                                   "Fecha," & _
                                   "idProveedor, " & _
                                   "idTipTejido, " & _
                                   "idTipComposicion, " & _
                                   "Modelo, " & _
                                   "Cantidad," & _
                                   "idMtrTipo" & _
                                   ") VALUES(  " & _
                                     pidMatPartida & ", " & _
                                     pidMaterial & ",'" & _
                                     Replace(pNumPartida, "'", "''") & "','" & _
                                     Replace(pFecha, "'", "''") & "', " & _
                                     pidProveedor & ", " & _
                                     pidTipTejido & ",'" & _
                                     Replace(pComposicion, "'", "''") & "','" & _
                                     Replace(pModelo, "'", "''") & "', " & _
                                     Replace(pCantidad, ",", ".") & ", " & _
                                     pidMtrTipo & ") " _
                                     , NEGGeneralAdvGrid.Grid.tipoAcceso.Administrador)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "MatPartida_Insert", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' After showing the message, the error is rethrown so the caller's catch also runs and
            ' the caller stops.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Errors are shown but not rethrown, so callers go on to reload the grid.
    ''' </summary>
    Private Sub MatPartida_Delete(ByVal pidMatPartida As Integer)
        Try
            NGSQL.EjecutarSQL(" DELETE FROM MATPARTIDA " & _
                              " WHERE (IDMATPARTIDA = " & pidMatPartida & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.Administrador)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "MatPartida_Delete", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same header values to every grid row. An empty supplier or type becomes -1 and
    ''' an empty quantity becomes 0.
    ''' </summary>
    Private Sub GenerarPartidas()
        Try
            For nFila = 0 To GV.RowCount - 1
                If proveedortaller_0.Text <> "" Then
                    idProveedor = CInt(proveedortaller_0.Text)
                Else
                    idProveedor = -1
                End If

                If mtrtipo_1.Text <> "" Then
                    idMtrTipo = CInt(mtrtipo_1.Text)
                Else
                    idMtrTipo = -1
                End If

                If TxTcantidad.Text <> "" Then
                    ' The text is converted implicitly using the current culture. Text that is not
                    ' a number throws, and the catch below then skips all remaining rows.
                    Cantidad = TxTcantidad.Text
                Else
                    Cantidad = 0
                End If

                ' The row's composition id and model are read back from the grid and written again
                ' along with the header values.
                MatPartida_Update(TxTnumpartida.Text, TxTfecha.Text, idProveedor, Cantidad, idMtrTipo, GV.GetRowCellValue(nFila, "IDMATPARTIDA"), GV.GetRowCellValue(nFila, "idTipCOMPOSICION"), GV.GetRowCellValue(nFila, "MODELO"))
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "GenerarPartidas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Updates one row by idMatPartida, using the same quoting and decimal handling as the insert.
    ''' Errors are shown but not rethrown, so the caller's loop goes on to the next row.
    ''' </summary>
    Private Sub MatPartida_Update(ByVal pNumPartida As String, _
                                  ByVal pFecha As String, _
                                  ByVal pidProveedor As Integer, _
                                  ByVal pCantidad As Double, _
                                  ByVal pidMtrTipo As Integer, _
                                  ByVal pidMatPartida As Integer, _
                                  ByVal pComposicion As String, _
                                  ByVal pModelo As String)

        Try
            NGSQL.EjecutarSQL(" UPDATE MatPartida SET " & _
                                    "   NumPartida = '" & Replace(pNumPartida, "'", "''") & "'," & _
                                    "   Fecha = '" & Replace(pFecha, "'", "''") & "'," & _
                                    "   idProveedor = " & pidProveedor & "," & _
                                    "   Cantidad = " & Replace(pCantidad, ",", ".") & "," & _
                                    "   idMtrTipo = " & pidMtrTipo & "," & _
                                    "   idTipComposicion = '" & Replace(pComposicion, "'", "''") & "'," & _
                                    "   Modelo = '" & Replace(pModelo, "'", "''") & "'" & _
                                    " WHERE (idMatPartida = " & pidMatPartida & ")" _
                                , NEGGeneralAdvGrid.Grid.tipoAcceso.Administrador)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "MatPartida_Update", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Aceptar and Cerrar behave the same: every row the grid currently holds is deleted from
    ''' MATPARTIDA before the form closes, whatever loaded those rows.
    ''' </summary>
    Private Sub TBtnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click, TBtnCerrar.Click
        For nFila = 0 To GV.RowCount - 1
            MatPartida_Delete(GV.GetRowCellValue(nFila, "IDMATPARTIDA"))
        Next

        Me.Close()
    End Sub

    Private Sub TBtnGenerarPartida_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnGenerarPartida.Click
        ' Order matters here. Rows are stamped first, then the boxes are cleared. The next number
        ' is then recomputed from the freshly written NUMPARTIDA values, and finally the grid is
        ' reloaded.
        If MessageBox.Show("¿Estas seguro de que quieres generar la siguiente partida?", "Generar Partida", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
            GenerarPartidas()
            LimpiarCajas()
            ContTxTnumpartida()
            GC.DataSource = NGSQL.EjecutarSelect("EXEC " & Me.Name & " " & 0 & ",'" & "MATPARTIDA" & "'", NEGGeneralAdvGrid.Grid.tipoAcceso.Administrador)
        End If
    End Sub

    Private Sub TBtnImprimirPartida_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnImprimirPartida.Click

    End Sub

    Private Sub GC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GC.Click
        ' A click on the grid opens the delete context menu at the mouse position.
        Me.CmBtnEliminar.Show(System.Windows.Forms.Cursor.Position)
    End Sub

    ''' <summary>
    ''' Takes the typed starting batch number, or 1 if the box is empty. It then clears and hides
    ''' the box.
    ''' </summary>
    Private Sub btnContInicial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContInicial.Click

        If txtContInicial.TextLength > 0 Then

            Me.TxTnumpartida.Text = Me.txtContInicial.Text

        Else
            ' The integer 1 is converted to the text "1" on assignment.
            Me.TxTnumpartida.Text = 1

        End If
        Me.txtContInicial.Text = ""
        Me.GBContInicial.Visible = False

    End Sub
End Class
