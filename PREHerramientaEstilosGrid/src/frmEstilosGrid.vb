' Edits the conditional row styles stored in ConEstilo for one query and applies them to a grid
' view passed in by the caller. Load fills the column and condition combos and lists this user's
' styles. Picking a row copies it into the inputs. Nuevo reserves an id with an inserted row, and
' btnAceptar saves the inputs with an UPDATE by idConEstilo. Cancel, a second Nuevo or closing the
' form deletes a reserved row that was never saved. TBtnCargarDiseño and TBtnAceptar turn every
' stored style into a StyleFormatCondition on the external view.
Imports DevExpress.XtraGrid

Public Class frmEstilosGrid

    ''' <summary>
    ''' Shared by both color buttons, so the dialog opens on whichever color was chosen last in
    ''' either box.
    ''' </summary>
    Dim cuadroColor As New ColorDialog
    ''' <summary>
    ''' Query whose styles are listed, saved and applied; every SELECT and UPDATE filters or writes
    ''' on it.
    ''' </summary>
    Dim idConsulta As Integer = -1
    ''' <summary>
    ''' Style row that the next UPDATE or DELETE targets. It is set by row selection or by Nuevo's
    ''' reservation.
    ''' </summary>
    Dim idConEstilo As Integer
    ''' <summary>
    ''' Id inserted by Nuevo but not yet saved; -1 means there is no reservation for
    ''' BorrarEstiloReservado to delete.
    ''' </summary>
    Dim idConEstiloNuevo As Integer = -1
    Dim NGGrid As New NEGGeneralAdvGrid.Grid
    Dim NGSql As New NEGGeneralAdvGrid.SQL
    Dim NegocioFichas As New NEGFichas.General
    ''' <summary>
    ''' External view that supplies the column captions and receives the format conditions; the
    ''' constructor replaces this placeholder instance.
    ''' </summary>
    Dim GridPV As New DevExpress.XtraGrid.Views.Grid.GridView
    Dim TipoCarga As String
    Dim nombreFormulario As String = ""
    Dim nombreCaso As String = ""
    Dim idUsuario As Integer

    ''' <summary>
    ''' Any exception, including one from InitializeComponent, is shown in a message box instead of
    ''' thrown, so the form is still created.
    ''' </summary>
    Public Sub New(ByVal pidConsulta As Integer, ByVal pGridView As DevExpress.XtraGrid.Views.Grid.GridView, ByVal pNombreFormulario As String, ByVal pIdUsuario As Integer)

        ' ESTA LLAMADA ES EXIGIDA POR EL DISEñADOR.
        Try
            InitializeComponent()
            ' AGREGUE CUALQUIER INICIALIZACIÓN DESPUÉS DE LA LLAMADA A InitializeComponent().
            idConsulta = pidConsulta
            idUsuario = pIdUsuario
            nombreFormulario = pNombreFormulario
            GridPV = pGridView
            nombreFormulario = pNombreFormulario
            idUsuario = pIdUsuario
        Catch ex As Exception

            MessageBox.Show(ex.Message, "Sub New", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The combos are filled before the grid, so the inputs that SelectionChanged fills already
    ''' have their column and condition lists.
    ''' </summary>
    Private Sub frmHerramientaDiseños_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call CargarCombos()
        Call CargarGrid()
    End Sub

    Private Sub GridView1_SelectionChanged(ByVal sender As Object, ByVal e As DevExpress.Data.SelectionChangedEventArgs) Handles GridView1.SelectionChanged
        Try
            ' With no rows the inputs keep their contents. A value that cannot be converted
            ' stops the copy there; the error is shown and the inputs are cleared.
            If GridControl1.MainView.RowCount > 0 Then

                ' Copying the id here is what points later saves and deletes at the selected
                ' style.
                idConEstilo = GridView1.GetRowCellValue(GridView1.FocusedRowHandle.ToString, "IdConEstilo")
                txtVal1.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle.ToString, "Valor1")
                txtVal2.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle.ToString, "Valor2")
                txtTamañoFuente.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle.ToString, "TamañoFuente")
                ' Works because CargarCombos binds the combo with IdCfgTipCondicionEstilo as
                ' ValueMember.
                cmbCondiciones.SelectedValue = GridView1.GetRowCellValue(GridView1.FocusedRowHandle.ToString, "idCfgTipCondicionEstilo")
                ' Colors are stored as the signed 32-bit ARGB from ToArgb, so opaque red comes
                ' back from -65536 (0xFFFF0000).
                txtColorFondo1.BackColor = Color.FromArgb(GridView1.GetRowCellValue(GridView1.FocusedRowHandle.ToString, "ColorFondo"))
                txtColorFondo2.BackColor = Color.FromArgb(GridView1.GetRowCellValue(GridView1.FocusedRowHandle.ToString, "ColorFondo2"))
                cmbColumnas.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle.ToString, "Columna")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Estilos", MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtVal1.Text = ""
            txtVal2.Text = ""
            txtTamañoFuente.Text = ""
            cmbCondiciones.SelectedIndex = -1
            txtColorFondo1.ResetBackColor()
            txtColorFondo2.ResetBackColor()
            cmbColumnas.Text = ""
        End Try


    End Sub

    ''' <summary>
    ''' Every check runs, so one click can show up to three messages. The row is written only when
    ''' all checks pass.
    ''' </summary>
    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Dim ok As Boolean = True
        If cmbColumnas.Text = "" Then
            MessageBox.Show("Por favor seleccione una columna antes de continuar", "Estilos", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ok = False
        End If
        If cmbCondiciones.Text = "" Then
            MessageBox.Show("Por favor seleccione una condicion antes de continuar", "Estilos", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ok = False
        End If
        ' OrElse stops before CInt when the text is not numeric. "3" and "26" are rejected, while
        ' "4" and "25" pass.
        If Not IsNumeric(txtTamañoFuente.Text) OrElse CInt(txtTamañoFuente.Text) < 4 OrElse CInt(txtTamañoFuente.Text) > 25 Then
            MessageBox.Show("Por favor seleccione un tamaño fuente entre 4 y 25", "Estilos", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ok = False

        End If

        If ok Then

            ' Always an UPDATE: a new style already exists as the row that Nuevo inserted, so this
            ' fills it in. Single quotes in typed text are doubled to keep them inside the SQL
            ' literals.
            NGSql.EjecutarSQL(" UPDATE ConEstilo " & _
                          " SET  " & _
                               " IDCONSULTA=" & idConsulta & " , " & _
                               " NombreColumna='" & cmbColumnas.Text.Replace("'", "''") & "'," & _
                               " IdCfgTipCondicionEstilo='" & cmbCondiciones.SelectedValue & "'," & _
                               " Valor1='" & txtVal1.Text.Replace("'", "''") & "'," & _
                               " Valor2='" & txtVal2.Text.Replace("'", "''") & "'," & _
                                " ColorFondo='" & txtColorFondo1.BackColor.ToArgb & "'," & _
                                " ColorFondo2='" & txtColorFondo2.BackColor.ToArgb & "'," & _
                                " TamañoFuente='" & txtTamañoFuente.Text & "'" & _
                           " WHERE idConEstilo=" & idConEstilo & " ", NEGGeneralAdvGrid.Grid.tipoAcceso.Texto)
            ' The reservation ends only when the row saved is the reserved one. If another row was
            ' selected and saved, the reserved row is still deleted later by cancel or close.
            If idConEstilo = idConEstiloNuevo Then idConEstiloNuevo = -1
            BotonesVisibles(False)
            txtVal1.CbTipoTexto = CLPTextBox.TipTexto.Entero
            txtVal2.CbTipoTexto = CLPTextBox.TipTexto.Entero
            txtTamañoFuente.CbTipoTexto = CLPTextBox.TipTexto.Entero
            cmbCondiciones.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Entero
            cmbColumnas.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Entero
            ' Reloads so the list shows the saved values.
            CargarGrid()

        End If

    End Sub

    ''' <summary>
    ''' Hides the save buttons and returns the inputs to Entero mode without saving. A style
    ''' reserved by TBtnNuevo_Click and not yet saved is removed.
    ''' </summary>
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        BorrarEstiloReservado()
        BotonesVisibles(False)
        txtVal1.CbTipoTexto = CLPTextBox.TipTexto.Entero
        txtVal2.CbTipoTexto = CLPTextBox.TipTexto.Entero
        txtTamañoFuente.CbTipoTexto = CLPTextBox.TipTexto.Entero
        cmbCondiciones.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Entero
        cmbColumnas.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Entero
    End Sub

    ''' <summary>
    ''' Only the Valor fields are cleared. The column, condition and colors keep the last values
    ''' shown.
    ''' </summary>
    Private Sub TBtnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnNuevo.Click
        BotonesVisibles(True)

        txtVal1.Text = ""
        txtVal2.Text = ""
        txtVal1.CbTipoTexto = CLPTextBox.TipTexto.Cualquiera
        txtVal2.CbTipoTexto = CLPTextBox.TipTexto.Cualquiera
        txtTamañoFuente.CbTipoTexto = CLPTextBox.TipTexto.Cualquiera
        cmbCondiciones.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Cualquiera
        cmbColumnas.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Cualquiera
        ' Drops any earlier unsaved reservation first, so at most one reserved row exists at a
        ' time.
        BorrarEstiloReservado()
        idConEstilo = NegocioFichas.CalcularIdMaximo("ConEstilo", NEGGeneral.General.tipoAcceso.Texto)
        ' The row is inserted now so that btnAceptar's UPDATE has a row to change.
        NegocioFichas.insertarId("ConEstilo", idConEstilo)
        idConEstiloNuevo = idConEstilo
        ' Default font size, within the 4 to 25 range that btnAceptar checks.
        txtTamañoFuente.Text = "8"
    End Sub

    Private Sub TBtnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Also runs after TBtnAceptar closes the form, so an unsaved reservation never outlives the
    ''' form.
    ''' </summary>
    Private Sub frmEstilosGrid_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        BorrarEstiloReservado()
    End Sub

    ''' <summary>
    ''' Resetting to -1 after the DELETE makes repeated calls from cancel, Nuevo and close harmless.
    ''' </summary>
    Private Sub BorrarEstiloReservado()
        If idConEstiloNuevo <> -1 Then
            NegocioFichas.EjecutarSQL(" DELETE FROM ConEstilo  WHERE idConEstilo=" & idConEstiloNuevo & " ", NEGGeneral.General.tipoAcceso.Texto)
            idConEstiloNuevo = -1
        End If
    End Sub

    ''' <summary>
    ''' Appends one condition per stored style of the query to whatever conditions the view already
    ''' has, and keeps the form open.
    ''' </summary>
    Private Sub TBtnCargarDiseño_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnCargarDiseño.Click

        Dim TabEstilo As New DataTable
        TabEstilo = NGSql.EjecutarSelect("Select * from ConEstilo where idConsulta=" & idConsulta & "", NEGGeneralAdvGrid.Grid.tipoAcceso.Texto)
        Dim posF As Integer
        For posF = 0 To TabEstilo.Rows.Count - 1
            'CARGE LAS CONDICIONES
            Dim formatCondition1 As New StyleFormatCondition()
            'AGREGUE UNA NUEVA CONDICION 
            GridPV.FormatConditions.Add(formatCondition1)
            'ASIGNLE LA COLUMNA QUE QUIERE
            formatCondition1.Column = BuscarColumna(TabEstilo.Rows(posF).Item("NombreColumna").ToString)

            'ASIGNELE LA CONDICION
            formatCondition1.Condition = CInt(TabEstilo.Rows(posF).Item("IdCfgTipCondicionEstilo").ToString)


            'CARGUE EL VALOR ASINGADO PARA COMPARAR
            formatCondition1.Value1 = TabEstilo.Rows(posF).Item("Valor1").ToString
            formatCondition1.Value2 = TabEstilo.Rows(posF).Item("Valor2").ToString

            'LE CARGO EL TAMAÑO DEL FUENTE
            formatCondition1.Appearance.Font = New Font("Tahoma", CSng(TabEstilo.Rows(posF).Item("TamañoFuente").ToString), FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))

            'SI EXISTE EL COLOR DE FONDO 1
            If TabEstilo.Rows(posF).Item("ColorFondo").ToString <> "" Then
                formatCondition1.Appearance.BackColor = Color.FromArgb(CInt(TabEstilo.Rows(posF).Item("ColorFondo").ToString))
            End If
            ''SI EXISTE EL COLOR DE FONDO 2
            If TabEstilo.Rows(posF).Item("ColorFondo2").ToString <> "" Then
                formatCondition1.Appearance.BackColor2 = Color.FromArgb(CInt(TabEstilo.Rows(posF).Item("ColorFondo2").ToString))
            End If
            ' The horizontal gradient runs from BackColor to BackColor2.
            formatCondition1.Appearance.GradientMode = Drawing2D.LinearGradientMode.Horizontal
            ' The style colors the whole matching row, not only the tested cell.
            formatCondition1.ApplyToRow = True
        Next

    End Sub

    ''' <summary>
    ''' Deletes the row in idConEstilo, which is the last selected row, or the reserved id after
    ''' Nuevo. The list is reloaded whether or not a row was deleted.
    ''' </summary>
    Private Sub TBtnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnEliminar.Click
        If MessageBox.Show("Se va a eliminar permanentemente este estilo" & vbCrLf & "¿ Esta seguro que desea continuar ? ", "Eliminar estilo", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            If GridView1.RowCount > 0 Then
                NegocioFichas.EjecutarSQL(" DELETE FROM ConEstilo  WHERE idConEstilo=" & idConEstilo & " ", NEGGeneral.General.tipoAcceso.Texto)
            End If
            CargarGrid()
        End If
    End Sub

    ''' <summary>
    ''' Only unlocks the inputs and shows the save buttons. The row being edited is already set by
    ''' selection.
    ''' </summary>
    Private Sub TBtnEditar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnEditar.Click
        If GridView1.RowCount > 0 Then
            BotonesVisibles(True)
            txtVal1.CbTipoTexto = CLPTextBox.TipTexto.Cualquiera
            txtVal2.CbTipoTexto = CLPTextBox.TipTexto.Cualquiera
            txtTamañoFuente.CbTipoTexto = CLPTextBox.TipTexto.Cualquiera
            cmbCondiciones.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Cualquiera
            cmbColumnas.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Cualquiera
        End If
    End Sub

    ''' <summary>
    ''' Restores the whole layout of the external view from
    ''' RECURSOS\TMP\TMPDiseño_&lt;idConEstilo&gt;.xml under the application folder, and shows any
    ''' failure, such as a missing file.
    ''' </summary>
    Private Sub CargarEstiloGrid()
        Try
            GridPV.RestoreLayoutFromXml(My.Application.Info.DirectoryPath & "\RECURSOS\TMP\TMPDiseño_" & idConEstilo & ".xml", DevExpress.Utils.OptionsLayoutBase.FullLayout)
        Catch ex As Exception

            MessageBox.Show(ex.Message, "Cargar Diseño GridPV", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    ''' <summary>
    ''' Same building steps as TBtnCargarDiseño, then the form closes and its FormClosed handler
    ''' removes any unsaved reservation.
    ''' </summary>
    Private Sub TBtnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click

        Dim TabEstilo As New DataTable
        TabEstilo = NGSql.EjecutarSelect("Select * from ConEstilo where idConsulta=" & idConsulta & " ", NEGGeneralAdvGrid.Grid.tipoAcceso.Texto)
        Dim posF As Integer
        For posF = 0 To TabEstilo.Rows.Count - 1
            'CARGE LAS CONDICIONES
            Dim formatCondition1 As New StyleFormatCondition()
            'AGREGUE UNA NUEVA CONDICION 
            GridPV.FormatConditions.Add(formatCondition1)
            'ASIGNLE LA COLUMNA QUE QUIERE
            formatCondition1.Column = BuscarColumna(TabEstilo.Rows(posF).Item("NombreColumna").ToString)

            'ASIGNELE LA CONDICION
            formatCondition1.Condition = CInt(TabEstilo.Rows(posF).Item("IdCfgTipCondicionEstilo").ToString)


            'CARGUE EL VALOR ASINGADO PARA COMPARAR
            formatCondition1.Value1 = TabEstilo.Rows(posF).Item("Valor1").ToString
            formatCondition1.Value2 = TabEstilo.Rows(posF).Item("Valor2").ToString

            'LE CARGO EL TAMAÑO DEL FUENTE
            formatCondition1.Appearance.Font = New Font("Tahoma", CSng(TabEstilo.Rows(posF).Item("TamañoFuente").ToString), FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))

            'SI EXISTE EL COLOR DE FONDO 1
            If TabEstilo.Rows(posF).Item("ColorFondo").ToString <> "" Then
                formatCondition1.Appearance.BackColor = Color.FromArgb(CInt(TabEstilo.Rows(posF).Item("ColorFondo").ToString))
            End If
            ''SI EXISTE EL COLOR DE FONDO 2
            If TabEstilo.Rows(posF).Item("ColorFondo2").ToString <> "" Then
                formatCondition1.Appearance.BackColor2 = Color.FromArgb(CInt(TabEstilo.Rows(posF).Item("ColorFondo2").ToString))
            End If
            formatCondition1.Appearance.GradientMode = Drawing2D.LinearGradientMode.Horizontal
            formatCondition1.ApplyToRow = True
        Next

        BotonesVisibles(False)
        Me.Close()

    End Sub
    ''' <summary>
    ''' Looks for a caption match first, because cmbColumnas stores captions, and falls back to the
    ''' columns indexer by name.
    ''' </summary>
    Private Function BuscarColumna(ByVal pNombre As String) As DevExpress.XtraGrid.Columns.GridColumn
        For Each col As DevExpress.XtraGrid.Columns.GridColumn In GridPV.Columns
            If col.Caption = pNombre Then Return col
        Next
        Return GridPV.Columns(pNombre)
    End Function

    Private Sub BotonesVisibles(ByVal pvisibles As Boolean)
        Me.btnAceptar.Visible = pvisibles
        Me.btnCancelar.Visible = pvisibles
    End Sub

    ''' <summary>
    ''' The indexes follow the column order of the SELECT in CargarGrid. Hiding 0, 1, 3 and 7 to 11
    ''' leaves Columna, Condicion, Valor1 and Valor2 visible. Reordering that SELECT changes which
    ''' columns are hidden.
    ''' </summary>
    Private Sub OcultarColumnas()
        GridView1.Columns(0).Visible = False
        GridView1.Columns(1).Visible = False
        GridView1.Columns(3).Visible = False
        GridView1.Columns(7).Visible = False
        GridView1.Columns(8).Visible = False
        GridView1.Columns(9).Visible = False
        GridView1.Columns(10).Visible = False
        GridView1.Columns(11).Visible = False
        GridView1.OptionsView.ColumnAutoWidth = True
    End Sub
    Private Sub CargarGrid()
        ' The INNER JOIN on Consulta with the idUsuario filter lists only styles whose query
        ' belongs to this user. The LEFT JOIN keeps styles whose condition id has no description,
        ' leaving Condicion empty.
        Me.GridControl1.DataSource = NGSql.EjecutarSelect("SELECT      " & _
                                                            "	ConEstilo.IdConEstilo,  " & _
                                                            "	ConEstilo.IdConsulta,  " & _
                                                            "	ConEstilo.NombreColumna as Columna,  " & _
                                                            "	ConEstilo.idCfgTipCondicionEstilo,    " & _
                                                            " CfgTipCondicionEstilo.DesCfgTipCondicionEstilo AS Condicion, " & _
                                                            "	ConEstilo.Valor1,  " & _
                                                            "	ConEstilo.Valor2,  " & _
                                                            "	ConEstilo.ColorFondo,  " & _
                                                            "	ConEstilo.ColorFondo2,  " & _
                                                            "	ConEstilo.TipoDegradado,  " & _
                                                            "	ConEstilo.TamañoFuente,  " & _
                                                            "	Consulta.idUsuario " & _
                                                            "FROM  ConEstilo INNER JOIN " & _
                                                            "      Consulta ON ConEstilo.IdConsulta = Consulta.idConsulta LEFT OUTER JOIN " & _
                                                            "      CfgTipCondicionEstilo ON ConEstilo.IdCfgTipCondicionEstilo = CfgTipCondicionEstilo.idCfgTipCondicionEstilo" & _
                                                            " WHERE (ConEstilo.idConsulta= " & idConsulta & _
                                                            " AND   Consulta.idUsuario=" & idUsuario & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.Texto)


        Call OcultarColumnas()


    End Sub

    Private Sub CargarCombos()

        Dim i As Integer
        ' Captions are added in the view's column order. BuscarColumna later matches these same
        ' captions back to columns.
        For i = 0 To GridPV.Columns.Count - 1
            cmbColumnas.Items.Add(GridPV.Columns(i).Caption)
        Next

        ' The members are set before the DataSource so that SelectedValue yields the condition id
        ' that is saved to IdCfgTipCondicionEstilo.
        cmbCondiciones.ValueMember = "IdCfgTipCondicionEstilo"
        cmbCondiciones.DisplayMember = "DesCfgTipCondicionEstilo"
        Me.cmbCondiciones.DataSource = NGSql.EjecutarSelect("SELECT * FROM CfgTipCondicionEstilo", NEGGeneralAdvGrid.Grid.tipoAcceso.Texto)

    End Sub

    Private Sub btnColorFondo1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColorFondo1.Click
        ' Cancelling the dialog leaves the current color unchanged. The box's BackColor is the
        ' value that btnAceptar saves.
        If cuadroColor.ShowDialog() = Windows.Forms.DialogResult.OK Then txtColorFondo1.BackColor = cuadroColor.Color
    End Sub

    Private Sub btnColorFondo2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColorFondo2.Click
        If cuadroColor.ShowDialog() = Windows.Forms.DialogResult.OK Then txtColorFondo2.BackColor = cuadroColor.Color
    End Sub

End Class
