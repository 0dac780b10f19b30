' Supplier form logic that builds SQL text from the supplier id in idTabla and the form's boxes,
' and runs it through NegFicha. The evaluation criteria (CritProv rows) work as a cycle:
' EnviarDatosTablaCritProv inserts a criterion, CargarTbdCrit lists them in TBDGRIDCRIT,
' ModificarDatosCrit copies the selected row into the edit boxes, GuardarDatosModificadosCrit
' writes the boxes back, and EliminarDatosProv deletes. GuardarDatosTbdGridCrit passes a selected
' criterion id to GuardarDatos, which reads the criteria through recorrerDt and writes
' ProEvaluacionProveedor rows. idTipCritEvaluacionProv must run before any SQL that uses the
' shared field id. Most methods catch errors and show them in a message box titled with the
' method's name, so callers continue.
Imports PREFormFicha.FormFicha
Imports CLPTextBox.TextBoxEx
Imports CLPLabel.LabelEx
Imports CLPDateTimePicker.DateTimePickerEx
Imports CLPCheckBox.CheckBoxEx
Imports CLPComboBox.ComboBoxEx
Imports C1.Win.C1TrueDBGrid
Imports System.Windows.Forms
Imports CLPTextBox
Imports CLPLabel
Imports CLPDateTimePicker
Imports CLPCheckBox
Imports CLPComboBox
Imports PREFormTablaTipo
Imports PREHerramientaBuscar.HerramientaBuscar
Imports NEGFichas.General


Partial Public Class Proveedor_F_General
    Inherits PREFormFicha.FormFicha

    Friend WithEvents LabelEx39 As CLPLabel.LabelEx
    ''' <summary>
    ''' recorrerDt is filled by RecorreRTablaCritProv and read right after by GuardarDatos.
    ''' TbdGridCritDt keeps the criteria rows that CargarTbdCrit fetches.
    ''' </summary>
    Private recorrerDt, TbdGridCritDt As DataTable

    ''' <summary>
    ''' Returns the child table's rows whose ID&lt;parent&gt; column equals idTabla. Both names are
    ''' upper-cased and joined into the column name, e.g. child ProDomicilio and parent Proveedor
    ''' give column IDPROVEEDOR.
    ''' </summary>
    Private Function ComprobarNumFilas(ByVal NombreTablaHija As String, ByVal NombreTablaPrincipal As String) As DataTable
        Dim dtcomprobar As New DataTable
        Try
            dtcomprobar = NegFicha.EjecutarSelect(" SELECT *  FROM " & NombreTablaHija.ToUpper & " WHERE (ID" & NombreTablaPrincipal.ToUpper & " = " & idTabla & ")")
            Return dtcomprobar
        Catch ex As Exception
            ' On a failed query the empty table created above comes back, so callers can't tell an
            ' error from zero rows.
            Return dtcomprobar
        End Try
    End Function

    Private Sub DescuentoPrecioGenerico()
        Dim DtGenerico As New DataTable
        Try
            DtGenerico = NegFicha.EjecutarSelect(" SELECT TOP 1 Descuento  FROM ProAnexo  WHERE (idProveedor = " & idTabla & ") ")
            ' With no ProAnexo row the label shows 0 %.
            If DtGenerico.Rows.Count > 0 AndAlso DtGenerico.Rows(0)(0) IsNot DBNull.Value Then

                lblinformativo.Text = CDbl(DtGenerico.Rows(0)(0)) & " % . Descuento Precio Genérico."

            Else
                lblinformativo.Text = " 0 % . Descuento Precio Genérico."
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "DescuentoPrecioGenerico", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps a single default row. When a row is marked predeterminado, every other row of the same
    ''' supplier in that table loses the flag. Unmarking does nothing and skips the grid refresh.
    ''' </summary>
    Private Sub Update_CheckPredeterminado(ByVal TablaRelacionada As String, ByVal predeterminado As Boolean, ByVal idTablaRelacionada As Integer, ByVal esDomicilio As Boolean, ByVal idTipDomicilio As Integer)
        Dim Sql As String

        Try
            If predeterminado = True Then

                ' Addresses are defaulted per address type. For example, table ProDomicilio, row
                ' 12 and type 2 clear Predeterminado only on this supplier's type-2 addresses
                ' other than row 12.
                If esDomicilio Then

                    Sql = ""
                    ' The key column is built as "id" plus the table name, so the table's key must
                    ' follow that pattern.
                    Sql = " UPDATE " & TablaRelacionada & "  SET  " & TablaRelacionada & ".Predeterminado = 0 " _
                        & " WHERE        (idProveedor =" & idTabla & " ) AND NOT        (id" & TablaRelacionada & " = " & idTablaRelacionada & ")" _
                        & " AND        (idTipDomicilioProveedor = " & idTipDomicilio & " )"


                    NegFicha.EjecutarSQL(Sql)
                ElseIf esDomicilio = False Then


                    Sql = ""
                    ' Other tables have no type, so every other row of the supplier is cleared.
                    Sql = " UPDATE " & TablaRelacionada & "  SET  " & TablaRelacionada & ".Predeterminado = 0 " _
                        & " WHERE        (idProveedor =" & idTabla & " ) AND NOT        (id" & TablaRelacionada & " = " & idTablaRelacionada & ")"


                    NegFicha.EjecutarSQL(Sql)
                End If

                RefrescarGrid()

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Update_CheckPredeterminado", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try


    End Sub

    ''' <summary>
    ''' Makes chkprodescuento_7 the opposite of chkprodescuento_6: checked 6 unchecks 7, and
    ''' unchecked 6 checks 7.
    ''' </summary>
    Private Sub CheckDescuentoLineasOCabecera()
        Try
            If chkprodescuento_6.Checked Then
                chkprodescuento_7.Checked = False
                Exit Sub
            Else
                If chkprodescuento_6.Checked = False Then
                    chkprodescuento_7.Checked = True
                Else
                    chkprodescuento_7.Checked = False
                    chkprodescuento_6.Checked = False
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CheckDescuentoLineasOCabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Returns the material's PrecioCoste rows from MatAnexo. After a failure and its message the
    ''' function ends without a Return, so it yields Nothing and callers must check for it.
    ''' </summary>
    Private Function PrecioMaterial(ByVal idMaterial As Integer) As DataTable
        Dim DtPrecioMaterial As New DataTable
        Try
            DtPrecioMaterial = NegFicha.EjecutarSelect(" SELECT     PrecioCoste  FROM MatAnexo  WHERE  (idMaterial = " & idMaterial & ")")
            Return DtPrecioMaterial

        Catch ex As Exception
            MessageBox.Show(ex.Message, "PrecioMaterial", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Function

    Private Function ComprobarSiDomicilioTieneCasillaActiva() As Boolean
        Dim dtCasillaActiva As DataTable
        Try
            dtCasillaActiva = NegFicha.EjecutarSelect(" SELECT * FROM PRODOMICILIO " _
 & " WHERE (PREDETERMINADO = 1) AND        (IDPROVEEDOR = " & idTabla & ")")
            ' Only exactly one default address counts. Zero defaults, two or more, or a failed
            ' query all give False.
            If dtCasillaActiva.Rows.Count = 1 Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Writes the match into the shared field id; when no description matches, id is 0 (no type),
    ''' which the criteria grid's INNER JOIN leaves out.
    ''' </summary>
    Private Sub idTipCritEvaluacionProv(ByVal descripcion As String)
        Dim Sql As String
        Dim dt As New DataTable
        Try
            ' Reset first, so a failed lookup also leaves id at 0 and not at the last match.
            id = 0
            Sql = " SELECT idTipCriterioRelacionado" & _
          "  FROM TipCriterioRelacionado" & _
          "  WHERE (DesTipCriterioRelacionado = '" & Replace(descripcion, "'", "''") & "')"
            dt = NegFicha.EjecutarSelect(Sql)
            If dt.Rows.Count > 0 Then
                ' With several rows of the same description, the first row returned wins.
                id = dt.Rows(0).Item(0)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "idTipCritEvaluacionProv", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub EnviarDatosTablaCritProv()
        Dim dtCritProv As New DataTable
        Dim sql As String
        Dim MaxId As Integer
        Try

            ' Sets the shared id from the type box before the INSERT text reads it.
            idTipCritEvaluacionProv(critevalprov_3.Text)

            MaxId = NegFicha.CalcularIdMaximo("CritProv")

            ' Numeric boxes go through NumeroSql. An empty or non-numeric box throws there, so
            ' nothing is inserted and the boxes keep their text for correction.
            sql = "INSERT INTO CritProv (  idCritProv, idProEvaluacionProveedor, idCritEvalRelacionado, Descripcion, idTipCriterioRelacionado, Peso,ValorEvaluacion )" & _
                 "VALUES ( " & MaxId & "," & NumeroSql(txtproevaluacionproveedor_0.Text) & "," & NumeroSql(txtproevaluacionproveedor_2.Text) & ",'" & _
                 Replace(critevalprov_2.Text, "'", "''") & "'," & id & "," & NumeroSql(critevalprov_4.Text) & "," & NumeroSql(txtproevaluacionproveedor_5.Text) & " )"

            NegFicha.EjecutarSelect(sql)
            ' Boxes are cleared only after the insert ran without an exception.
            LimpiarCajas()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EnviarDatos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Converts user text into a SQL numeric literal. Commas become dots and the text is parsed
    ''' with the invariant culture: "12,5" gives 12.5, "1.5" stays 1.5, and "1.234,5" becomes
    ''' "1.234.5", which throws FormatException. Empty text throws as well.
    ''' </summary>
    Private Function NumeroSql(ByVal valor As String) As String
        Return Decimal.Parse(Replace(valor, ",", "."), System.Globalization.NumberStyles.Float, System.Globalization.CultureInfo.InvariantCulture).ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Sub RecorreRTablaCritProv()
        Try
            Dim Sql As String
            ' Criteria are picked by the evaluation id in txtproevaluacionproveedor_0.
            Sql = "SELECT  CritProv.* FROM CritProv WHERE ( CritProv.idProEvaluacionProveedor = " & NumeroSql(txtproevaluacionproveedor_0.Text) & ")"

            ' If the query fails, recorrerDt keeps whatever it held before, or Nothing on first
            ' use.
            recorrerDt = NegFicha.EjecutarSelect(Sql)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RecorreRTablaCritProv", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Writes one ProEvaluacionProveedor row for each CritProv row of the current evaluation. Every
    ''' row gets the same idcritprov, supplier, dates, evaluator and text fields. Only
    ''' ValorEvaluacion varies, taken from index 6 of each criterion row.
    ''' </summary>
    Private Sub GuardarDatos(ByVal idcritprov As Integer)
        Dim max As Integer
        Dim sql As String
        Dim ContadorDt As Integer
        Try
            RecorreRTablaCritProv()

            For ContadorDt = 0 To recorrerDt.Rows.Count - 1
                ' The key is asked for again on each pass, after the previous row was inserted.
                max = NegFicha.CalcularIdMaximo("ProEvaluacionProveedor")
                ' This compares text, not numbers. An id of "15" passes because it sorts after
                ' "0", and an empty value fails.
                If recorrerDt.Rows(ContadorDt)(0).ToString >= "0" Then
                    sql = "INSERT INTO  ProEvaluacionProveedor ( idProEvaluacionProveedor, idProveedor, idCritProv, FecInicio, FecFin, ValorEvaluacion, idPersonal, EvaluaRealizada, Observaciones )" & _
                        " VALUES ( " & max & _
                         "," & idTabla & _
                         "," & idcritprov & _
                         ",'" & Replace(txtproevaluacionproveedor_3.Text, "'", "''") & _
                         "','" & Replace(txtproevaluacionproveedor_4.Text, "'", "''") & _
                         "'," & recorrerDt.Rows(ContadorDt)(6).ToString & _
                        "," & NumeroSql(txtproevaluacionproveedor_6.Text) & _
                        ",'" & Replace(txtproevaluacionproveedor_7.Text, "'", "''") & _
                         "','" & Replace(txtproevaluacionproveedor_8.Text, "'", "''") & "' )"

                    NegFicha.EjecutarSQL(sql)
                End If
            Next


        Catch ex As Exception
            MessageBox.Show(ex.Message, "GuardarDatos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the same five criterion boxes whose visibility EstadoCajasCrit switches.
    ''' </summary>
    Private Sub LimpiarCajas()
        Try

            txtproevaluacionproveedor_2.Text = ""
            critevalprov_2.Text = ""
            critevalprov_3.Text = ""
            critevalprov_4.Text = ""
            txtproevaluacionproveedor_5.Text = ""
        Catch ex As Exception
            MessageBox.Show(ex.Message, "LimpiarCajas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub CargarTbdCrit()
        Dim Sql As String
        ' The evaluation box must hold an integer. This conversion runs before the Try, so bad
        ' text throws to the caller, not into the message box.
        Dim idCrit As Integer = txtproevaluacionproveedor_0.Text
        Try

            TBDGRIDCRIT.ClearFields()


            Sql = " SELECT  CritProv.idCritProv,TipCriterioRelacionado.DesTipCriterioRelacionado, " _
                             & "         CritProv.Peso, CritProv.Descripcion,CritProv.ValorEvaluacion " _
                             & " FROM CritProv " _
                             & " INNER JOIN  TipCriterioRelacionado ON CritProv.idTipCriterioRelacionado = TipCriterioRelacionado.idTipCriterioRelacionado" _
                             & " WHERE (idProEvaluacionProveedor = " & idCrit & ")"

            TbdGridCritDt = NegFicha.EjecutarSelect(Sql)


            ' The grid is filled by CargarGrid from the same SQL text, not from TbdGridCritDt.
            Call New Global.NEGGeneral.General().CargarGrid(TBDGRIDCRIT, Sql, Global.NEGGeneral.General.tipoConsulta.S, Global.NEGGeneral.General.tipoAcceso.D)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarTbdCrit", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub EstadoCajasCrit(ByVal estado As Boolean)
        Try
            lbl1.Visible = estado
            lbl2.Visible = estado
            lbl3.Visible = estado
            lbl4.Visible = estado
            txtproevaluacionproveedor_2.Visible = estado
            critevalprov_2.Visible = estado
            critevalprov_3.Visible = estado
            critevalprov_4.Visible = estado
            txtproevaluacionproveedor_5.Visible = estado
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EstadoCajasCrit", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Shows or hides the evaluator fields. personal_2 and personal_3 only exist because the Load
    ''' handler creates them.
    ''' </summary>
    Private Sub EstadoCajasCritPrincipal(ByVal estado As Boolean)
        Try

            txtproevaluacionproveedor_7.Visible = estado
            txtproevaluacionproveedor_8.Visible = estado
            personal_1.Visible = estado
            personal_2.Visible = estado
            personal_3.Visible = estado
            BtnBuscarPersonal.Visible = estado
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EstadoCajasCritPrincipal", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub ModificarDatosCrit()
        Dim i As Integer
        Dim idFila As Integer
        Dim dt_ModificarCrit As DataTable
        Try

            ButCriMod.Visible = True

            ' Each selected row overwrites the boxes, so with several rows selected the last one
            ' is what ends up shown.
            For i = 0 To TBDGRIDCRIT.SelectedRows.Count - 1
                idFila = TBDGRIDCRIT.Item(TBDGRIDCRIT.SelectedRows.Item(i), 0)
                dt_ModificarCrit = New DataTable
                dt_ModificarCrit = NegFicha.EjecutarSelect(" SELECT  CritProv.idCritProv,TipCriterioRelacionado.DesTipCriterioRelacionado, " _
                                                  & "         CritProv.Peso, CritProv.Descripcion,CritProv.ValorEvaluacion " _
                                                  & " FROM CritProv" _
                                                  & " INNER JOIN  TipCriterioRelacionado ON CritProv.idTipCriterioRelacionado = TipCriterioRelacionado.idTipCriterioRelacionado " _
                                                  & " WHERE (CritProv.idCritProv = " & idFila & ")")
                ' The boxes are filled as: id, type description, Peso, Descripcion,
                ' ValorEvaluacion. Rows(0) throws if the join returns nothing, which ends the loop
                ' with a message.
                txtproevaluacionproveedor_2.Text = dt_ModificarCrit.Rows(0).Item(0)
                critevalprov_2.Text = dt_ModificarCrit.Rows(0).Item(1)
                critevalprov_3.Text = dt_ModificarCrit.Rows(0).Item(2)
                critevalprov_4.Text = dt_ModificarCrit.Rows(0).Item(3)
                txtproevaluacionproveedor_5.Text = dt_ModificarCrit.Rows(0).Item(4)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ModificarDatosCrit", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub GuardarDatosModificadosCrit()
        Dim ii As Integer
        Dim idFila As Integer
        Try

            ' Every selected row receives the same box values, and the grid is reloaded after each
            ' update.
            For ii = 0 To TBDGRIDCRIT.SelectedRows.Count - 1
                idFila = TBDGRIDCRIT.Item(TBDGRIDCRIT.SelectedRows.Item(ii), 0)

                ' The type is looked up from critevalprov_2, the box ModificarDatosCrit fills with
                ' the type description.
                idTipCritEvaluacionProv(critevalprov_2.Text)

                NegFicha.EjecutarSQL("UPDATE CritProv " _
                                     & " SET  idCritProv=" & NumeroSql(txtproevaluacionproveedor_2.Text) _
                                     & " ,    Descripcion='" & Replace(critevalprov_4.Text, "'", "''") & "'" _
                                     & ",     idTipCriterioRelacionado=" & id & "" _
                                     & ",     Peso=" & NumeroSql(critevalprov_3.Text) & "" _
                                     & ",     ValorEvaluacion=" & NumeroSql(txtproevaluacionproveedor_5.Text) & "" _
                                     & "  WHERE (idCritProv = " & idFila & ")")

                TBDGRIDCRIT.ClearFields()
                CargarTbdCrit()
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "GuardarDatosModificadosCrit", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub EliminarDatosProv()
        Dim g As Integer
        Dim idFila As Integer
        Try
            ' One confirmation covers every selected row.
            If MessageBox.Show("¿Estas seguro de que deseas eliminar el siguiente registro?", "Eliminación de Registros", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = System.Windows.Forms.DialogResult.Yes Then
                For g = 0 To TBDGRIDCRIT.SelectedRows.Count - 1
                    idFila = TBDGRIDCRIT.Item(TBDGRIDCRIT.SelectedRows.Item(g), 0)
                    NegFicha.EjecutarSQL(" DELETE FROM CritProv " _
                                                  & " WHERE (idCritProv = " & idFila & ")")

                Next
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EliminarDatosProv", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub GuardarDatosTbdGridCrit()
        Dim g As Integer
        Dim idFila As Integer
        Try
            ' The loop only keeps the last selected row's id. With nothing selected, idFila stays
            ' 0 and GuardarDatos still runs with 0.
            For g = 0 To TBDGRIDCRIT.SelectedRows.Count - 1
                idFila = TBDGRIDCRIT.Item(TBDGRIDCRIT.SelectedRows.Item(g), 0)

            Next

            GuardarDatos(idFila)

            RefrescarGrid()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "GuardarDatosTbdGridCrit", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#Region "Formularios"

    Private Sub Proveedor_F_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set before comprobarIdioma, which follows.
        tipoFormularioFicha = "normal"
        ' The evaluator's surname boxes that EstadoCajasCritPrincipal shows and hides: declared, never created.
        personal_2 = New CLPTextBox.TextBoxEx
        personal_3 = New CLPTextBox.TextBoxEx
        ''Actualizamos Idiomas
        comprobarIdioma()
    End Sub

    Private Sub Proveedor_F_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Runs on every activation, but only clears the flag once a search-opened form has a named
        ' last button.
        If abiertoDesdeBusqueda = True And ultimoBoton.Name <> "" Then
            ''Cuando se realiza una busqueda, obliga a apretar una de las marcas para realizar un cambio en los botones
            abiertoDesdeBusqueda = False
        End If
    End Sub

#End Region

#Region "Menu Herramienta Buscar"

    Private Sub CMTHerramientaBuscar_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMTHerramientaBuscar.ItemClicked


        Dim formulario As FormTablaTipo
        ' la variable entidad se la ponemos al combo que tenga la propiedad tag con la entidad que liga con la tabla
        Dim entidad As String
        Dim idEntidad As String
        Dim desEntidad As String
        Try
            ' The entity is taken from BtnDiaPago's Tag. A missing Tag throws here and shows the
            ' message.
            entidad = BtnDiaPago.Tag.ToString
            idEntidad = "id" & entidad
            desEntidad = "des" & entidad
            Dim opcion = e.ClickedItem.Name
            ' Only the CMTNuevo item acts; any other item is ignored.
            Select Case opcion

                Case "CMTNuevo"
                    ' The type-table form is sized from this form and opened modally, with this
                    ' form as owner and its name as the caller.
                    formulario = New FormTablaTipo(entidad, Me.Width, Me.Height, Me.Top)
                    formulario.ShowInTaskbar = False
                    formulario.Dock = DockStyle.Fill
                    formulario.Owner = Me
                    formulario.NomFormularioLlamador = Me.Name
                    formulario.ShowDialog()
                    Exit Select

            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CMTHerramientaBuscar_ItemClicked", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

#End Region

#Region "Menu Combo"

    Private Sub CMCombo_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMCombo.ItemClicked
        Dim sql As String
        ' la variable entidad se la ponemos al combo que tenga la propiedad tag con la entidad que liga con la tabla
        Dim entidad As String
        Dim idEntidad As String
        Dim desEntidad As String
        Dim formulario As FormTablaTipo
        ' el combo de donde se lanza el menu
        Dim combo As New ComboBoxEx
        Try
            ' The combo that opened the menu supplies the entity. A source control that is not a
            ' ComboBoxEx makes the cast throw.
            entidad = DirectCast(DirectCast(sender, ContextMenuStrip).SourceControl, ComboBoxEx).CbBuscarEntidad
            idEntidad = "id" & entidad
            desEntidad = "des" & entidad
            combo = DirectCast(DirectCast(sender, ContextMenuStrip).SourceControl, ComboBoxEx)
            ' obtenemos el combo del que viene y cargamos en la variable sql la select que obtiene  los datos
            sql = "SELECT *  FROM " & entidad & ""

            Dim opcion = e.ClickedItem.Name
            Select Case opcion


                Case "NuevoMenuItem"
                    formulario = New FormTablaTipo(entidad, Me.Width, Me.Height, Me.Top)
                    formulario.ShowInTaskbar = False
                    formulario.Dock = DockStyle.Fill
                    formulario.Owner = Me
                    formulario.ShowDialog()
                    ' cargamos el combo con los datos que tenemos
                    NegFicha.CargarCombo(entidad, idEntidad, desEntidad, 0, combo)
                    Exit Select
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

    Private Sub cmbproanexo_2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbproanexo_2.SelectedIndexChanged
        Try

            ' The item is indexed late-bound: column 0 is the id and column 1 the text shown in
            ' lblanexo. An id of 0 or less leaves the label unchanged. No selection makes the
            ' index throw, which shows the message.
            If cmbproanexo_2.SelectedItem(0) > 0 Then
                lblanexo.Text = cmbproanexo_2.SelectedItem(1)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cmbproanexo_2_SelectedIndexChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

End Class
