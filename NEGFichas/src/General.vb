Imports DATConSQLServer.ConexionSQLSERVER
Imports NEGGeneral

Public Class General


#Region "Variables globales"
    Dim Conexion As New DATConSQLServer.ConexionSQLSERVER
    Dim negocioGen As New NEGGeneral.General
    Dim CadenaSQL As String
#End Region

#Region "Crear boton"
    ''' <summary>
    ''' Carga boton para Abrir Relaciones
    ''' </summary>
    ''' <param name="Grid">grid donde se cargaran los botones</param>
    ''' <param name="nomForm">Nombre del formulario actual</param>
    ''' <param name="opcionMenu">Nombre de la opcion de menu actual</param>
    ''' <param name="dtTablaTempSegUsuario">Data table SegUsuario cargado con los permisos del usuario actual</param>
    ''' <remarks>Campos comunes: NombreExterno</remarks>
    Public Sub CargarGridBTN(ByVal Grid As C1.Win.C1TrueDBGrid.C1TrueDBGrid, ByVal nomForm As String, ByVal opcionMenu As String, ByVal dtTablaTempSegUsuario As DataTable)
        ' Everything below runs inside one Try, so the first failing step stops the rest of the
        ' setup.
        Try
            ' The first column's caption is set from the form name in its SINNUMERO_TABLA form.
            ' That column is hidden further down, once the new data source is in place.
            Grid.Columns(0).Caption = negocioGen.DameNombres(nomForm, NEGGeneral.General.tipNombre.SINNUMERO_TABLA)

            ' dataView ends up as the table's DefaultView, the same view object that every other
            ' user of this table sees. The RowFilter set next therefore stays in force after this
            ' method returns.
            Dim dataView As New DataView
            dataView = dtTablaTempSegUsuario.DefaultView
            ' Picks the record whose NombreInterno is the menu option plus "_T_General". For
            ' option "Clientes" the filter is NombreInterno='Clientes_T_General'. With no match,
            ' Item(0) below throws and the message box at the end shows.
            dataView.RowFilter = "NombreInterno='" & opcionMenu & "_T_General'"

            ' The id of that record is the parent id used to select the child rows below.
            Dim idCampoPadreTabla As Integer = dataView.Item(0)("idCfgCampo")
            Dim nombreTabla As String = dataView.Item(0)("NombreExterno").ToString

            ' The query runs on the server, against a table with the same name as the in-memory
            ' DataTable, and not on the DataTable itself. It returns the visible children (Ver=1)
            ' of the record with field type 11 or 4, in Orden order. The columns come in the order
            ' NombreInterno, NombreExterno, idCfgCampo, idCfgTipoCampo.
            CadenaSQL = "SELECT   NombreInterno,  NombreExterno,   idCfgCampo ,  idCfgTipoCampo FROM " & dtTablaTempSegUsuario.TableName & "  WHERE idCfgCampoPadre=" & idCampoPadreTabla & " AND  (idCfgTipoCampo=11 OR  idCfgTipoCampo=4) AND  Ver=1  ORDER BY Orden ASC"
            ' EjecutarSelect uses its default security access, shows its own dialog on failure and
            ' passes the error on to the catch here.
            Grid.DataSource = EjecutarSelect(CadenaSQL)

            ' Hiding columns 0, 2 and 3 depends on the column order of the query above and leaves
            ' only NombreExterno on screen.
            Grid.Splits(0).DisplayColumns(0).Visible = False
            Grid.Splits(0).DisplayColumns(2).Visible = False
            Grid.Splits(0).DisplayColumns(3).Visible = False

            ' Headings are orange, bold Tahoma 9 and centred, with a caption height of 23.
            Grid.Splits(0).HeadingStyle.BackColor = Color.Orange
            Grid.Splits(0).HeadingStyle.Font = New Font("Tahoma", 9, FontStyle.Bold)
            Grid.Splits(0).HeadingStyle.HorizontalAlignment = C1.Win.C1TrueDBGrid.AlignHorzEnum.Center
            Grid.Splits(0).CaptionHeight = 23
            ' The single visible column is headed by the record's external name in capitals.
            Grid.Columns("NombreExterno").Caption = nombreTabla.ToUpper
            Grid.VScrollBar.Style = C1.Win.C1TrueDBGrid.ScrollBarStyleEnum.Automatic
            ' The vertical scroll bar appears only when it is needed, and its width is set to 1.
            Grid.VScrollBar.Width = 1

        Catch ex As Exception
            ' Any failure ends here, including a missing record, with the current form's name in
            ' the title. The grid keeps whatever was applied before the failing step.
            MsgBox(ex.Message, MsgBoxStyle.Information, "CargarGridBTN " & negocioGen.NombreFormActual)

        End Try
    End Sub

    ''' <summary>
    ''' Crea Boton para maestro
    ''' </summary>
    Public Function CrearTab(ByVal nomForm As String, ByVal opcionMenu As String, ByVal dtSegUsuario As DataTable) As Janus.Windows.ButtonBar.ButtonBarGroup
        ' Both new views are replaced by the table's DefaultView further down and are never used
        ' as created.
        Dim dataView As New DataView
        Dim dataView1 As New DataView
        Dim g As String = opcionMenu
        Try
            ' Assigning to the function name builds the return value. If a later step throws, the
            ' catch shows the message and the group built so far is still returned. A failure on
            ' this line returns Nothing.
            CrearTab = New Janus.Windows.ButtonBar.ButtonBarGroup(negocioGen.DameNombres(nomForm, NEGGeneral.General.tipNombre.SINNUMERO_TABLA))
            With CrearTab
                .FormatStyle.BackColor = Color.Bisque
                .FormatStyle.BackColorGradient = Color.SeaShell
                .View = Janus.Windows.ButtonBar.ButtonBarView.Text
                .FormatStyle.Font = New Font("Tahoma", 9, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                ' The key equals the caption that DameNombres produced.
                .Key = .Text
            End With

            dataView = dtSegUsuario.DefaultView
            ' Finds the master record, named as the menu option plus "_T_General", which is the
            ' same convention CargarGridBTN uses.
            dataView.RowFilter = "NombreInterno='" & g & "_T_General'"
            ' The sort stays in place when the filter is cleared, so the items below come out in
            ' Orden order.
            dataView.Sort = "Orden ASC"
            ' With no matching record, Item(0) throws and the group is returned with no items.
            Dim idCampoMaster As Integer = dataView.Item(0)("idCfgCampo")
            ' Clearing the filter lets the child filter below start from all rows of the table.
            dataView.RowFilter = ""

            dataView = dtSegUsuario.DefaultView
            ' DefaultView returns the same view object each time, so dataView and dataView1 are
            ' one and the same view. The filter set on dataView1 is therefore what the loop over
            ' dataView sees.
            dataView1 = dtSegUsuario.DefaultView
            ' Keeps only the visible (Ver=1) children of the master with Nivel 3 and field type 4,
            ' still sorted by Orden. This filter also stays on the shared view after the method
            ' ends.
            dataView1.RowFilter = "idCfgCampoPadre=" & idCampoMaster & " AND Nivel=3 AND idCfgTipoCampo=4 AND Ver=1"
            Dim i As Integer
            ' The group is new and empty, so the item added in pass i sits at index i, and
            ' Items.Item(i) refers to it.
            For i = 0 To dataView.Count - 1
                With CrearTab
                    ' The button shows the external name, while its Tag keeps the internal one.
                    .Items.Add(dataView.Item(i)("NombreExterno").ToString)
                    .Items.Item(i).Tag = dataView.Item(i)("NombreInterno")
                    .Items.Item(i).FormatStyle.Font = New Font("Tahoma", 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                    ' A new Icon is read from RECURSOS\IMG\gear.ico under the application folder
                    ' for every item. If the file is missing, the constructor throws and the
                    ' remaining rows are not added.
                    .Items.Item(i).Icon = New Icon(My.Application.Info.DirectoryPath & "\RECURSOS\IMG\gear.ico")

                End With

            Next

        Catch ex As Exception
            ' The group is still returned after this message, holding the items added before the
            ' failure.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Crear Tab: " & negocioGen.NombreFormActual)
        End Try

    End Function


    ''' <summary>
    ''' Crea Boton maestro
    ''' </summary>
    Public Function CrearTab(ByVal cadenaSQL As String) As Janus.Windows.ButtonBar.ButtonBarGroup
        Dim dataTable As DataTable
        Try
            ' The caption and key are both "TIPOS", unlike the other overload, which takes them
            ' from the form name.
            CrearTab = New Janus.Windows.ButtonBar.ButtonBarGroup("TIPOS")
            With CrearTab
                .FormatStyle.BackColor = Color.Bisque
                .FormatStyle.BackColorGradient = Color.SeaShell
                .View = Janus.Windows.ButtonBar.ButtonBarView.Text
                .FormatStyle.Font = New Font("Tahoma", 9, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                ' Uses the same styling as the other overload: a bisque to seashell gradient, text
                ' view and bold Tahoma 9.
                .Key = .Text
            End With
            ' The statement must return columns named "value" and "name". It is loaded as
            ' TABLAENDATATABLE with security access.
            dataTable = Conexion.CargarDataTable(cadenaSQL, DATConSQLServer.ConexionSQLSERVER.tipoConsulta.TABLAENDATATABLE, tipoAcceso.SEGURIDAD)
            Dim i As Integer
            ' An empty result gives a group with its caption only.
            For i = 0 To dataTable.Rows.Count - 1
                With CrearTab
                    .Items.Add(dataTable.Rows(i)("value").ToString)
                    .Items.Item(i).Tag = dataTable.Rows(i)("name")
                    ' Key and Tag both hold the "name" value, while "value" is the text shown.
                    .Items.Item(i).Key = dataTable.Rows(i)("name").ToString
                    .Items.Item(i).FormatStyle.Font = New Font("Tahoma", 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                    .Items.Item(i).Icon = New Icon(My.Application.Info.DirectoryPath & "\RECURSOS\IMG\gear.ico")
                End With
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Crear Tab: " & negocioGen.NombreFormActual)
        End Try

    End Function

#End Region

#Region "Relacion"

    ''' <summary>
    ''' Edita los controles de un tabafitxa
    ''' </summary>
    ''' <remarks>Esta funcion la utiliza las tablas mada y relacionadas</remarks>
    Public Sub EditarRelacion(ByVal tabFicha As Janus.Windows.UI.Tab.UITab, _
                                ByVal dtFicha As DataTable, _
                                ByVal gridFicha As C1.Win.C1TrueDBGrid.C1TrueDBGrid, _
                                ByVal tablarel As String)
        Try
            If IsDBNull(tablarel) = False Then
                Dim i As Integer
                For i = 0 To tabFicha.TabPages.Count - 1
                    ' Only the page whose Key equals tablarel is bound. If no page has that key,
                    ' nothing happens.
                    If tabFicha.TabPages(i).Key = tablarel Then
                        Dim ctl As Object
                        ' Each control on the matching page is tested against every type below in
                        ' turn. A control that matches none of them is left unbound.
                        For Each ctl In tabFicha.TabPages(i).Controls
                            Dim nombreColumnaO As Integer

                            If TypeOf (ctl) Is TextBox Then

                                ' The Tag is the index of the dtFicha column to bind, converted
                                ' implicitly to Integer. A Tag that is not a number makes the
                                ' conversion throw, which ends in the message box.
                                nombreColumnaO = CType(ctl, TextBox).Tag
                                If nombreColumnaO <> -1 Then

                                    ' Clearing before adding lets this method run again on the
                                    ' same page, because a control cannot hold two bindings for
                                    ' Text.
                                    CType(ctl, TextBox).DataBindings.Clear()
                                    ' DataColumn.Caption defaults to ColumnName, so binding by
                                    ' caption works while captions are left as column names or
                                    ' still match them.
                                    CType(ctl, TextBox).DataBindings.Add("Text", dtFicha, dtFicha.Columns(nombreColumnaO).Caption)

                                    'poner la longitud del campo del adodc a la caja de texto
                                    If dtFicha.Columns(nombreColumnaO).MaxLength <> -1 Then
                                        ' A MaxLength of -1 is the DataColumn default and means no
                                        ' limit, so in that case the box keeps its own limit.
                                        CType(ctl, TextBox).MaxLength = dtFicha.Columns(nombreColumnaO).MaxLength
                                    End If
                                End If

                            End If
                            If TypeOf (ctl) Is DateTimePicker Then
                                nombreColumnaO = CType(ctl, DateTimePicker).Tag
                                If nombreColumnaO <> -1 Then
                                    CType(ctl, DateTimePicker).DataBindings.Clear()
                                    CType(ctl, DateTimePicker).DataBindings.Add("Text", dtFicha, dtFicha.Columns(nombreColumnaO).Caption)
                                End If
                            End If

                            If TypeOf (ctl) Is CLPCheckBox.CheckBoxEx Then
                                ' The check box is reached through Control, and its Checked
                                ' property binds to the column at the Tag index.
                                nombreColumnaO = CType(ctl, Control).Tag
                                If nombreColumnaO <> -1 Then
                                    CType(ctl, Control).DataBindings.Clear()
                                    CType(ctl, Control).DataBindings.Add("Checked", dtFicha, dtFicha.Columns(nombreColumnaO).Caption)
                                End If
                            End If

                            If TypeOf (ctl) Is ComboBox Then
                                Dim negocioGen As New NEGGeneral.General

                                Dim nomTabla As String
                                ' Combo boxes have no -1 check, so every combo on the page must
                                ' carry a valid column index or Columns() throws.
                                nombreColumnaO = CType(ctl, ComboBox).Tag

                                ' Drops the first two characters of the column name, so "idPais"
                                ' gives "Pais".
                                nomTabla = Mid(dtFicha.Columns(nombreColumnaO).ToString, 3)

                                ' Fills the list from the table of that name, with values from
                                ' "idPais" and text from "desPais". The list is loaded as
                                ' TABLAENDATASET with security access.
                                CargarCombo(nomTabla, "id" & nomTabla, "des" & nomTabla.ToString, CType(ctl, CLPComboBox.ComboBoxEx), NEGGeneral.General.tipoConsulta.TABLAENDATASET, NEGGeneral.General.tipoAcceso.SEGURIDAD)
                                CType(ctl, Control).DataBindings.Clear()
                                ' The combo's text binds to the "des" column of dtFicha, so
                                ' dtFicha must carry that description column beside the id column.
                                CType(ctl, Control).DataBindings.Add("Text", dtFicha, dtFicha.Columns("des" & nomTabla).Caption)
                            End If

                        Next
                    End If
                Next
            End If
        Catch ex As Exception
            ' Any failure stops the binding of the controls not yet reached on the page.
            Windows.Forms.MessageBox.Show(ex.Message, "Editar relación", System.Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Edita los controles de un tabafitxa
    ''' </summary>
    ''' <remarks>Esta funcion la utiliza las tablas mada y relacionadas</remarks>
    Public Sub EditarRelacion(ByVal tabFicha As System.Windows.Forms.Control, _
                                ByVal dtFicha As DataTable, _
                                ByVal gridFicha As C1.Win.C1TrueDBGrid.C1TrueDBGrid, _
                                ByVal tablarel As String, _
                                ByVal nombreEntidadBuscar As String, Optional ByVal esFichaEstandar As Boolean = True)

        ' Unlike the other overload, nothing is bound here. The current values of gridFicha are
        ' copied once into the text boxes, so later moves in the grid do not update them.
        Try
            If IsDBNull(tablarel) = False Then
                Dim i As Integer
                ' Three containers are handled: a UITab (the page keyed tablarel), a
                ' SplitContainer (one of its panels) and a GroupBox. Any other control does
                ' nothing.
                If TypeOf (tabFicha) Is Janus.Windows.UI.Tab.UITab Then
                    For i = 0 To CType(tabFicha, Janus.Windows.UI.Tab.UITab).TabPages.Count - 1
                        If CType(tabFicha, Janus.Windows.UI.Tab.UITab).TabPages(i).Key = tablarel Then
                            Dim ctl As Object
                            For Each ctl In CType(tabFicha, Janus.Windows.UI.Tab.UITab).TabPages(i).Controls
                                Dim nombreColumnaO As Integer
                                ' Only CLPTextBox.TextBoxEx controls are filled. Because ctl is an
                                ' Object, CbBuscarPosicion, CbBuscarEntidad, text and MaxLength
                                ' are resolved at run time.
                                If TypeOf (ctl) Is CLPTextBox.TextBoxEx Then

                                    nombreColumnaO = ctl.CbBuscarPosicion
                                    ' A box is filled only when its search position is set and its
                                    ' search entity equals nombreEntidadBuscar. And evaluates both
                                    ' sides of the test.
                                    If nombreColumnaO <> -1 And ctl.CbBuscarEntidad = nombreEntidadBuscar Then

                                        ' The position indexes the grid's columns. A null value
                                        ' leaves the box text unchanged rather than clearing it.
                                        If gridFicha.Columns(nombreColumnaO).Value IsNot DBNull.Value Then
                                            ctl.text = gridFicha.Columns(nombreColumnaO).Value
                                        End If

                                        'poner la longitud del campo del adodc a la caja de texto
                                        If dtFicha.Columns(nombreColumnaO).MaxLength <> -1 Then
                                            ' The same position indexes dtFicha for the length
                                            ' limit, so the grid columns and the dtFicha columns
                                            ' must be in the same order.
                                            ctl.MaxLength = dtFicha.Columns(nombreColumnaO).MaxLength
                                        End If
                                    End If
                                End If
                            Next
                        End If
                    Next
                Else
                    If TypeOf (tabFicha) Is Windows.Forms.SplitContainer Then

                        ' esFichaEstandar picks Panel1 when True and Panel2 when False. The
                        ' filling rule is the same for both panels.
                        If esFichaEstandar Then
                            Dim ctl As Object
                            For Each ctl In CType(tabFicha, Windows.Forms.SplitContainer).Panel1.Controls
                                If TypeOf (ctl) Is CLPTextBox.TextBoxEx Then


                                    Dim nombreColumnaO As Integer = ctl.CbBuscarPosicion
                                    If nombreColumnaO <> -1 And ctl.CbBuscarEntidad = nombreEntidadBuscar Then


                                        If gridFicha.Columns(nombreColumnaO).Value IsNot DBNull.Value Then
                                            ctl.text = gridFicha.Columns(nombreColumnaO).Value
                                        End If

                                        'poner la longitud del campo del adodc a la caja de texto
                                        If dtFicha.Columns(nombreColumnaO).MaxLength <> -1 Then
                                            ctl.MaxLength = dtFicha.Columns(nombreColumnaO).MaxLength
                                        End If
                                    End If
                                End If
                            Next
                        Else
                            Dim ctl As Object
                            For Each ctl In CType(tabFicha, Windows.Forms.SplitContainer).Panel2.Controls
                                If TypeOf (ctl) Is CLPTextBox.TextBoxEx Then


                                    Dim nombreColumnaO As Integer = ctl.CbBuscarPosicion
                                    If nombreColumnaO <> -1 And ctl.CbBuscarEntidad = nombreEntidadBuscar Then


                                        If gridFicha.Columns(nombreColumnaO).Value IsNot DBNull.Value Then
                                            ctl.text = gridFicha.Columns(nombreColumnaO).Value
                                        End If

                                        'poner la longitud del campo del adodc a la caja de texto
                                        If dtFicha.Columns(nombreColumnaO).MaxLength <> -1 Then
                                            ctl.MaxLength = dtFicha.Columns(nombreColumnaO).MaxLength
                                        End If
                                    End If
                                End If
                            Next
                        End If
                    Else
                        ' For a GroupBox, only its direct child controls are scanned.
                        If TypeOf (tabFicha) Is Windows.Forms.GroupBox Then
                            Dim ctl As Object
                            For Each ctl In CType(tabFicha, Windows.Forms.GroupBox).Controls
                                If TypeOf (ctl) Is CLPTextBox.TextBoxEx Then


                                    Dim nombreColumnaO As Integer = ctl.CbBuscarPosicion
                                    If nombreColumnaO <> -1 And ctl.CbBuscarEntidad = nombreEntidadBuscar Then


                                        If gridFicha.Columns(nombreColumnaO).Value IsNot DBNull.Value Then
                                            ctl.text = gridFicha.Columns(nombreColumnaO).Value
                                        End If

                                        'poner la longitud del campo del adodc a la caja de texto
                                        If dtFicha.Columns(nombreColumnaO).MaxLength <> -1 Then
                                            ctl.MaxLength = dtFicha.Columns(nombreColumnaO).MaxLength
                                        End If
                                    End If
                                End If
                            Next
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            ' Failures such as a position outside the grid's columns end here and stop the
            ' remaining boxes.
            Windows.Forms.MessageBox.Show(ex.Message, "Editar relación", System.Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error)
        End Try
    End Sub

    Public Sub TabVisible(ByVal tab As Janus.Windows.UI.Tab.UITab, _
                         ByVal dataTable As DataTable, _
                         ByVal gridFichas As C1.Win.C1TrueDBGrid.C1TrueDBGrid, _
                         ByVal tablarel As String, _
                         ByVal soloLectura As Boolean, _
                         ByVal borrarCajas As Boolean)

        ' tab.TabPages(tablarel) must exist, because this lookup runs before any other check and
        ' there is no Try. A missing page, including an empty name that finds none, raises to the
        ' caller. A page tagged "-1" is left entirely alone, including its visibility.
        If Not CStr(tab.TabPages(tablarel).Tag) = "-1" Then
            If Not tablarel = "" Then
                ' In read-only mode every listed control is disabled and rebound. Otherwise every
                ' listed control is enabled, rebound and, when borrarCajas is set, cleared.
                If soloLectura = True Then
                    Dim ctl As System.Windows.Forms.Control
                    'muestro solo las cajas de la cabecera y las deshabilito
                    For Each ctl In tab.TabPages(tablarel).Controls

                        ' Krypton buttons follow the mode: they are disabled here and enabled in
                        ' the editable branch.
                        If TypeOf (ctl) Is ComponentFactory.Krypton.Toolkit.KryptonButton Then
                            CType(ctl, ComponentFactory.Krypton.Toolkit.KryptonButton).Enabled = False
                        End If

                        ' Text boxes tagged "-1" are skipped. Every other text box must be a
                        ' CLPTextBox.TextBoxEx, or the cast throws to the caller.
                        If TypeOf (ctl) Is System.Windows.Forms.TextBox AndAlso Not CStr(ctl.Tag) = "-1" Then
                            Dim nombreColumnaO As Integer = CType(ctl, CLPTextBox.TextBoxEx).Tag

                            CType(ctl, CLPTextBox.TextBoxEx).Enabled = False
                            CType(ctl, CLPTextBox.TextBoxEx).DataBindings.Clear()
                            ' The data source is the grid's, but the column name comes from
                            ' dataTable's caption at the Tag index, so both must expose the same
                            ' column names.
                            CType(ctl, CLPTextBox.TextBoxEx).DataBindings.Add("Text", gridFichas.DataSource, dataTable.Columns(nombreColumnaO).Caption)

                        End If
                        ' Plain Windows Forms buttons are disabled as well.
                        If TypeOf (ctl) Is System.Windows.Forms.Button Then
                            ctl.Enabled = False
                        End If
                        If TypeOf (ctl) Is System.Windows.Forms.ComboBox Then
                            ' Combos have no "-1" skip. Their Tag must be a valid column index,
                            ' and that column's name must have two characters before the table
                            ' name, as in "idPais".
                            Dim nombreColumnaO As Integer = CType(ctl, CLPComboBox.ComboBoxEx).Tag
                            Dim nomTabla As String
                            nomTabla = Mid(dataTable.Columns(nombreColumnaO).ToString, 3)
                            CType(ctl, CLPComboBox.ComboBoxEx).Enabled = False
                            CType(ctl, System.Windows.Forms.Control).DataBindings.Clear()
                            ' Binds to the "des" column, for example "desPais" for the column
                            ' "idPais".
                            CType(ctl, System.Windows.Forms.Control).DataBindings.Add("Text", gridFichas.DataSource, dataTable.Columns("des" & nomTabla).Caption)
                        End If

                        If TypeOf (ctl) Is DateTimePicker Then
                            ' Date pickers also use the Tag as a column index with no "-1" skip,
                            ' and they bind Text to the grid's data source.
                            Dim nombreColumnaO As Integer = CType(ctl, DateTimePicker).Tag
                            CType(ctl, DateTimePicker).Enabled = False
                            CType(ctl, DateTimePicker).DataBindings.Clear()
                            CType(ctl, DateTimePicker).DataBindings.Add("Text", gridFichas.DataSource, dataTable.Columns(nombreColumnaO).Caption)
                        End If
                        If TypeOf (ctl) Is CLPCheckBox.CheckBoxEx Then
                            Dim nombreColumnaO As Integer = CType(ctl, Control).Tag
                            CType(ctl, Control).Enabled = False
                            CType(ctl, Control).DataBindings.Clear()
                            ' Check boxes bind to dataTable itself, while text boxes, combos and
                            ' date pickers bind to the grid's data source.
                            CType(ctl, Control).DataBindings.Add("Checked", dataTable, dataTable.Columns(nombreColumnaO).Caption)
                        End If

                    Next
                Else
                    If soloLectura = False Then
                        Dim ctl As System.Windows.Forms.Control

                        For Each ctl In tab.TabPages(tablarel).Controls

                            ' Editable mode enables the same set of controls and rebinds them
                            ' exactly as read-only mode does.
                            If TypeOf (ctl) Is ComponentFactory.Krypton.Toolkit.KryptonButton Then
                                CType(ctl, ComponentFactory.Krypton.Toolkit.KryptonButton).Enabled = True
                            End If

                            If TypeOf (ctl) Is System.Windows.Forms.TextBox AndAlso Not CStr(ctl.Tag) = "-1" Then
                                Dim nombreColumnaO As Integer = CType(ctl, CLPTextBox.TextBoxEx).Tag

                                CType(ctl, CLPTextBox.TextBoxEx).Enabled = True
                                CType(ctl, CLPTextBox.TextBoxEx).DataBindings.Clear()
                                CType(ctl, CLPTextBox.TextBoxEx).DataBindings.Add("Text", gridFichas.DataSource, dataTable.Columns(nombreColumnaO).Caption)

                                If borrarCajas = True Then
                                    CType(ctl, CLPTextBox.TextBoxEx).Text = ""
                                End If

                            End If
                            If TypeOf (ctl) Is System.Windows.Forms.Button Then
                                ctl.Enabled = True
                            End If
                            If TypeOf (ctl) Is System.Windows.Forms.ComboBox Then
                                ' Same derivation as in read-only mode: Mid from the third
                                ' character gives the table name.
                                Dim nombreColumnaO As Integer = CType(ctl, CLPComboBox.ComboBoxEx).Tag
                                Dim nomTabla As String
                                nomTabla = Mid(dataTable.Columns(nombreColumnaO).ToString, 3)
                                CType(ctl, CLPComboBox.ComboBoxEx).Enabled = True
                                CType(ctl, System.Windows.Forms.Control).DataBindings.Clear()
                                CType(ctl, System.Windows.Forms.Control).DataBindings.Add("Text", gridFichas.DataSource, dataTable.Columns("des" & nomTabla).Caption)

                                If borrarCajas = True Then
                                    ' Clearing a combo empties only its text; its list stays
                                    ' loaded.
                                    CType(ctl, System.Windows.Forms.ComboBox).Text = ""
                                End If

                            End If

                            If TypeOf (ctl) Is DateTimePicker Then
                                Dim nombreColumnaO As Integer = CType(ctl, DateTimePicker).Tag
                                CType(ctl, DateTimePicker).Enabled = True
                                CType(ctl, DateTimePicker).DataBindings.Clear()
                                CType(ctl, DateTimePicker).DataBindings.Add("Text", gridFichas.DataSource, dataTable.Columns(nombreColumnaO).Caption)

                                If borrarCajas = True Then
                                    ' Clearing a date picker sets it to today's date at midnight,
                                    ' since the picker always holds a value.
                                    CType(ctl, DateTimePicker).Value = Now.Date
                                End If
                            End If
                            If TypeOf (ctl) Is CLPCheckBox.CheckBoxEx Then
                                Dim nombreColumnaO As Integer = CType(ctl, Control).Tag
                                CType(ctl, Control).Enabled = True
                                CType(ctl, Control).DataBindings.Clear()
                                CType(ctl, Control).DataBindings.Add("Checked", dataTable, dataTable.Columns(nombreColumnaO).Caption)

                            End If
                        Next
                    End If


                End If
            End If

            ' The visibility step runs in both modes. A hidden tab control is bound and shown only
            ' when dataTable has rows, and a visible one is hidden when dataTable is empty. A
            ' Nothing table changes nothing.
            If Not tab.Visible = True Then
                If dataTable IsNot Nothing Then
                    If Not dataTable.Rows.Count = 0 Then
                        ' Binding runs before the tab is shown and uses the overload that binds
                        ' directly to dataTable.
                        EditarRelacion(tab, dataTable, gridFichas, tablarel)
                        tab.Visible = True
                        ' Both the tab control and the page keyed tablarel are made visible.
                        tab.TabPages(tablarel).TabVisible = True
                    End If
                End If
            Else
                If tab.Visible = True Then
                    If dataTable IsNot Nothing Then
                        If dataTable.Rows.Count = 0 Then
                            ' An empty table hides the whole tab control, not just the page.
                            tab.Visible = False
                        End If
                    End If
                End If
            End If
        End If

    End Sub

#End Region

#Region "Combos"
    ''' <summary>
    ''' Carga combo sql y te posiciona en un grid
    ''' </summary>
    Public Function CargarCombo(ByVal strSQL As String, _
                                ByVal valueMember As String, _
                                ByVal displayMember As String, _
                                ByVal id As Integer, _
                                ByVal combobox As CLPComboBox.ComboBoxEx, _
                                Optional ByVal tipConsulta As NEGGeneral.General.tipoConsulta = NEGGeneral.General.tipoConsulta.MASTER, _
                                Optional ByVal tipAcceso As NEGGeneral.General.tipoAcceso = NEGGeneral.General.tipoAcceso.SEGURIDAD) As CLPComboBox.ComboBoxEx
        Try
            ' DisplayMember and ValueMember are set before DataSource, so the list uses the named
            ' columns as soon as it loads.
            combobox.DisplayMember = displayMember
            combobox.ValueMember = valueMember
            ' The list is always loaded as TABLAENDATASET. tipConsulta, which defaults to MASTER,
            ' applies only to the description query that follows.
            combobox.DataSource = Conexion.CargarDataTable(strSQL, DATConSQLServer.ConexionSQLSERVER.tipoConsulta.TABLAENDATASET, tipAcceso)
            ' Mid drops the first two characters of valueMember to get the table name. With
            ' valueMember "idPais", displayMember "desPais" and id 7, the query is "Select desPais
            ' From Pais Where idPais=7". With no matching row, Rows(0) throws.
            combobox.Text = Conexion.CargarDataTable("Select " & displayMember & " From " & Mid(valueMember, 3) & " Where " & valueMember & "=" & id & "", tipConsulta, tipAcceso).Rows(0)(0).ToString
            Return combobox
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString)
            ' The message is shown and the exception is passed on, so callers such as RellenarText
            ' see the failure too.
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Carga un combo con sql
    ''' </summary>
    Private Function CargarCombo(ByVal strSQL As String, _
                                ByVal valueMember As String, _
                                ByVal displayMember As String, _
                                ByVal combobox As CLPComboBox.ComboBoxEx, _
                                Optional ByVal tipConsulta As NEGGeneral.General.tipoConsulta = NEGGeneral.General.tipoConsulta.TABLAENDATATABLE, _
                                Optional ByVal tipAcceso As NEGGeneral.General.tipoAcceso = NEGGeneral.General.tipoAcceso.SEGURIDAD) As CLPComboBox.ComboBoxEx
        Try
            combobox.DisplayMember = displayMember
            combobox.ValueMember = valueMember
            ' Here tipConsulta, which defaults to TABLAENDATATABLE, drives the list query itself,
            ' and no text is preselected.
            combobox.DataSource = Conexion.CargarDataTable(strSQL, tipConsulta, tipAcceso)
            Return combobox
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString)
            Throw ex
        End Try

    End Function
#End Region

#Region "AddNew & Update"
    ''' <summary>
    ''' Updatear
    ''' </summary>
    Public Sub GrabarDatos(ByVal IdDatos As Long, ByVal NombreControl As String, ByVal rsdatos As DataTable, _
                        ByVal TablaACargar As String, ByVal CampoPadre As String, ByVal tabFicha As Janus.Windows.UI.Tab.UITab, ByVal nombreForm As String)

        Dim added = New Object
        Dim pos As Integer
        Dim Campo As String
        ' The statement grows by one "column=value ," fragment per saved control, and the trailing
        ' comma is cut after the loop.
        Dim strSQl As String = "UPDATE " & TablaACargar & " SET "
        ' Only the page keyed TablaACargar is scanned. Each control's Tag holds the index of its
        ' column in rsdatos, as RellenarAdodc reads it.
        For Each added In tabFicha.TabPages(TablaACargar).Controls

            Campo = added.Name
            If TypeOf (added) Is CLPTextBox.TextBoxEx Then
                CType(added, CLPTextBox.TextBoxEx).validar()
                ' Only the boxes saved (txt<tabla>_N) are checked: a name shown beside its id is not saved.
                If CType(added, CLPTextBox.TextBoxEx).validar() = False OrElse Not UCase(added.Name).StartsWith(UCase(NombreControl) & "_") Then
                    'aqui empieza por _
                    Campo = Campo.Substring(Campo.IndexOf("_"), Campo.Length - Campo.IndexOf("_"))

                    pos = Campo.Length
                    ' With "_3" the length is 2, so Left keeps "txtCliente", which must match
                    ' NombreControl regardless of case.
                    If UCase(Left(added.Name, added.Name.Length - pos)) = UCase(NombreControl) Then

                        ' RellenarAdodc runs once for this test and again for the text that is
                        ' appended. A "***" text yields an empty fragment and adds nothing.
                        If Not RellenarAdodc(rsdatos, added, nombreForm, TablaACargar, CampoPadre, IdDatos) = "Pendiente" Then
                            strSQl = strSQl & RellenarAdodc(rsdatos, added, nombreForm, TablaACargar, CampoPadre, IdDatos)
                        End If
                    End If
                Else
                    Throw New Exception

                End If
            ElseIf TypeOf (added) Is CLPComboBox.ComboBoxEx Then
                'aqui empieza por _
                Campo = Campo.Substring(Campo.IndexOf("_"), Campo.Length - Campo.IndexOf("_"))

                pos = Campo.Length
                Dim nomCampo As String
                nomCampo = added.Name
                ' The first "cmb" becomes "txt", so combos share the text boxes' prefix and
                ' "cmbCliente_4" is compared as "txtCliente". The length removed is still that of
                ' the suffix, "_4".
                If UCase(Left(Replace(nomCampo, "cmb", "txt", 1, 1), added.Name.Length - pos)) = UCase(NombreControl) Then

                    If Not RellenarAdodc(rsdatos, added, nombreForm, TablaACargar, CampoPadre, IdDatos) = "Pendiente" Then
                        strSQl = strSQl & RellenarAdodc(rsdatos, added, nombreForm, TablaACargar, CampoPadre, IdDatos)
                    End If
                End If

            ElseIf TypeOf (added) Is DateTimePicker Then
                'aqui empieza por _
                Campo = Campo.Substring(Campo.IndexOf("_"), Campo.Length - Campo.IndexOf("_"))

                pos = Campo.Length
                ' Date pickers are compared by their own name, so their prefix must already match
                ' NombreControl.
                If UCase(Left(added.Name, added.Name.Length - pos)) = UCase(NombreControl) Then

                    If Not RellenarAdodc(rsdatos, added, nombreForm, TablaACargar, CampoPadre, IdDatos) = "Pendiente" Then
                        strSQl = strSQl & RellenarAdodc(rsdatos, added, nombreForm.ToString, TablaACargar, CampoPadre, IdDatos)
                    End If
                End If
            ElseIf TypeOf (added) Is CLPCheckBox.CheckBoxEx Then
                'aqui empieza por _
                Campo = Campo.Substring(Campo.IndexOf("_"), Campo.Length - Campo.IndexOf("_"))

                pos = Campo.Length

                ' The first "chk" becomes "txt", as for combos.
                If UCase(Left(Replace(added.name, "chk", "txt", 1, 1), added.Name.Length - pos)) = UCase(NombreControl) Then

                    If Not RellenarAdodc(rsdatos, added, nombreForm, TablaACargar, CampoPadre, IdDatos) = "Pendiente" Then
                        strSQl = strSQl & RellenarAdodc(rsdatos, added, nombreForm.ToString, TablaACargar, CampoPadre, IdDatos)
                    End If
                End If
            End If
        Next
        ' Removes the last character, which is the comma of the final fragment, so "UPDATE T SET
        ' a=1 ,b='x' ," becomes "UPDATE T SET a=1 ,b='x' ". With no fragment, it removes the space
        ' after SET instead, and the statement has no assignments.
        strSQl = Left(strSQl, strSQl.Length - 1)
        ' The key is rsdatos' first column, so that column must be the table's id. For first
        ' column idCliente and IdDatos 5, the statement ends "WHERE idCliente = 5".
        strSQl = strSQl & " WHERE " & rsdatos.Columns(0).Caption.ToString & " = " & IdDatos
        Conexion.EjecutarSQL(strSQl)

    End Sub


    Public Sub GrabarDatos(ByVal IdDatos As Long, ByVal NombreControl As String, _
                    ByVal TablaACargar As String, _
                    ByVal CampoPadre As String, _
                    ByVal splitCabecera As System.Windows.Forms.SplitContainer, _
                    ByVal nombreForm As String)
        Try

            Dim added = New Object
            Dim rsdatos As DataTable = New DataTable
            ' The whole table is loaded only for its column names and types, which RellenarAdodc
            ' reads through each control's Tag.
            rsdatos = Conexion.CargarDataTable("Select * From " & TablaACargar & " ")

            Dim strSQl As String = "UPDATE " & TablaACargar & " SET "
            ' Only Panel1 of the split container is scanned.
            For Each added In splitCabecera.Panel1.Controls

                If TypeOf (added) Is CLPTextBox.TextBoxEx Then

                    ' A blank Tag marks a text box that is not saved.
                    If Not CType(added, CLPTextBox.TextBoxEx).Tag.ToString = "" Then
                        CType(added, CLPTextBox.TextBoxEx).validar()

                        ' The compared part of the name drops the Tag and the underscore before
                        ' it. Name "txtCliente_3" with Tag "3" gives Left(name, 12 - 2), which is
                        ' "txtCliente". The suffix after the underscore must therefore be as long
                        ' as the Tag.
                        If UCase(Left(added.Name, added.Name.Length - ((CType(added, CLPTextBox.TextBoxEx).Tag.length) + 1))) = UCase(NombreControl) Then
                            If Not RellenarAdodc(rsdatos, added, nombreForm, TablaACargar, CampoPadre, IdDatos) = "Pendiente" Then
                                strSQl = strSQl & RellenarAdodc(rsdatos, added, nombreForm, TablaACargar, CampoPadre, IdDatos)
                            End If
                        End If
                    End If
                Else
                    If TypeOf (added) Is CLPCheckBox.CheckBoxEx Then
                        If Not CType(added, CLPCheckBox.CheckBoxEx).Tag.ToString = "" Then
                            If UCase(Left(added.Name, added.Name.Length - ((CType(added, CLPCheckBox.CheckBoxEx).Tag.length) + 1))) = UCase(NombreControl) Then
                                If Not RellenarAdodc(rsdatos, added, nombreForm, TablaACargar, CampoPadre, IdDatos) = "Pendiente" Then
                                    strSQl = strSQl & RellenarAdodc(rsdatos, added, nombreForm, TablaACargar, CampoPadre, IdDatos)
                                End If
                            End If
                        End If
                    Else
                        If TypeOf (added) Is CLPComboBox.ComboBoxEx Then
                            ' Combos are saved whenever they have a search entity, and their names
                            ' are not compared with NombreControl.
                            If Not CType(added, CLPComboBox.ComboBoxEx).CbBuscarEntidad = "" Then
                                Dim nomCampo As String
                                nomCampo = added.Name
                                If Not RellenarAdodc(rsdatos, added, nombreForm, TablaACargar, CampoPadre, IdDatos) = "Pendiente" Then
                                    strSQl = strSQl & RellenarAdodc(rsdatos, added, nombreForm, TablaACargar, CampoPadre, IdDatos)
                                End If
                            End If
                        Else
                            If TypeOf (added) Is DateTimePicker Then
                                Dim fecha As New Date
                                ' Date pickers have no blank-Tag check, so each one needs a Tag
                                ' for this length test.
                                If UCase(Left(added.Name, added.Name.Length - ((CType(added, DateTimePicker).Tag.length) + 1))) = UCase(NombreControl) Then


                                    If Not RellenarAdodc(rsdatos, added, nombreForm, TablaACargar, CampoPadre, IdDatos) = "Pendiente" Then
                                        fecha = CType(added, DateTimePicker).Value
                                        strSQl = strSQl & RellenarAdodc(rsdatos, added, nombreForm.ToString, TablaACargar, CampoPadre, IdDatos)

                                    End If
                                End If
                            End If
                        End If
                    End If
                End If

            Next
            strSQl = Left(strSQl, strSQl.Length - 1)
            strSQl = strSQl & " WHERE " & rsdatos.Columns(0).Caption.ToString & " = " & IdDatos
            Conexion.EjecutarSQL(strSQl)
        Catch ex As Exception
            ' The button chosen in the dialog is not read, and the exception is passed on to the
            ' caller in every case.
            Windows.Forms.MessageBox.Show(ex.Message, "Grabar datos", System.Windows.Forms.MessageBoxButtons.AbortRetryIgnore, Windows.Forms.MessageBoxIcon.Error)
            Throw
        End Try
    End Sub

    Friend Function RellenarAdodc(ByVal dsOrigen As DataTable, _
                            ByVal txt As Object, _
                            ByVal NombreForm As String, _
                             ByVal tablaMadre As String, ByVal CampoPadre As String, _
                            ByVal idtabla As Long) As String
        ' The result is one fragment such as "Descripcion='abc' ," for the control, or an empty
        ' string when its text is "***".
        Dim strComandoSQL As String = ""
        Try
            ' A control whose text is "***" is not saved.
            If Not txt.text = "***" Then
                If TypeOf (txt) Is TextBox Then
                    ' The Tag is the column index in dsOrigen. The column's .NET type name, such
                    ' as "Int32" or "String", chooses how TipoCampo writes the value.
                    strComandoSQL = strComandoSQL & TipoCampo(CType(dsOrigen.Columns(CInt(CType(txt, TextBox).Tag)).DataType.Name, String), _
                                                   txt, dsOrigen.Columns(CInt(CType(txt, TextBox).Tag)).ColumnName, _
                                                   idtabla, tablaMadre, NombreForm, CampoPadre)
                ElseIf TypeOf (txt) Is ComboBox Then
                    ' Combos pass EsCombo, so an Int32 column takes the selected value.
                    strComandoSQL = strComandoSQL & TipoCampo(CType(dsOrigen.Columns(CInt(CType(txt, ComboBox).Tag)).DataType.Name, String), _
                                                             txt, dsOrigen.Columns(CInt(CType(txt, ComboBox).Tag)).ColumnName, _
                                                             idtabla, tablaMadre, NombreForm, CampoPadre, True)
                ElseIf TypeOf (txt) Is DateTimePicker Then
                    strComandoSQL = strComandoSQL & TipoCampo(CType(dsOrigen.Columns(CInt(CType(txt, DateTimePicker).Tag)).DataType.Name, String), _
                                                           txt, dsOrigen.Columns(CInt(CType(txt, DateTimePicker).Tag)).ColumnName, _
                                                           idtabla, tablaMadre, NombreForm, CampoPadre)
                ElseIf TypeOf (txt) Is CLPCheckBox.CheckBoxEx Then
                    ' Check boxes pass EsCheckbox and leave EsCombo at its default, so an Int32
                    ' column takes 1 or 0 from Checked.
                    strComandoSQL = strComandoSQL & TipoCampo(CType(dsOrigen.Columns(CInt(CType(CType(txt, Control), CLPCheckBox.CheckBoxEx).Tag)).DataType.Name, String), _
                                                           txt, dsOrigen.Columns(CInt(CType(CType(txt, Control), CLPCheckBox.CheckBoxEx).Tag)).ColumnName, _
                                                           idtabla, tablaMadre, NombreForm, CampoPadre, , True)
                End If
            Else

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' The message is shown and the error is passed on, which ends the calling GrabarDatos
            ' before its UPDATE runs.
            Throw
        End Try

        ' For a "***" control, the empty string set at the start is returned.
        Return strComandoSQL
    End Function
    ''' <summary>
    ''' Mete valores en el formulario
    ''' </summary>
    Public Sub RellenarText(ByVal NomForm As Windows.Forms.Form, ByVal id As Long)

        Dim columnCampo As String
        ' These loop variables are created with New but are replaced by each element the loops
        ' visit.
        Dim ctlControl = New Object
        Dim txtControl = New Object
        Dim cmbObjeto = New Object
        Dim splitControl As New SplitContainer
        Dim splitControl2 As New SplitContainer
        Dim capTabla As String
        Dim idTabla As Integer
        Dim tablaRelacionada As String

        ' capTabla is the form's main table, and every lookup below filters it by "id" & capTabla
        ' = id. This call runs outside the Try.
        capTabla = negocioGen.DameNombres(NomForm.Name, NEGGeneral.General.tipNombre.NORMAL)
        Try
            ' Every control directly on the form is read as a SplitContainer, and so is every
            ' control in its Panel2. A control of another type stops the loops with the message
            ' below.
            For Each splitControl In NomForm.Controls
                For Each splitControl2 In splitControl.Panel2.Controls
                    ' Only the inner container named "SplitContainer2" has its Panel1 controls
                    ' filled.
                    If splitControl2.Name = "SplitContainer2" Then
                        For Each ctlControl In splitControl2.Panel1.Controls


                            ' Only text boxes, combos, date pickers and check boxes are filled;
                            ' other controls on the panel are skipped.
                            If TypeOf (ctlControl) Is CLPTextBox.TextBoxEx Then
                                ' A text box with a search entity and a blank Tag shows a
                                ' description from another table. One with a Tag shows a column of
                                ' the main table.
                                If CType(ctlControl, CLPTextBox.TextBoxEx).CbBuscarEntidad <> "" And CType(ctlControl, Control).Tag.ToString = "" Then

                                    'Si quiero buscar descripcion en otra tabla
                                    idTabla = CType(ctlControl, CLPTextBox.TextBoxEx).CbBuscarPosicion + 1

                                    ' tablaRelacionada starts as the search entity and may be
                                    ' replaced by a type table below.
                                    tablaRelacionada = CType(ctlControl, CLPTextBox.TextBoxEx).CbBuscarEntidad.ToString

                                    ' SYSCOLUMNS.COLID counts from 1 while the positions in the
                                    ' controls count from 0, hence the +1 above. This reads the
                                    ' name of that column in the related table.
                                    CadenaSQL = " SELECT name   FROM SYSCOLUMNS  WHERE COLID= " & idTabla & "  AND id =  ( SELECT ID  FROM SYSOBJECTS  WHERE NAME='" & tablaRelacionada & "')"
                                    ' Rows(0) throws when the related table has no column at that
                                    ' COLID, which ends the whole fill in the message box.
                                    columnCampo = Conexion.CargarDataTable(CadenaSQL).Rows(0)(0).ToString

                                    'si empieza por IDTIP es una descripcion de TipoPersona
                                    If Left(columnCampo, 5).ToUpper = "IDTIP" Then
                                        ' A column that starts with "idTip" points to a type
                                        ' table, so "idTipPersona" gives the table "TipPersona"
                                        ' and the column "DesTipPersona".
                                        columnCampo = Right(columnCampo, columnCampo.Length - 2)
                                        tablaRelacionada = columnCampo
                                        columnCampo = "Des" & columnCampo


                                    End If


                                    ' Reads the column through the main row's foreign key. With
                                    ' related table "Pais", main table "Cliente" and id 5, it
                                    ' takes the Pais row whose idPais equals the idPais of the
                                    ' Cliente row with idCliente 5. The query runs twice, once to
                                    ' count rows and once to read.
                                    CadenaSQL = " SELECT " & columnCampo & "  FROM " & tablaRelacionada & " WHERE id" & tablaRelacionada & " =  (SELECT id" & tablaRelacionada & "  FROM " & capTabla & "  WHERE id" & capTabla & "=" & id & ") "
                                    ' When nothing matches, the box keeps its current text.
                                    If Conexion.CargarDataTable(CadenaSQL).Rows.Count > 0 Then
                                        CType(ctlControl, CLPTextBox.TextBoxEx).Text = Conexion.CargarDataTable(CadenaSQL).Rows(0)(0).ToString
                                    End If
                                Else
                                    ' A text box with neither a search entity nor a Tag is left as
                                    ' it is.
                                    If Not CType(ctlControl, Control).Tag.ToString = "" Then
                                        ' The Tag holds the 0-based column index in the main
                                        ' table, and +1 gives its COLID.
                                        idTabla = CInt(CType(ctlControl, Control).Tag) + 1


                                        ' Reads the column name from the system catalog by table
                                        ' name and COLID, so the Tag indexes on the form must
                                        ' follow the table's column order.
                                        CadenaSQL = "SELECT name  FROM SYSCOLUMNS WHERE COLID= " & idTabla & " AND id = ( SELECT ID FROM SYSOBJECTS WHERE NAME='" & capTabla & "')"
                                        columnCampo = Conexion.CargarDataTable(CadenaSQL).Rows(0)(0).ToString
                                        ' The main row is found by its key "id" & capTabla, so
                                        ' with capTabla "Cliente" and id 5 the filter is
                                        ' idCliente=5.
                                        CadenaSQL = " SELECT " & columnCampo & "  FROM " & capTabla & "  WHERE id" & capTabla & "=" & id & " "
                                        ' Rows(0) throws when the main row does not exist, which
                                        ' ends the whole fill in the message box.
                                        Dim valorCampo As Object = Conexion.CargarDataTable(CadenaSQL).Rows(0)(0)
                                        CType(ctlControl, CLPTextBox.TextBoxEx).Text = valorCampo.ToString
                                        ' Only a date column is reformatted: IsDate also takes numbers such as 12,5 and texts such as 1/5.
                                        If TypeOf valorCampo Is Date Then
                                            CType(ctlControl, CLPTextBox.TextBoxEx).Text = CDate(valorCampo).ToString("dd/M/yyyy")
                                        End If
                                    End If

                                End If
                            ElseIf TypeOf (ctlControl) Is CLPComboBox.ComboBoxEx Then

                                ' Uses the same catalog lookup by Tag as for text boxes.
                                idTabla = CInt(CType(ctlControl, Control).Tag) + 1
                                CadenaSQL = "SELECT name  FROM SYSCOLUMNS WHERE COLID= " & idTabla & " AND id = ( SELECT ID   FROM SYSOBJECTS  WHERE NAME='" & capTabla & "')" 'nombre del  campo
                                columnCampo = Conexion.CargarDataTable(CadenaSQL).Rows(0)(0).ToString
                                CadenaSQL = " SELECT " & columnCampo & "   FROM " & capTabla & "  WHERE id" & capTabla & "=" & id & " "
                                ' The stored id goes into the combo text briefly and is then
                                ' turned into idCombo. An empty value gives 0, and a value that is
                                ' not numeric throws.
                                CType(ctlControl, ComboBox).Text = Conexion.CargarDataTable(CadenaSQL).Rows(0)(0).ToString 'Recupera el indice del combo
                                Dim idCombo As Integer = 0
                                If Not CType(ctlControl, ComboBox).Text.ToString = "" Then
                                    idCombo = CType(ctlControl, ComboBox).Text
                                End If
                                ' Loads the list from the table named in CbBuscarEntidad and
                                ' replaces the text with the description for idCombo. For entity
                                ' "Pais" and id 7, that is desPais of the Pais row with idPais 7.
                                ' With no such row, CargarCombo shows its message and rethrows,
                                ' and the catch below stops the fill.
                                CargarCombo(CType(ctlControl, CLPComboBox.ComboBoxEx).CbBuscarEntidad.ToString, "id" & CType(ctlControl, CLPComboBox.ComboBoxEx).CbBuscarEntidad.ToString, "des" & CType(ctlControl, CLPComboBox.ComboBoxEx).CbBuscarEntidad.ToString, _
                                            idCombo, CType(ctlControl, CLPComboBox.ComboBoxEx), NEGGeneral.General.tipoConsulta.TABLAENDATATABLE)


                            ElseIf TypeOf (ctlControl) Is DateTimePicker Then

                                ' Uses the same catalog lookup by Tag as for text boxes.
                                idTabla = CInt(CType(ctlControl, DateTimePicker).Tag) + 1
                                CadenaSQL = "SELECT name  FROM SYSCOLUMNS WHERE COLID= " & idTabla & " AND id = ( SELECT ID FROM SYSOBJECTS WHERE NAME='" & capTabla & "')"

                                columnCampo = Conexion.CargarDataTable(CadenaSQL).Rows(0)(0).ToString
                                CadenaSQL = " SELECT " & columnCampo & "  FROM " & capTabla & "  WHERE id" & capTabla & "=" & id & " "
                                ' An empty column value leaves the picker as it was.
                                If Not Conexion.CargarDataTable(CadenaSQL).Rows(0)(0).ToString = "" Then
                                    ' A time-only picker takes the value through Text. Other
                                    ' pickers take it through Value and get their check box ticked
                                    ' to show that a date is present.
                                    If CType(ctlControl, DateTimePicker).Format = DateTimePickerFormat.Time Then
                                        CType(ctlControl, DateTimePicker).Text = CDate(Conexion.CargarDataTable(CadenaSQL).Rows(0)(0).ToString)
                                    Else
                                        CType(ctlControl, DateTimePicker).Value = CDate(Conexion.CargarDataTable(CadenaSQL).Rows(0)(0).ToString)
                                        CType(ctlControl, DateTimePicker).Checked = True
                                    End If

                                End If

                            ElseIf TypeOf (ctlControl) Is CLPCheckBox.CheckBoxEx Then
                                ' Uses the same catalog lookup by Tag. A missing main row leaves
                                ' the check box as it was.
                                idTabla = CInt(CType(ctlControl, Control).Tag) + 1
                                CadenaSQL = "SELECT name  FROM SYSCOLUMNS WHERE COLID= " & idTabla & " AND id = ( SELECT ID FROM SYSOBJECTS WHERE NAME='" & capTabla & "')"

                                columnCampo = Conexion.CargarDataTable(CadenaSQL).Rows(0)(0).ToString
                                CadenaSQL = " SELECT " & columnCampo & "  FROM " & capTabla & "  WHERE id" & capTabla & "=" & id & " "
                                If Conexion.CargarDataTable(CadenaSQL).Rows.Count > 0 Then
                                    ' The column's text is converted to Boolean, so a value such
                                    ' as "True" or "False" is expected.
                                    CType(ctlControl, CLPCheckBox.CheckBoxEx).Checked = CType(Conexion.CargarDataTable(CadenaSQL).Rows(0)(0).ToString(), Boolean)
                                End If

                            End If
                        Next
                    End If
                Next

            Next
        Catch ex As Exception
            Windows.Forms.MessageBox.Show(ex.Message, "RellenarText", Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Tipo de campo a guardar en base de datos
    ''' </summary>
    Public Function TipoCampo(ByVal tipo As String, _
                       ByVal txt As Object, _
                       ByVal NombreCampo As String, _
                       ByVal idtabla As Long, _
                       ByVal NombreTabla As String, _
                       ByVal NombreForm As String, _
                       Optional ByVal Padre As String = "", _
                       Optional ByVal EsCombo As Boolean = False, _
                       Optional ByVal EsCheckbox As Boolean = False) As String

        ' Each branch yields "column=value ," for an UPDATE. Where no branch assigns a value, the
        ' function returns Nothing and RellenarAdodc appends nothing, so that column is left out.
        Select Case tipo
            ' The type name comes from DataColumn.DataType.Name, so these cases match .NET type
            ' names, not database type names.
            Case "Int32"
                If EsCombo Then
                    If Len(txt.text) > 0 Then
                        ' A SelectedIndex of -1 means the text was typed rather than picked, so
                        ' the text itself must be a number. Otherwise the selected value is
                        ' written.
                        If txt.SelectedIndex = -1 Then
                            'para las caractersiticas que ademas de numeros pueden tener textos
                            TipoCampo = NombreCampo & "=" & CInt(Trim(txt.text)).ToString(System.Globalization.CultureInfo.InvariantCulture) & " ,"

                        Else

                            ' The invariant culture keeps the number free of group separators, so
                            ' a SelectedValue of 1250 is written as "column=1250 ,".
                            TipoCampo = NombreCampo & "=" & CInt(Trim(txt.SelectedValue)).ToString(System.Globalization.CultureInfo.InvariantCulture) & " ,"
                        End If


                    Else
                        ' An empty combo writes 0, not Null.
                        TipoCampo = NombreCampo & "=0 ,"
                    End If
                ElseIf Not EsCheckbox Then
                    ' For a text box, the trimmed text must convert with CInt, and empty text
                    ' writes 0.
                    If Len(txt.text) > 0 Then
                        TipoCampo = NombreCampo & "=" & CInt(Trim(txt.text)).ToString(System.Globalization.CultureInfo.InvariantCulture) & " ,"

                    Else
                        TipoCampo = NombreCampo & "=0 ,"
                    End If
                ElseIf CType(txt, CLPCheckBox.CheckBoxEx).Checked Then
                    ' An Int32 column edited with a check box stores 1 or 0.
                    TipoCampo = NombreCampo & "= 1 ,"
                Else
                    TipoCampo = NombreCampo & "= 0 ,"
                End If
            ' Empty text writes 0 here as well.
            Case "Double"

                If Len(txt.text) > 0 Then
                    ' CDbl reads the text in the current culture, the result is turned back into
                    ' text, and its comma becomes a dot. In a comma-decimal culture, "12,5" gives
                    ' 12.5, prints as "12,5" and is written as "12.5".
                    TipoCampo = NombreCampo & "=" & Replace(CDbl(Trim(txt.text)), ",", ".") & " ,"
                Else
                    TipoCampo = NombreCampo & "= 0 ,"
                End If

            Case "Boolean"
                ' A Boolean column must be edited with a CLPCheckBox.CheckBoxEx; any other control
                ' makes this cast throw.
                If CType(txt, CLPCheckBox.CheckBoxEx).Checked Then
                    TipoCampo = NombreCampo & "= 1 ,"
                Else
                    TipoCampo = NombreCampo & "= 0 ,"
                End If

            Case "DateTime"
                ' Empty text assigns nothing, so the column is left out of the UPDATE rather than
                ' set to Null.
                If Len(txt.text) > 0 Then
                    If TypeOf (txt) Is CLPDateTimePicker.DateTimePickerEx Then
                        ' An unticked picker that shows a check box stands for no date and writes
                        ' Null.
                        If CType(txt, DateTimePicker).ShowCheckBox And CType(txt, DateTimePicker).Checked = False Then
                            TipoCampo = NombreCampo & "= Null ,"
                        Else

                            ' Picker text that IsDate does not accept also writes Null. Accepted
                            ' text is quoted, with single quotes doubled.
                            If IsDate(txt.text) Then
                                TipoCampo = NombreCampo & "='" & Replace(Trim(txt.text), "'", "''") & "' ,"
                            Else
                                TipoCampo = NombreCampo & "= Null ,"
                            End If

                        End If
                    Else
                        If TypeOf (txt) Is CLPTextBox.TextBoxEx Then
                            If Len(txt.text) > 0 Then
                                ' A text box in a date column is written as typed and quoted,
                                ' without a date check.
                                TipoCampo = NombreCampo & "='" & Replace(Trim(txt.text), "'", "''") & "' ,"
                            Else
                                TipoCampo = NombreCampo & "= Null ,"
                            End If
                        Else
                            ' Any other control in a date column writes Null.
                            TipoCampo = NombreCampo & "= Null ,"
                        End If
                    End If
                End If
            ' Text columns quote the trimmed text and double every single quote, so l'arbre
            ' becomes 'l''arbre'.
            Case "String"
                If TypeOf (txt) Is CLPDateTimePicker.DateTimePickerEx Then
                    ' A date picker in a text column follows the same unticked rule and otherwise
                    ' writes its text.
                    If CType(txt, DateTimePicker).ShowCheckBox And CType(txt, DateTimePicker).Checked = False Then
                        TipoCampo = NombreCampo & "= Null ,"
                    Else
                        TipoCampo = NombreCampo & "='" & Replace(Trim(txt.text), "'", "''") & "' ,"
                    End If
                Else
                    ' Empty text in a text column writes Null rather than an empty string.
                    If Len(txt.text) > 0 Then
                        TipoCampo = NombreCampo & "='" & Replace(Trim(txt.text), "'", "''") & "' ,"
                    Else
                        TipoCampo = NombreCampo & "= Null ,"
                    End If
                End If

            Case Else
                ' A type with no case here, such as Decimal, shows its name and adds nothing to
                ' the statement.
                Windows.Forms.MessageBox.Show("Falta el tipo : " & tipo.ToString, "err", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error)
                TipoCampo = ""
        End Select
    End Function

#End Region

#Region "Buscar maximo Id"
    ''' <summary>
    ''' Busca el ido maximo que hay en cada tabla
    ''' </summary>
    Public Function CalcularIdMaximo(ByVal Tabla As String, Optional ByVal TipoAcceso As NEGGeneral.General.tipoAcceso = NEGGeneral.General.tipoAcceso.SEGURIDAD) As Integer
        ' The next id is one past the largest "id" & Tabla, so an empty table gives 1 and a
        ' largest id of 41 gives 42. The key column must be named "id" followed by the table name.
        Return (EjecutarSelect("Select ISNULL(Max(id" & Tabla & "),0) + 1  From " & Tabla & "", TipoAcceso).Rows(0)(0))

    End Function

    ''' <summary>
    ''' InsertaID´s
    ''' </summary>
    Public Sub insertarId(ByVal tablaRel As String, ByVal tabla As String, ByVal idPrincipal As Integer, ByVal idRegactual As Integer)

        ' Writes the link row. With tablaRel "Telefono", tabla "Cliente", 5 and 12, it runs
        ' "Insert into Telefono (idCliente,idTelefono)values (5 , 12)".
        CadenaSQL = "Insert into " & tablaRel & " (id" & tabla & ",id" & tablaRel & ")values (" & idPrincipal & " , " & idRegactual & ")"
        Conexion.EjecutarSQL(CadenaSQL)

    End Sub

    ''' <summary>
    ''' InsertaID´s desde un maestro
    ''' </summary>
    Public Sub insertarId(ByVal tabla As String, ByVal idPrincipal As Integer)

        ' Inserts a master row that carries only its id. Columns not named get their database
        ' defaults or Null.
        CadenaSQL = "Insert into " & tabla & " (id" & tabla & ")values (" & idPrincipal & " )"
        Conexion.EjecutarSQL(CadenaSQL)

    End Sub

#End Region

#Region "Manejo de Botones "
    ''' <summary>
    ''' Disabled and Enabled act only on Enabled, while Oculto and Visible act only on Visible.
    ''' Hiding the buttons therefore keeps their enabled state, and two calls can set both
    ''' properties.
    ''' </summary>
    Enum estadoBotones
        Disabled
        Enabled
        Oculto
        Visible
    End Enum

    Public Sub ManejoBotonesFicha(ByVal botCancelar As ComponentFactory.Krypton.Toolkit.KryptonButton, _
                                ByVal botAceptar As ComponentFactory.Krypton.Toolkit.KryptonButton, _
                                ByVal botNuevoreg As ComponentFactory.Krypton.Toolkit.KryptonButton, _
                                ByVal estado As estadoBotones)
        Select Case estado
            Case estadoBotones.Disabled
                botCancelar.Enabled = False
                botAceptar.Enabled = False
                botNuevoreg.Enabled = False
            Case estadoBotones.Enabled
                botCancelar.Enabled = True
                botAceptar.Enabled = True
                botNuevoreg.Enabled = True
            Case estadoBotones.Oculto
                botCancelar.Visible = False
                botAceptar.Visible = False
                botNuevoreg.Visible = False
            Case estadoBotones.Visible
                botCancelar.Visible = True
                botAceptar.Visible = True
                botNuevoreg.Visible = True
        End Select
        ' Runs for every state, so the three buttons stay above overlapping controls. botNuevoreg
        ' is brought forward last and ends on top.
        botCancelar.BringToFront()
        botAceptar.BringToFront()
        botNuevoreg.BringToFront()
    End Sub

#End Region

#Region "Nueva Relacion"
    ''' <summary>
    ''' Crea una nueva relacion de relacionada
    ''' </summary>
    ''' <param name="idtablarel">id relacionada</param>
    ''' <param name="idtablaPrincipal">id maestra </param>
    ''' <param name="tablaRelacionada">tabla relacionada</param>
    ''' <param name="tablaPrincipal">tabla maestra</param>
    ''' <param name="nombreFormulario">nombre formularioo</param>
    Public Sub NuevaRelacion(ByRef idtablarel As Integer, _
                             ByVal idtablaPrincipal As Integer, _
                             ByVal tablaRelacionada As String, _
                             ByVal tablaPrincipal As String, _
                             ByVal nombreFormulario As String)
        ' The new id is one past the related table's largest id and is passed back through ByRef
        ' before the link row is written.
        idtablarel = CalcularIdMaximo(tablaRelacionada)
        ' The main table's name comes from DameNombres in its NORMAL form, and the link row joins
        ' idtablaPrincipal to the new related id.
        insertarId(tablaRelacionada, negocioGen.DameNombres(nombreFormulario, NEGGeneral.General.tipNombre.NORMAL), idtablaPrincipal, idtablarel)
    End Sub

#End Region

#Region "Cargar Grid"
    ''' <summary>
    ''' Cargar grid
    ''' </summary>
    Public Sub CargarGrid(ByVal grid As C1.Win.C1TrueDBGrid.C1TrueDBGrid, _
                            ByVal nombreForm As String, _
                            ByVal tipConsulta As NEGGeneral.General.tipoConsulta, _
                            ByVal tipAcceso As NEGGeneral.General.tipoAcceso, _
                            ByVal idTabla As Integer, _
                            ByVal caso As String, _
                            Optional ByVal cargaDataSet As Boolean = False)

        ' "opcional" and "caso" are added to the shared connection so that they are in place for
        ' the load that follows.
        Conexion.AgregarParametro("opcional", idTabla)
        Conexion.AgregarParametro("caso", caso)

        If Not cargaDataSet Then

            ' With TABLAENDATATABLE, nombreForm itself is what gets loaded. Any other type loads
            ' the grid name from DameNombres joined to caso, so grid name "X" and caso "1" give
            ' "X_1".
            If tipConsulta = NEGGeneral.General.tipoConsulta.TABLAENDATATABLE Then
                grid.DataSource = Conexion.CargarDataTable(nombreForm, tipConsulta, tipAcceso)
            Else
                grid.DataSource = Conexion.CargarDataTable(negocioGen.DameNombres(nombreForm, NEGGeneral.General.tipNombre.GRID) & "_" & caso, tipConsulta, tipAcceso)
            End If
        Else

            If tipConsulta = NEGGeneral.General.tipoConsulta.TABLAENDATATABLE Then
                ' cargaDataSet binds the grid to a DataSet instead of a DataTable, with the same
                ' choice of name.
                grid.DataSource = Conexion.CargarDataSet(nombreForm, tipConsulta, tipAcceso)
            Else
                grid.DataSource = Conexion.CargarDataSet(negocioGen.DameNombres(nombreForm, NEGGeneral.General.tipNombre.GRID) & "_" & caso, tipConsulta, tipAcceso)
            End If
        End If


        ' The parameters are cleared so they do not reach the next call on the shared connection.
        Conexion.Parametros.Clear()
    End Sub

#End Region



#Region "Grabar Ventanas Abiertas"
    ''' <summary>
    ''' Metodo que se llama al abrirse una ventana
    ''' </summary>
    ''' <param name="keyBoton">nombre del botón</param>
    ''' <param name="caption">Descripción del botón</param>
    ''' <param name="icono">Ruta del icono que tendrá el botón</param>
    ''' <param name="idUsuario">Id del usuario que abre la ventana</param>
    Public Sub GrabarVentanaAbierta(ByVal keyBoton As String, ByVal caption As String, ByVal icono As String, ByVal idUsuario As Integer)
        Try
            ' The row id comes from CalcularIdMaximo on the temporary store, and the three texts
            ' are quoted with their single quotes doubled. The insert runs on the temporary store
            ' too.
            CadenaSQL = "INSERT INTO FormulariosAbiertos (idFormulariosAbiertos,KeyBoton, CaptionBoton,Icono,idCfgUsuario) VALUES (" & CalcularIdMaximo("FormulariosAbiertos", NEGGeneral.General.tipoAcceso.TEMPORAL) & " , '" & Replace(keyBoton, "'", "''") & "','" & Replace(caption, "'", "''") & "','" & Replace(icono, "'", "''") & "'," & idUsuario & " )"
            Conexion.EjecutarSQL(CadenaSQL, tipoAcceso.TEMPORAL)
        Catch ex As Exception
            ' The dialog's answer is not read, and nothing is retried.
            MessageBox.Show(ex.Message, "Grabar Ventana Abierta", System.Windows.Forms.MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

#Region "Eliminar Ventanas Abiertas"

    ''' <summary>
    ''' Elimina la ventana abierta de la tabla correspondiente : la llamada a este método se ejecutará cuando se cierre una ventana
    ''' </summary>
    ''' <param name="nombreFormulario">Parámetro necesario para saber cual es la ventan a eliminar, pues estas se almacenan con el nombre de la ventana</param>
    ''' <param name="idUsuario">ID del usuario que tiene abierta la ventana</param>
    ''' <param name="EliminarTodas">Si el parámetro está a true, se eliminarán todas las ventanas abiertas para cualquier usuario</param>
    Public Sub EliminarVentanaAbierta(ByVal nombreFormulario As String, ByVal idUsuario As Integer, Optional ByVal EliminarTodas As Boolean = False)
        Try

            If Not EliminarTodas Then
                ' Removes only this user's rows for the given button key. EliminarTodas instead
                ' empties the table for every user.
                CadenaSQL = "DELETE FROM FormulariosAbiertos WHERE ( KeyBoton= '" & Replace(nombreFormulario, "'", "''") & "' AND idCfgUsuario=" & idUsuario & ")"
            Else
                CadenaSQL = "DELETE FROM FormulariosAbiertos "
            End If

            Conexion.EjecutarSQL(CadenaSQL, tipoAcceso.TEMPORAL)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eliminar Ventana Abierta", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

#Region "Ejecutar consulta sql"


    ''' <summary>
    ''' Ejecuta consultas sql
    ''' </summary>
    Public Function EjecutarSQL(ByVal cadenaSQL As String, Optional ByVal tipAcceso As NEGGeneral.General.tipoAcceso = NEGGeneral.General.tipoAcceso.SEGURIDAD) As Integer
        Try

            ' Returns whatever Conexion.EjecutarSQL returns.
            Return Conexion.EjecutarSQL(cadenaSQL, tipAcceso)

        Catch ex As Exception
            ' Retry runs the same statement again through a new call, as often as the user picks
            ' it. Abort passes the error on. Ignore leaves the Select, and the function returns 0.
            Select Case MessageBox.Show(ex.Message, "EjecutarSQL", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error)
                Case DialogResult.Retry
                    Return EjecutarSQL(cadenaSQL, tipAcceso)
                Case DialogResult.Abort
                    Throw
            End Select
        End Try
    End Function
    ''' <summary>
    ''' Ejecuta consultas sql con select
    ''' </summary>
    Public Function EjecutarSelect(ByVal cadenaSQL As String, Optional ByVal tipAcceso As NEGGeneral.General.tipoAcceso = NEGGeneral.General.tipoAcceso.SEGURIDAD) As DATConSQLServer.TablaDatos
        Try
            ' The query is always loaded as TABLAENDATATABLE, with the given access, which
            ' defaults to SEGURIDAD.
            Return Conexion.CargarDataTable(cadenaSQL, tipoConsulta.TABLAENDATATABLE, tipAcceso)
        Catch ex As Exception
            ' The buttons offered do not change the outcome, because the error is always passed
            ' on.
            MessageBox.Show(ex.Message, "EjecutarSelect", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error)
            Throw
        End Try
    End Function
#End Region

#Region "Verificar Seguridad"
    ''' <summary>
    ''' Verifica seguridad pasandole los botones
    ''' </summary>
    ''' <param name="RelaSeleccionada">Relacion que se quiere verificar</param>
    ''' <param name="botonNuevo">Parametro de entrada: Botón nuevo</param>
    ''' <param name="botonModificar">Parametro de entrada: Botón modificar</param>
    ''' <param name="botonEliminar">Parametro de entrada: Botón eliminar</param>
    ''' <param name="botonWord">Parametro de entrada: Botón imprimir</param>
    ''' <param name="botonExcel">Parametro de entrada: Botón exportar</param>
    Public Function ComprobarSeguridad(ByVal dtSegUsu As DataTable, _
                                        ByVal RelaSeleccionada As String, _
                                        ByVal botonNuevo As ComponentFactory.Krypton.Toolkit.KryptonButton, _
                                        ByVal botonModificar As ComponentFactory.Krypton.Toolkit.KryptonButton, _
                                        ByVal botonEliminar As ComponentFactory.Krypton.Toolkit.KryptonButton, _
                                        ByVal botonWord As System.Windows.Forms.ToolStripMenuItem, _
                                        ByVal botonExcel As System.Windows.Forms.ToolStripMenuItem) As Boolean

        ' The view holds the rows whose NombreInterno equals the relation. The first row's
        ' Modificar, Crear, Eliminar, Imprimir and Exportar flags drive the five buttons: 0
        ' disables a button and any other number enables it. With no matching row, Item(0) throws
        ' to the caller.
        Dim dtView As New DataView(dtSegUsu, "NombreInterno='" & RelaSeleccionada & "'", "", DataViewRowState.CurrentRows)


        'Los botones
        If CInt(dtView.Item(0)("Modificar")) = 0 Then
            botonModificar.Enabled = False
        Else
            botonModificar.Enabled = True
        End If
        If CInt(dtView.Item(0)("Crear")) = 0 Then
            botonNuevo.Enabled = False
        Else
            botonNuevo.Enabled = True
        End If
        If CInt(dtView.Item(0)("Eliminar")) = 0 Then
            botonEliminar.Enabled = False
        Else
            botonEliminar.Enabled = True
        End If
        If CInt(dtView.Item(0)("Imprimir")) = 0 Then
            botonWord.Enabled = False
        Else
            botonWord.Enabled = True
        End If
        If CInt(dtView.Item(0)("Exportar")) = 0 Then
            botonExcel.Enabled = False
        Else
            botonExcel.Enabled = True
        End If

    End Function

    ''' <summary>
    ''' Verifica seguridad QUITANDO O PONIENDO
    ''' </summary>
    Public Function ComprobarSeguridad(ByVal dtSegUsu As DataTable, _
                                        ByVal RelaSeleccionada As String) As Boolean

        ' Returns True when the first matching row's Modificar flag is not 0. With no matching
        ' row, Item(0) throws.
        Dim dtView As New DataView(dtSegUsu, "NombreInterno='" & RelaSeleccionada & "'", "", DataViewRowState.CurrentRows)

        If CInt(dtView.Item(0)("Modificar")) = 0 Then
            Return False
        Else
            Return True
        End If
    End Function

#End Region

#Region "Procedimiento Almacenado"
    ''' <summary>
    ''' Ejecuta procedimiento almacenado
    ''' </summary>
    Public Function EjecutarProcedimientoAlmacenado(ByVal NombreProcedimiento As String, ByVal parametroOpcional As Object, ByVal parametroCaso As Object, Optional ByVal tipAcceso As NEGGeneral.General.tipoAcceso = NEGGeneral.General.tipoAcceso.SEGURIDAD) As DataTable
        ' The two values go into the shared connection's parameter list, under the names
        ' "opcional" and "caso", before the procedure runs.
        Conexion.AgregarParametro("opcional", parametroOpcional)
        Conexion.AgregarParametro("caso", parametroCaso)
        EjecutarProcedimientoAlmacenado = Conexion.EjecutarProcedimientoAlmacenado(NombreProcedimiento, tipAcceso)
    End Function

    ''' <summary>
    ''' Ejecuta procedimiento almacenado
    ''' </summary>
    Public Function EjecutarProcedimientoAlmacenado(ByVal NombreProcedimiento As String, Optional ByVal tipAcceso As NEGGeneral.General.tipoAcceso = NEGGeneral.General.tipoAcceso.SEGURIDAD) As DataTable
        Try
            ' On failure, the message is shown and Nothing is returned.
            EjecutarProcedimientoAlmacenado = Conexion.EjecutarProcedimientoAlmacenado(NombreProcedimiento, tipAcceso)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EjecutarProcedimientoAlmacenado", MessageBoxButtons.OK, _
                            MessageBoxIcon.Information)
        End Try

    End Function

    ''' <summary>
    ''' Ejecuta procedimiento almacenado especial para Word
    ''' </summary>
    Public Function EjecutarProcedimientoAlmacenadoWord(ByVal NombreProcedimiento As String, ByVal pImagenDoc As Byte(), ByVal pIdPlantilla As Integer, Optional ByVal tipAcceso As NEGGeneral.General.tipoAcceso = NEGGeneral.General.tipoAcceso.SEGURIDAD) As DataTable
        Try
            ' The document bytes are passed as "opcional" and the template id as "caso", the same
            ' names the general overload uses.
            Conexion.AgregarParametro("opcional", pImagenDoc)
            Conexion.AgregarParametro("caso", pIdPlantilla)
            EjecutarProcedimientoAlmacenadoWord = Conexion.EjecutarProcedimientoAlmacenado(NombreProcedimiento, tipAcceso)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EjecutarProcedimientoAlmacenadoWord", MessageBoxButtons.OK, _
                            MessageBoxIcon.Information)
        End Try
    End Function

#End Region

#Region "Recuperar datos de conexion a bbdd "

    ''' <summary>
    ''' Recupera datos de conexion al servidor
    ''' </summary>
    Public Function DevolverCadenaConexion() As String
        Try
            ' ToString on a missing server or database name throws, and the catch turns that into
            ' an empty string.
            Dim servidor As String = Conexion.DevServidor.ToString()
            Dim bbdd As String = Conexion.DevBaseDatos.ToString()
            ' Joins the server, database, user and password into a SQL Server connection string of
            ' the form "Server=...; DataBase=...; user id=...;password=...".
            Dim cadenaConexion As String = "Server=" & servidor & "; DataBase=" & bbdd & "; user id=" & Conexion.UsuBBDD & ";password=" & Conexion.PassBBDD & ""
            Return cadenaConexion
        Catch ex As Exception
            Return ""

        End Try
    End Function
    ''' <summary>
    ''' Recupera el servidor
    ''' </summary>
    Public Function DevolverServidor() As String
        Try
            ' This getter and the ones after it return an empty string instead of throwing.
            Dim servidor As String = Conexion.DevServidor
            Return servidor
        Catch ex As Exception
            Return ""

        End Try
    End Function
    ''' <summary>
    ''' Recupera el usuario
    ''' </summary>
    Public Function DevolverUsuario() As String
        Try
            Dim usuario As String = Conexion.UsuBBDD
            Return usuario
        Catch ex As Exception
            Return ""

        End Try
    End Function
    ''' <summary>
    ''' Recupera la contraseña
    ''' </summary>
    Public Function DevolverPass() As String
        Try
            Dim pass As String = Conexion.PassBBDD
            Return pass
        Catch ex As Exception
            Return ""

        End Try
    End Function
    ''' <summary>
    ''' Recupera la bbdd
    ''' </summary>
    Public Function DevolverBBDDDatos() As String
        Try
            Dim BBDatos As String = Conexion.DevBaseDatos
            Return BBDatos
        Catch ex As Exception
            Return ""

        End Try
    End Function
    ''' <summary>
    ''' Recupera la bbdd de las tablas maestras
    ''' </summary>
    Public Function DevolverBBDDSeguridad() As String
        Try
            Dim BBSeguridad As String = Conexion.DevBaseDatosSEG
            Return BBSeguridad
        Catch ex As Exception
            Return ""

        End Try
    End Function
#End Region

#Region "Métodos para Contador"

#Region "Cargar Contador"

    ''' <summary>
    ''' Realiza la carga del contador
    ''' </summary>
    ''' <param name="pidCfgContador">id del contador</param>
    ''' <param name="pTablaPrincipal">Nombre de la tabla principal</param>
    Public Function Contador(ByVal pidCfgContador As Integer, ByVal pTablaPrincipal As String) As String
        'Realizar la carga del contador desde la tabla Contador

        Dim rsCont As New DataTable
        Try
            ' Reads the counter's prefix and suffix. With no such counter, nothing is assigned and
            ' the caller gets Nothing.
            rsCont = EjecutarSelect(" SELECT Prefijo , Sufijo FROM  CfgContador  WHERE (idCfgContador = " & pidCfgContador.ToString & ")")
            If rsCont.Rows.Count > 0 Then
                'realizar carga del contador con prefijos
                Dim pref As String
                Dim suf As String
                Dim NumCont As String
                ' Prefix and suffix are read as text, so a NULL one becomes an empty string and
                ' adds nothing.
                pref = ContadorFormatoPrefijoSufijo(rsCont.Rows(0)("Prefijo").ToString)
                suf = ContadorFormatoPrefijoSufijo(rsCont.Rows(0)("Sufijo").ToString)
                ' Year tokens are replaced first and the month token second, in both texts.
                pref = ContadorFormatoPrefijoSufijoMes(pref)
                suf = ContadorFormatoPrefijoSufijoMes(suf)
                'Realizar carga del número
                NumCont = ContadorNumero(pidCfgContador, pTablaPrincipal)
                ' ContadorNumero returns "-1" for a changed prefix or suffix or for a number too
                ' long for its width, and that value is passed on.
                If NumCont = "-1" Then
                    Return "-1"
                Else
                    ' For example, prefix "F-", number "00042" and suffix "/A" give "F-00042/A".
                    Return pref & NumCont & suf
                End If

            End If
        Catch ex As Exception
            ' Any error gives "-2", so callers can tell it apart from "-1".
            Return "-2"
        End Try

    End Function

    ''' <summary>
    ''' Realiza la carga del contador
    ''' </summary>
    ''' <param name="pidCfgContador">Id del Contador</param>
    ''' <param name="tablaPrincipal">Nombre de la tabla principal</param>
    Private Function ContadorNumero(ByVal pidCfgContador As Integer, ByVal tablaPrincipal As String) As String
        Dim dtContador As New DataTable
        Dim NumCalculado As Integer
        Dim incremento As Integer
        Dim longitudNum As Integer
        Dim PosIni As Integer
        Dim longSuf As Integer
        Dim sql As String
        Dim UltimoNumero As String

        Dim dtUltimoNumero As New DataTable
        Dim dtNumCalculado As New DataTable

        Try
            'Se toman primero los datos de la tabla de contadores
            dtContador = EjecutarSelect(" SELECT Inicio, Longitud,        LEN(REPLACE(ISNULL(Prefijo,''),' ','')),LEN(REPLACE(ISNULL(Sufijo,''),' ','')) FROM  CfgContador  WHERE (idCfgContador = " & pidCfgContador.ToString & ")")

            ' Inicio is the first number used when the table has none yet, and Longitud is the
            ' width of the number. The last two columns are the prefix and suffix lengths without
            ' spaces, which are used to cut the number out of the last stored one.
            If dtContador.Rows.Count > 0 Then
                incremento = dtContador.Rows(0)(0)
                longitudNum = dtContador.Rows(0)(1)
                PosIni = dtContador.Rows(0)(2)
                longSuf = dtContador.Rows(0)(3)
            End If

            ' Takes the largest NumOficial of this counter, compared as text with spaces removed.
            dtUltimoNumero = EjecutarSelect(" SELECT MAX(REPLACE(NumOficial,' ',''))  FROM  " & tablaPrincipal.ToString & "  WHERE (idCfgContador = " & pidCfgContador.ToString & ")")
            ' MAX without GROUP BY always returns one row, which is NULL when the counter has no
            ' numbers yet.
            If dtUltimoNumero.Rows.Count > 0 Then
                'Si hubiera registros
                If Not dtUltimoNumero.Rows(0)(0).ToString = "" Then
                    ' A non-empty maximum is the last number. An empty one means there is none
                    ' yet, and Inicio becomes the number.
                    UltimoNumero = dtUltimoNumero.Rows(0)(0).ToString
                    ' Year and month tokens are replaced by as many digits as they have letters,
                    ' so a stored number must be exactly prefix + Longitud + suffix long. Any
                    ' other length shows the warning and returns "-1".
                    If Not PosIni + longitudNum + longSuf = UltimoNumero.Length Then
                        MessageBox.Show("Este contador se ha modificado su prefijo o sufijo desde que se creo", "Contador Número", System.Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
                        Return "-1"
                    End If

                    'SE deja el numero suelto
                    UltimoNumero = Trim(UltimoNumero.Substring(PosIni, longitudNum))
                    ' For example, with prefix length 2, Longitud 5, no suffix and last number
                    ' "AB00041", Substring(2, 5) is "00041", so the next number is 42.
                    NumCalculado = CInt(UltimoNumero) + 1
                Else
                    'Si no he cogido el primer numero
                    NumCalculado = incremento
                End If

                'Redondear el numero calculado
                sql = "SELECT REPLICATE( 0,(" & longitudNum & "- " & NumCalculado.ToString.Length & " )) + '" & NumCalculado & "'"


                ' SQL Server does the padding: REPLICATE(0, 5 - 2) + '42' gives "00042". A number
                ' longer than Longitud makes the count negative, REPLICATE then returns NULL, and
                ' the result reads as empty.
                dtNumCalculado = EjecutarSelect(sql)
                ' That empty result is reported as "-1".
                If dtNumCalculado.Rows(0)(0).ToString = "" Then
                    Return "-1"
                End If
                ' The padded number, without prefix or suffix, such as "00042".
                Return dtNumCalculado.Rows(0)(0).ToString

            End If
        Catch ex As Exception
            ' An error shows the message and returns Nothing.
            MessageBox.Show(ex.Message, "ContadorNumero", System.Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
        End Try
    End Function

    ''' <summary>
    ''' Devuelve el formato del prefijo/sufijo del contador
    ''' </summary>
    ''' <param name="pValor">String a sustituir</param>
    Friend Function ContadorFormatoPrefijoSufijo(ByVal pValor As String) As String
        Dim NuevoString As String = ""
        Dim posiYY As Integer
        Dim posiYYYY As Integer

        Try
            posiYYYY = InStr(pValor, "YYYY")
            ' InStr returns 0 when a token is absent.
            posiYY = InStr(pValor, "YY")

            ' "YYYY" is tested first so that it is not read as two "YY" tokens. Only one kind of
            ' year token is replaced in each text.
            If Not posiYYYY = 0 Then
                NuevoString = Replace(pValor, "YYYY", Date.Now.Year.ToString)
                Return NuevoString
            ElseIf posiYYYY = 0 And Not posiYY = 0 Then
                ' "YY" becomes the last two digits of the current year.
                NuevoString = Replace(pValor, "YY", Microsoft.VisualBasic.Right(Date.Now.Year.ToString, 2))
                Return NuevoString
            Else
                ' Text without a year token is returned unchanged.
                Return pValor
            End If

        Catch ex As Exception
            ' On error, this text takes the place of the prefix or suffix.
            Return "Error en prefijo o sufijo"
        End Try


    End Function

    ''' <summary>
    ''' Devuelve el formato del prefijo/sufijo del contador por mes
    ''' </summary>
    ''' <param name="pValor">String a sustituir</param>
    Friend Function ContadorFormatoPrefijoSufijoMes(ByVal pValor As String) As String
        Dim NuevoString As String = ""
        Dim posiMM As Integer


        Try
            posiMM = InStr(pValor, "XX")

            If Not posiMM = 0 Then
                ' Every "XX" becomes the current month as two digits, so a prefix "F-XX" keeps its
                ' length of four.
                NuevoString = Replace(pValor, "XX", Date.Now.ToString("MM"))

                If NuevoString.Length = 1 Then
                    NuevoString = "0" & NuevoString
                End If

                Return NuevoString
            Else
                ' Text without "XX" is returned unchanged.
                Return pValor
            End If

        Catch ex As Exception
            Return "Error en prefijo o sufijo"
        End Try
    End Function


    ''' <summary>
    ''' Devuelve el id del contador predefinido para esa tabla
    ''' </summary>
    ''' <param name="pidCfgCampo">id del campo donde está el contador si lo tiene</param>
    Public Function ContadorPredefinido(ByVal pidCfgCampo As Integer) As Integer
        Dim dtContPre As New DataTable


        Try
            ' Selects the counters linked to the field that are both predefined and active. The
            ' first row's id is returned, or -1 when there is none.
            Me.CadenaSQL = " SELECT CfgContador.idCfgContador, CfgContador.Descripcion  FROM CfgContador INNER JOIN        CfgContCampo ON CfgContador.idCfgContador = CfgContCampo.idCfgContador  WHERE (CfgContCampo.Predefinido = 1) AND        (CfgContador.Activo = 1) AND        (CfgContCampo.idCfgCampo = " & pidCfgCampo & ")"
            dtContPre = EjecutarSelect(CadenaSQL)
            If dtContPre.Rows.Count > 0 Then
                Return dtContPre.Rows(0)(0)
            Else
                Return -1
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ContadorPredefinido", System.Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            ' After the message, the function returns 0.
            Exit Function
        End Try
    End Function

    ''' <summary>
    ''' Comprueba y carga el contador predefinido para esta tabla
    ''' </summary>
    ''' <param name="ptxtNumContador">Caja del número del contador</param>
    ''' <param name="ptxtIdcfgcontador">Caja del id del contador</param>
    ''' <param name="ptxtDescripcionContador">Caja de la Descripcion del contador</param>
    ''' <param name="pidCfgcampo">Nombre de la caja del contador del formulario</param>
    Public Sub ComprobarContadorPredefinido(ByVal ptxtNumContador As CLPTextBox.TextBoxEx, _
                                            ByVal ptxtIdcfgcontador As CLPTextBox.TextBoxEx, _
                                            ByVal ptxtDescripcionContador As CLPTextBox.TextBoxEx, _
                                            ByVal pidCfgcampo As Integer, ByVal pnombreTablaPrincipal As String)
        Dim dtContador As New DataTable

        Try
            ' When no predefined counter exists, conPre is -1, the next query finds nothing, and
            ' the message below shows.
            Dim conPre As Integer = ContadorPredefinido(pidCfgcampo)

            Dim sql As String
            ' Reads that counter's description. The three boxes then get the description, the id
            ' and a new number.
            sql = " SELECT CfgContador.Descripcion  FROM CfgContador INNER JOIN  CfgContCampo ON CfgContador.idCfgContador = CfgContCampo.idCfgContador  WHERE     (CfgContCampo.Predefinido = 1) AND  (CfgContCampo.idCfgContador = " & conPre & ") "

            dtContador = EjecutarSelect(sql)
            If dtContador.Rows.Count > 0 Then
                ptxtDescripcionContador.Text = dtContador.Rows(0)(0).ToString
                ptxtIdcfgcontador.Text = conPre.ToString
                ' The number box receives whatever Contador returns, including "-1", "-2" or
                ' Nothing.
                ptxtNumContador.Text = Contador(conPre, pnombreTablaPrincipal)
            Else
                MessageBox.Show("No hay ningún Contador predefinido para esta tabla", "Contador Predefinido", System.Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Comprobar Contador", System.Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
        End Try


    End Sub


    ''' <summary>
    ''' Saca el id de contador predefinido por el tipo de contador buscado 
    ''' </summary>
    ''' <param name="pidTipContador">Id del tipo de contador buscado</param>
    ''' <param name="pidCfgCampoDest">Id del campo que almacena el contador en la tabla destino</param>
    Public Function ContadorPorTipo(ByVal pidTipContador As Integer, ByVal pidCfgCampoDest As Integer) As Integer
        Dim dt As New DataTable
        Try
            ' Returns -1 when no counter of that type is linked to the field, and -2 when one is
            ' linked but none is active. Otherwise it returns the first active counter's id.
            Me.CadenaSQL = " SELECT CfgContador.idCfgContador  FROM CfgContador INNER JOIN        CfgContCampo ON CfgContador.idCfgContador = CfgContCampo.idCfgContador  WHERE (CfgContador.idTipContador=" & pidTipContador & ") AND   (CfgContCampo.idCfgCampo = " & pidCfgCampoDest & ") "

            dt = EjecutarSelect(CadenaSQL)
            If dt.Rows.Count > 0 Then
                ' The second query adds Activo=1 to tell a linked but inactive counter apart from
                ' an active one.
                Me.CadenaSQL = " SELECT CfgContador.idCfgContador  FROM CfgContador INNER JOIN        CfgContCampo ON CfgContador.idCfgContador = CfgContCampo.idCfgContador  WHERE (CfgContador.idTipContador=" & pidTipContador & ") AND   (CfgContCampo.idCfgCampo = " & pidCfgCampoDest & ") AND   (CfgContador.Activo=1)"
                dt = EjecutarSelect(CadenaSQL)
                If dt.Rows.Count > 0 Then
                    Return dt.Rows(0)(0)
                Else
                    Return -2
                End If

            Else
                Return -1
            End If
        Catch ex As SqlClient.SqlException

            MessageBox.Show(ex.Message, "ContadorPredefinido", System.Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            ' Only SqlException is caught, and that case returns 0. Other errors reach the caller.
            Exit Function
        End Try

    End Function

    ''' <summary>
    ''' Recupera la descripcion del contador que se le pasa por id, el parámetro Tabla indica si le pasamos el idCfgContador o el idTipContador
    ''' </summary>
    ''' <param name="pidBuscar">Id a buscar</param>
    ''' <param name="pTabla">Si es True pas un tipocontador  si es false lo pasamos un idcfgcontador</param>
    Public Function ContadorTipoDescripcion(ByVal pidBuscar As Integer, Optional ByVal pTabla As Boolean = False) As String
        Dim dtContador As New DataTable
        Try
            ' False looks up pidBuscar in TipContador as a counter type id. True treats it as an
            ' idCfgContador and reads its type's description through CfgContador.
            Select Case pTabla
                Case False

                    CadenaSQL = " SELECT DesTipContador  FROM   TipContador  WHERE (idTipContador = " & pidBuscar & ")"
                    dtContador = EjecutarSelect(CadenaSQL)
                    If dtContador.Rows.Count > 0 Then
                        Return dtContador.Rows(0)(0).ToString
                    Else
                        Return "-1"
                    End If
                Case True

                    CadenaSQL = "SELECT TipContador.DesTipContador FROM   CfgContador INNER JOIN        TipContador ON CfgContador.idTipContador = TipContador.idTipContador WHERE  (CfgContador.idCfgContador = " & pidBuscar & ")"
                    dtContador = EjecutarSelect(CadenaSQL)
                    If dtContador.Rows.Count > 0 Then
                        Return dtContador.Rows(0)(0).ToString
                    Else
                        Return "-1"
                    End If

            End Select
        Catch ex As Exception
            ' Errors and missing rows both give "-1".
            Return "-1"

        End Try
    End Function

    ''' <summary>
    ''' Saca la descripcion de un contador por su id 
    ''' </summary>
    ''' <param name="pidCfgContador">Id del contador a buscar</param>
    Public Function ContadorDescripcion(ByVal pidCfgContador As Integer) As String
        Dim dtContador As New DataTable
        Try
            ' Reads a counter's own description. A missing counter or any error gives "-1".
            CadenaSQL = " SELECT Descripcion  FROM CfgContador  WHERE (CfgContador.idCfgContador = " & pidCfgContador & ") "
            dtContador = EjecutarSelect(CadenaSQL)
            If dtContador.Rows.Count > 0 Then
                Return dtContador.Rows(0)(0).ToString
            Else
                Return "-1"
            End If
        Catch ex As Exception
            Return "-1"

        End Try
    End Function

    ''' <summary>
    ''' Compruebo si al grabar un name el contador está duplicado
    ''' </summary>
    ''' <param name="pidTabla">Id de la tabla</param>
    ''' <param name="ptablaPrincipal">Tabla padre</param>
    ''' <param name="pNumOficial">Número que intento insertar</param>
    Public Function ContadorDuplicado(ByVal pidTabla As Integer, ByVal ptablaPrincipal As String, ByVal pNumOficial As String) As Boolean
        Dim dtContador As New DataTable
        Dim rs As Boolean = False
        Try
            ' For PRESUPUESTO, a row with the same number counts as a duplicate only when it has
            ' another id and its Version differs from this row's Version.
            If ptablaPrincipal.ToUpper = "PRESUPUESTO" Then
                Me.CadenaSQL = " SELECT NumOficial  FROM PRESUPUESTO  WHERE NumOficial='" & Replace(pNumOficial, "'", "''") & "' AND idPresupuesto<>" & pidTabla & " AND        Version<>(SELECT VERSION FROM PRESUPUESTO WHERE idPresupuesto=" & pidTabla & ")"
            Else
                ' For other tables, any other row with the same NumOficial is a duplicate. The key
                ' column is "id" followed by the table name.
                Me.CadenaSQL = " SELECT NumOficial   FROM " & ptablaPrincipal & "  WHERE NumOficial='" & Replace(pNumOficial, "'", "''") & "' AND id" & ptablaPrincipal & "<>" & pidTabla
            End If
            ' Any returned row means the number is already used elsewhere.
            dtContador = EjecutarSelect(CadenaSQL)

            If dtContador.Rows.Count > 0 Then
                rs = True
            End If

            Return rs

        Catch ex As Exception
            MessageBox.Show(ex.Message, "contadorDuplicado", System.Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            ' After the message, the function returns False.
            Exit Function
        End Try
    End Function


    ''' <summary>
    ''' Asigna el número del contador
    ''' </summary>
    ''' <param name="pidTablaPrincipal">Id de la tabla principal</param>
    ''' <param name="pTablaPrincipal">Nombre de la tabla principal</param>
    ''' <param name="pNumOficial">Número 'completo' a grabar</param>
    Public Sub ContadorActualizar(ByVal pidTablaPrincipal As Integer, ByVal pTablaPrincipal As String, ByVal pNumOficial As String)
        Try
            ' Writes the full number, with single quotes doubled, into the row with that id.
            Me.CadenaSQL = "UPDATE " & pTablaPrincipal & " SET NumOficial='" & Replace(pNumOficial, "'", "''") & "' WHERE id" & pTablaPrincipal & "=" & pidTablaPrincipal
            EjecutarSQL(CadenaSQL)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ContadorActualizar", System.Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
        End Try

    End Sub

#End Region

    ''' <summary>
    ''' Cambia la base de datos seleccionada, justo antes del login, por si es distinta a la marcada en la configuración en el caso de estar en varias
    ''' </summary>
    ''' <param name="pBDdatos">Db a seleccionar de datos</param>
    Public Sub CambiarBBDD(ByVal pBDdatos As String)
        Dim conServer As String
        Dim BBDDSeg As String
        ' The security database name is the data database name with its last character replaced by
        ' "S", so "GestionD" gives "GestionS". An empty name makes Left throw before anything else
        ' happens.
        BBDDSeg = Left(pBDdatos, pBDdatos.Length - 1)


        ' The server is read before the file is removed.
        conServer = Me.DevolverServidor.ToString
        ' The delete runs outside the Try, so a missing or locked file raises to the caller.
        FileIO.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & ("\gest_bd.cfg"))

        Try

            BBDDSeg = BBDDSeg & "S"

            conServer += vbCrLf
            conServer += pBDdatos + vbCrLf
            ' The file holds three lines: the server, the data database and the security database.
            conServer += BBDDSeg


            Dim fichConfig As String = (My.Application.Info.DirectoryPath & ("\gest_bd.cfg"))

            ' OpenWrite creates the file again after its deletion.
            Dim fichero As System.IO.Stream = System.IO.File.OpenWrite(fichConfig)
            Dim objEscribir As New System.IO.StreamWriter(fichero, System.Text.UTF8Encoding.UTF8)
            ' WriteLine also adds a line break after the security database name.
            objEscribir.WriteLine(conServer)
            ' Closing the writer also closes the underlying stream and writes out the buffered
            ' text.
            objEscribir.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CambiarBBDD", System.Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
        End Try

    End Sub
#End Region

#Region "Tratamiento de números"

    ''' <summary>
    ''' Poner formato sql a un numero
    ''' </summary>
    ''' <param name="cadenaNumero">Cadena string a sustituir</param>
    Public Function FormatoSql(ByVal cadenaNumero As String) As String
        Try
            ' Dots are dropped as group separators, and then the comma becomes the decimal point,
            ' so "1.234,56" gives "1234.56". A text that already uses a dot decimal, such as
            ' "12.5", comes out as "125".
            cadenaNumero = Replace(Replace(cadenaNumero, ".", ""), ",", ".")
            Return cadenaNumero
        Catch ex As Exception
            ' An error returns Nothing after the message.
            MessageBox.Show(ex.Message, "FormatoSql", System.Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            Exit Function
        End Try
    End Function

    ''' <summary>
    ''' Poner formato marcado de la variable Culture a una caja
    ''' </summary>
    ''' <param name="cadenaNumero">Numero que viene de BBDD</param>
    Public Function FormatoCaja(ByVal cadenaNumero As String) As String
        'caso de que el formato sea con . y , es formato europeo

        Try

            ' CDbl and the format both follow the current culture, so 1234.5 prints as "1.234,50"
            ' in a comma-decimal culture and as "1,234.50" in a dot-decimal one. An error returns
            ' Nothing.
            Return CDbl(cadenaNumero).ToString("#,##0.00")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "FormatoCaja", System.Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            Exit Function
        End Try

    End Function

#End Region

#Region "DevolverUsuarioLogin"

    ''' <summary>
    ''' Saca el nombre del usuario logado
    ''' </summary>
    ''' <param name="pidUsuario">Id del usuario logado</param>
    ''' <returns>nombre Personal</returns>
    Public Function nombrePersonalUsuario(ByVal pidUsuario As Integer) As String
        Dim Sql As String
        Dim dtPersonal As New DataTable
        Dim idPersonal As String
        Try
            Sql = " SELECT idPersonal  FROM   CfgUsuario  WHERE (idCfgUsuario = " & pidUsuario & ") "
            ' The user is looked up in the temporary store. With no user row, Rows(0) throws and
            ' the function returns Nothing after the message.
            idPersonal = EjecutarSelect(Sql, NEGGeneral.General.tipoAcceso.TEMPORAL).Rows(0)(0).ToString
            If idPersonal.ToString <> "" Then


                ' The full name comes back in one column. Under SQL Server's default setting, a
                ' NULL part makes the whole name NULL, which reads back as an empty string.
                Sql = "SELECT Nombre + ' ' +  Apellido1 + ' ' + Apellido2  FROM   Personal  WHERE  (idPersonal = " & idPersonal & ") "

                dtPersonal = EjecutarSelect(Sql)
                ' With no row, an empty row is added so that Rows(0) reads "". With more than one
                ' row, the first is kept.
                If dtPersonal.Rows.Count <> 1 Then
                    dtPersonal.Rows.Add(New String() {""})
                End If
            Else
                ' The new table has no columns, so one is added before the empty row.
                dtPersonal.Columns.Add()
                dtPersonal.Rows.Add(New String() {""})
            End If

            ' Returns the first column of the first row, which is empty when no person is found.
            Return dtPersonal.Rows(0)(0).ToString

        Catch ex As Exception
            MessageBox.Show(ex.Message, "nombrePersonalUsuario", System.Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            Exit Function
        End Try
    End Function
#End Region


End Class
