' Binds the controls on Janus tab pages and DevExpress grids to DataTables loaded through a SQL
' Server connection object. CargarAdvGrid fills a grid from a query, a stored procedure or a table
' name, and returns the table. TabVisible enables or disables the controls on the tab page whose
' key matches a related table, rebinds them to the grid's source, and shows or hides the tab
' depending on the row count. When the tab is hidden and there is data, it hands off to
' EditarRelacion, which binds the page's controls straight to the table and fills its combos
' through CargarCombo. Data controls keep the index of their column in their Tag, and -1 means the
' control stays unbound.
Imports DATConSQLServer
Imports NEGGeneral.General
Imports System.Windows.Forms
Imports NEGFichas


Public Class General


    ''' <summary>
    ''' Every DataTable in this class is fetched through this one connection object.
    ''' </summary>
    Private Conexion As New DATConSQLServer.ConexionSQLSERVER
    Dim ngFichas As New NEGFichas.General
    ''' <summary>
    ''' CargarAdvGrid uses this to turn a procedure name and a user id into query text it can run.
    ''' </summary>
    Dim ngGeneral As New NEGGeneral.General


#Region "Tab"

    ''' <summary>
    ''' Editar tab para variass filas de la tabla hija
    ''' </summary>
    Public Sub EditarRelacion(ByVal tabFicha As Janus.Windows.UI.Tab.UITab, ByVal dtFicha As DataTable, ByVal tablarel As String)
        Try

            If IsDBNull(tablarel) = False Then
                For i As Integer = 0 To tabFicha.TabPages.Count - 1

                    ' Only the page whose Key equals the related table name is rebound, so other
                    ' pages keep their bindings.
                    If tabFicha.TabPages.Item(i).Key = tablarel Then
                        For Each objeto In tabFicha.TabPages(i).Controls
                            If TypeOf objeto Is TextBox Then
                                ' The Tag holds the control's column index in dtFicha. Bindings
                                ' are cleared first because adding a second binding for the same
                                ' property throws.
                                Dim indice As Integer = CType(CType(objeto, TextBox).Tag, Integer)
                                If indice <> -1 Then
                                    CType(objeto, TextBox).DataBindings.Clear()
                                    ' The binding member is the column's Caption, so each Caption
                                    ' must equal its ColumnName for the binding to resolve.
                                    CType(objeto, TextBox).DataBindings.Add("Text", dtFicha, dtFicha.Columns(indice).Caption)
                                    ' A MaxLength of -1 means the column has no limit, so the box
                                    ' keeps its own limit.
                                    If dtFicha.Columns(indice).MaxLength <> -1 Then CType(objeto, TextBox).MaxLength = dtFicha.Columns(indice).MaxLength
                                End If
                            End If

                            If TypeOf objeto Is DateTimePicker Then
                                Dim indice As Integer = CType(CType(objeto, DateTimePicker).Tag, Integer)
                                If indice <> -1 Then
                                    CType(objeto, DateTimePicker).DataBindings.Clear()
                                    CType(objeto, DateTimePicker).DataBindings.Add("Text", dtFicha, dtFicha.Columns(indice).Caption)
                                End If
                            End If

                            ' Check boxes bind their Checked property rather than Text.
                            If TypeOf objeto Is CLPCheckBox.CheckBoxEx Then
                                Dim indice As Integer = CType(CType(objeto, CLPCheckBox.CheckBoxEx).Tag, Integer)
                                If indice <> -1 Then
                                    CType(objeto, CLPCheckBox.CheckBoxEx).DataBindings.Clear()
                                    CType(objeto, CLPCheckBox.CheckBoxEx).DataBindings.Add("Checked", dtFicha, dtFicha.Columns(indice).Caption)
                                End If
                            End If

                            If TypeOf objeto Is ComboBox Then
                                Dim ngGeneral As New NEGGeneral.General
                                Dim indice As Integer = CType(CType(objeto, ComboBox).Tag, Integer)
                                If indice <> -1 Then
                                ' Column names are taken to have a two-character prefix. For a
                                ' combo on column idPais this gives Pais, so the list comes from
                                ' Pais with value idPais and text desPais.
                                Dim tablarel_ As String = Mid(dtFicha.Columns(indice).ToString, 3)
                                ' The combo is the fourth argument, which selects the private
                                ' overload. The table name is passed as the query text, and 2 and
                                ' 0 are passed as tipConsulta and tipAcceso.
                                Me.CargarCombo(tablarel_, "id" & tablarel_, "des" & tablarel_.ToString, CType(objeto, CLPComboBox.ComboBoxEx), 2, 0)
                                CType(objeto, CLPComboBox.ComboBoxEx).DataBindings.Clear()
                                ' The combo's text is bound to the row's des column, not to the id
                                ' column its Tag points at.
                                CType(objeto, CLPComboBox.ComboBoxEx).DataBindings.Add("Text", dtFicha, dtFicha.Columns("des" & tablarel_).Caption)
                                End If
                            End If

                        Next

                    End If
                Next
            End If
        Catch ex As Exception
            ' Errors are shown to the user rather than rethrown, so callers carry on.
            MessageBox.Show(ex.Message, "Editar relación", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Mediante la consulta pasada en la funcion carga el combo y lo devuelve
    ''' </summary>
    ''' <param name="strSQL">Consulta sql que se ejecuta para cargar la datatable</param>
    ''' <param name="displayMember">Nombre del campo que se mostrara en el combo</param>
    ''' <param name="valueMember">Nombre del campo oculto que hace referencia con el displayMember</param>
    ''' <param name="tipConsulta">tipo de ejecucion de la consula sql</param>
    ''' <param name="tipAcceso">tipo de acceso que tiene el usuario</param>
    Public Function CargarCombo(ByVal strSQL As String, ByVal valueMember As String, ByVal displayMember As String, ByVal id As Integer, ByVal combobox As CLPComboBox.ComboBoxEx, Optional ByVal tipConsulta As tipoConsulta = 1, Optional ByVal tipAcceso As tipoAcceso = tipoAcceso.normal) As CLPComboBox.ComboBoxEx
        Try
            ' The list always comes from a stored procedure named by strSQL, whatever tipConsulta
            ' says. tipConsulta only governs the follow-up lookup.
            combobox.DisplayMember = displayMember
            combobox.ValueMember = valueMember
            combobox.DataSource = Conexion.CargarDataTable(strSQL, ConexionSQLSERVER.tipoConsulta.storeProcedure, tipAcceso)
            ' The current text is found by querying the table named by valueMember without its
            ' first two characters. For example, valueMember idPais, displayMember desPais and id
            ' 5 give Select desPais From Pais Where idPais=5. With no matching row, Rows(0) throws
            ' and the catch shows the message.
            combobox.Text = Conexion.CargarDataTable("Select " & displayMember & " From " & Mid(valueMember, 3) & " Where " & valueMember & "=" & id & "", tipConsulta, tipAcceso).Rows(0).Item(0).ToString
            Return combobox

        Catch ex As Exception
            ' After an error the function ends without Return, so the caller receives Nothing.
            MessageBox.Show(ex.Message.ToString)
        End Try

    End Function


    ''' <summary>
    ''' Fills the combo by running strSQL with the given tipConsulta, without preselecting an item.
    ''' EditarRelacion uses it, and it returns the same combo, or Nothing after an error has been
    ''' shown.
    ''' </summary>
    Private Function CargarCombo(ByVal strSQL As String, ByVal valueMember As String, ByVal displayMember As String, ByVal combobox As CLPComboBox.ComboBoxEx, Optional ByVal tipConsulta As tipoConsulta = 0, Optional ByVal tipAcceso As tipoAcceso = tipoAcceso.normal) As CLPComboBox.ComboBoxEx
        Try
            combobox.DisplayMember = displayMember
            combobox.ValueMember = valueMember
            combobox.DataSource = Conexion.CargarDataTable(strSQL, tipConsulta, tipAcceso)
            Return combobox
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString)
        End Try
    End Function

    ''' <summary>
    ''' Sets the enabled state and bindings of one tab page's controls, then decides whether the
    ''' whole tab is shown by checking whether dataTable has rows.
    ''' </summary>
    Public Sub TabVisible(ByVal tab As Janus.Windows.UI.Tab.UITab, ByVal dataTable As DataTable, ByVal gridFichas As DevExpress.XtraGrid.GridControl, ByVal tablarel As String, ByVal soloLectura As Boolean, ByVal borrarCajas As Boolean)


        Dim visible As Boolean = True
        Dim tablarel_ As String = ""

        ' A page whose Tag is "-1" is opted out: nothing is enabled, rebound or shown for it.
        If tab.TabPages(tablarel) IsNot Nothing AndAlso CType(tab.TabPages(tablarel).Tag, String) = "-1" Then Exit Sub


        ' With an empty tablarel the control pass is skipped and only the visibility logic below
        ' runs.
        If tablarel <> "" Then
            '//Manipulamos objetos para que esten disponibles o no 
            If soloLectura = True Then
                ' Read-only pass: each control is disabled but still rebound to the grid's data
                ' source, so it keeps displaying data.
                For Each obj As Control In tab.TabPages(tablarel).Controls

                    If TypeOf obj Is ComponentFactory.Krypton.Toolkit.KryptonButton Then
                        CType(obj, ComponentFactory.Krypton.Toolkit.KryptonButton).Enabled = False
                    End If

                    If TypeOf obj Is TextBox Then
                        ' Text boxes on the page must be CLPTextBox.TextBoxEx: the TypeOf test
                        ' accepts any TextBox, but this cast requires the extended type.
                        Dim indice As Integer = CType(CType(obj, CLPTextBox.TextBoxEx).Tag, Integer)
                        CType(obj, CLPTextBox.TextBoxEx).Enabled = False
                        If indice <> -1 Then
                        CType(obj, CLPTextBox.TextBoxEx).DataBindings.Clear()
                        ' The binding source is the grid's data source, but the column name comes
                        ' from dataTable, so both must share the same column layout.
                        CType(obj, CLPTextBox.TextBoxEx).DataBindings.Add("Text", gridFichas.DataSource, dataTable.Columns(indice).Caption)
                        End If
                    End If

                    If TypeOf obj Is Button Then
                        obj.Enabled = False
                    End If

                    If TypeOf obj Is ComboBox Then
                        Dim indice As Integer = CType(CType(obj, CLPComboBox.ComboBoxEx).Tag, Integer)
                        CType(obj, CLPComboBox.ComboBoxEx).Enabled = False
                        If indice <> -1 Then
                        ' As in EditarRelacion, the combo's text binds to the des column derived
                        ' from the prefixed column name.
                        tablarel_ = Mid(dataTable.Columns(indice).ToString, 3)
                        CType(obj, CLPComboBox.ComboBoxEx).DataBindings.Clear()
                        CType(obj, CLPComboBox.ComboBoxEx).DataBindings.Add("Text", gridFichas.DataSource, dataTable.Columns("des" & tablarel_).Caption)
                        End If
                    End If

                    If TypeOf obj Is DateTimePicker Then
                        Dim indice As Integer = CType(CType(obj, DateTimePicker).Tag, Integer)
                        CType(obj, DateTimePicker).Enabled = False
                        If indice <> -1 Then
                        CType(obj, DateTimePicker).DataBindings.Clear()
                        CType(obj, DateTimePicker).DataBindings.Add("Text", gridFichas.DataSource, dataTable.Columns(indice).Caption)
                        End If
                    End If

                    If TypeOf obj Is CLPCheckBox.CheckBoxEx Then
                        Dim indice As Integer = CType(CType(obj, CLPCheckBox.CheckBoxEx).Tag, Integer)
                        CType(obj, CLPCheckBox.CheckBoxEx).Enabled = False
                        If indice <> -1 Then
                        CType(obj, CLPCheckBox.CheckBoxEx).DataBindings.Clear()
                        ' Unlike the other controls, check boxes bind to dataTable itself rather
                        ' than to the grid's source.
                        CType(obj, CLPCheckBox.CheckBoxEx).DataBindings.Add("Checked", dataTable, dataTable.Columns(indice).Caption)
                        End If
                    End If
                Next
            ElseIf soloLectura = False Then
                ' Editable pass: it mirrors the read-only pass but enables controls and can
                ' optionally clear them.
                For Each obj As Control In tab.TabPages(tablarel).Controls

                    If TypeOf obj Is ComponentFactory.Krypton.Toolkit.KryptonButton Then
                        CType(obj, ComponentFactory.Krypton.Toolkit.KryptonButton).Enabled = True
                    End If

                    If TypeOf obj Is TextBox Then
                        Dim indice As Integer = CType(CType(obj, CLPTextBox.TextBoxEx).Tag, Integer)
                        CType(obj, CLPTextBox.TextBoxEx).Enabled = True
                        If indice <> -1 Then
                        CType(obj, CLPTextBox.TextBoxEx).DataBindings.Clear()
                        CType(obj, CLPTextBox.TextBoxEx).DataBindings.Add("Text", gridFichas.DataSource, dataTable.Columns(indice).Caption)
                        End If
                        ' With borrarCajas, text boxes and combos are emptied after rebinding,
                        ' dates reset to today, and check boxes keep their value.
                        If borrarCajas = True Then CType(obj, CLPTextBox.TextBoxEx).Text = ""
                    End If

                    If TypeOf obj Is Button Then
                        obj.Enabled = True
                    End If

                    If TypeOf obj Is ComboBox Then
                        Dim indice As Integer = CType(CType(obj, CLPComboBox.ComboBoxEx).Tag, Integer)
                        CType(obj, CLPComboBox.ComboBoxEx).Enabled = True
                        If indice <> -1 Then
                        tablarel_ = Mid(dataTable.Columns(indice).ToString, 3)
                        CType(obj, CLPComboBox.ComboBoxEx).DataBindings.Clear()
                        CType(obj, CLPComboBox.ComboBoxEx).DataBindings.Add("Text", gridFichas.DataSource, dataTable.Columns("des" & tablarel_).Caption)
                        End If
                        If borrarCajas = True Then CType(obj, ComboBox).Text = ""
                    End If

                    If TypeOf obj Is DateTimePicker Then
                        Dim indice As Integer = CType(CType(obj, DateTimePicker).Tag, Integer)
                        CType(obj, DateTimePicker).Enabled = True
                        If indice <> -1 Then
                        CType(obj, DateTimePicker).DataBindings.Clear()
                        CType(obj, DateTimePicker).DataBindings.Add("Text", gridFichas.DataSource, dataTable.Columns(indice).Caption)
                        End If
                        ' Dates are reset to today's date at midnight rather than cleared, because
                        ' a DateTimePicker always holds a value.
                        If borrarCajas = True Then CType(obj, DateTimePicker).Value = Now.Date
                    End If

                    If TypeOf obj Is CLPCheckBox.CheckBoxEx Then
                        Dim indice As Integer = CType(CType(obj, CLPCheckBox.CheckBoxEx).Tag, Integer)
                        CType(obj, CLPCheckBox.CheckBoxEx).Enabled = True
                        If indice <> -1 Then
                        CType(obj, CLPCheckBox.CheckBoxEx).DataBindings.Clear()
                        CType(obj, CLPCheckBox.CheckBoxEx).DataBindings.Add("Checked", dataTable, dataTable.Columns(indice).Caption)
                        End If
                    End If
                Next
            End If
        End If

        ' tab.Visible is compared with True. A visible tab falls through to the row check below,
        ' while a hidden one is handled in Case Else and the method returns.
        Select Case tab.Visible
            Case visible

            Case Else
                ' A hidden tab is shown only when there are rows. For example, 3 rows bind the
                ' page via EditarRelacion and make both the tab and the page visible, while 0 rows
                ' or Nothing leave it hidden.
                If dataTable Is Nothing = False Then
                    If dataTable.Rows.Count <> 0 Then
                        EditarRelacion(tab, dataTable, tablarel)
                        tab.Visible = True
                        tab.TabPages(tablarel).TabVisible = True
                    End If
                End If
                Exit Sub
        End Select

        ' This is reached only when the tab was already visible. The tab is hidden once the table
        ' has no rows, and a Nothing table leaves it as it is.
        If dataTable Is Nothing = False Then
            If dataTable.Rows.Count = 0 Then
                tab.Visible = False
            End If
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Loads a DataTable, assigns it to the grid and regenerates the view's columns. Returns the
    ''' table, or Nothing after an error message.
    ''' </summary>
    Public Function CargarAdvGrid(ByVal _GC As DevExpress.XtraGrid.GridControl, ByVal _VistaActual As Object, ByVal strSQL As String, ByVal tipConsulta As NEGGeneral.General.tipoConsulta, ByVal tipAcceso As NEGGeneral.General.tipoAcceso, Optional ByVal IdUSuario As Integer = -1) As DataTable
        Dim gridFichas As New DevExpress.XtraGrid.GridControl
        Try
            ' The view is late-bound as Object, so PopulateColumns is resolved at run time and
            ' works for any view that exposes it.
            Dim vista As Object = _VistaActual
            gridFichas = _GC
            Dim strSQL_ As String

            Select Case tipConsulta
                Case NEGGeneral.General.tipoConsulta.consultaSQL, NEGGeneral.General.tipoConsulta.consultaSql_Cb_Estado
                    strSQL_ = strSQL
                Case NEGGeneral.General.tipoConsulta.storeProcedure
                    ' ngGeneral turns the procedure name and user id into query text. tipConsulta
                    ' is then switched to consultaSQL so the connection runs that text as a plain
                    ' query.
                    strSQL_ = ngGeneral.ProcedimientoCargar(strSQL, IdUSuario)
                    tipConsulta = NEGGeneral.General.tipoConsulta.consultaSQL
                Case NEGGeneral.General.tipoConsulta.nombreTabla
                    ' Here strSQL is a table name; for example, Clientes becomes SELECT * FROM
                    ' Clientes.
                    strSQL_ = "SELECT * FROM " & strSQL
                Case Else
                    ' Any other kind produces placeholder text instead of a query.
                    strSQL_ = "Revisar Parametros"
            End Select

            Dim table As DataTable = Conexion.CargarDataTable(strSQL_, tipConsulta, tipAcceso)
            gridFichas.DataSource = table
            ' Columns are regenerated after the source changes, so the view matches whatever
            ' columns the query returned.
            vista.PopulateColumns()
            Return table

        Catch ex As Exception
            ' Shows the message, source, base exception and stack trace; the function then returns
            ' Nothing.
            MessageBox.Show(ex.Message & ChrW(13) & ChrW(10) & ex.Source.ToString & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & ex.GetBaseException.ToString & ChrW(13) & ChrW(10) & ex.StackTrace.ToString, "Cargar Grid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Function

End Class
